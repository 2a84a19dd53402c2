<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Equipment
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Equipment))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Headicon = New System.Windows.Forms.ToolStripButton()
        Me.headline = New System.Windows.Forms.ToolStripLabel()
        Me.Beenden = New System.Windows.Forms.ToolStripButton()
        Me.Logbuch = New System.Windows.Forms.ToolStripButton()
        Me.Ausbildungsstand = New System.Windows.Forms.ToolStripButton()
        Me.Hilfe = New System.Windows.Forms.ToolStripButton()
        Me.Info = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Combo3 = New System.Windows.Forms.ComboBox()
        Me.Combo4 = New System.Windows.Forms.ComboBox()
        Me.Combo5 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Combo6 = New System.Windows.Forms.ComboBox()
        Me.Abtauchen = New System.Windows.Forms.Button()
        Me.WoInfo = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.LightCyan
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Headicon, Me.headline, Me.Beenden, Me.Logbuch, Me.Ausbildungsstand, Me.Hilfe, Me.Info})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1012, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Headicon
        '
        Me.Headicon.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Headicon.Image = CType(resources.GetObject("Headicon.Image"), System.Drawing.Image)
        Me.Headicon.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Headicon.Name = "Headicon"
        Me.Headicon.Size = New System.Drawing.Size(23, 22)
        Me.Headicon.Text = "ToolStripButton1"
        '
        'headline
        '
        Me.headline.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.headline.Name = "headline"
        Me.headline.Size = New System.Drawing.Size(98, 22)
        Me.headline.Text = "happy diving"
        '
        'Beenden
        '
        Me.Beenden.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Beenden.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Beenden.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Beenden.Image = CType(resources.GetObject("Beenden.Image"), System.Drawing.Image)
        Me.Beenden.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Beenden.Name = "Beenden"
        Me.Beenden.Size = New System.Drawing.Size(77, 22)
        Me.Beenden.Text = "Beenden"
        '
        'Logbuch
        '
        Me.Logbuch.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Logbuch.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Logbuch.Image = CType(resources.GetObject("Logbuch.Image"), System.Drawing.Image)
        Me.Logbuch.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Logbuch.Name = "Logbuch"
        Me.Logbuch.Size = New System.Drawing.Size(111, 22)
        Me.Logbuch.Text = "Dein Logbuch"
        '
        'Ausbildungsstand
        '
        Me.Ausbildungsstand.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Ausbildungsstand.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ausbildungsstand.Image = CType(resources.GetObject("Ausbildungsstand.Image"), System.Drawing.Image)
        Me.Ausbildungsstand.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Ausbildungsstand.Name = "Ausbildungsstand"
        Me.Ausbildungsstand.Size = New System.Drawing.Size(101, 22)
        Me.Ausbildungsstand.Text = "Qualifikation"
        '
        'Hilfe
        '
        Me.Hilfe.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Hilfe.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Hilfe.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe.Image = CType(resources.GetObject("Hilfe.Image"), System.Drawing.Image)
        Me.Hilfe.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Hilfe.Name = "Hilfe"
        Me.Hilfe.Size = New System.Drawing.Size(45, 22)
        Me.Hilfe.Text = "Hilfe"
        Me.Hilfe.Visible = False
        '
        'Info
        '
        Me.Info.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Info.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Info.Image = CType(resources.GetObject("Info.Image"), System.Drawing.Image)
        Me.Info.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(39, 22)
        Me.Info.Text = "Info"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(45, 55)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(229, 32)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Dein Tauchgang"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(45, 128)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 18)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Dein Name "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(45, 248)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(134, 18)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Dein Gewicht (kg)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(45, 288)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(213, 18)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Tauchanzug und Kälteschutz"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(45, 329)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(189, 18)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Druckluftflasche (200 bar)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(48, 164)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 18)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Level"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(45, 367)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(67, 18)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Blei (kg)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(45, 411)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(140, 18)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Unterwasserlampe"
        '
        'Text1
        '
        Me.Text1.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(251, Byte), Integer))
        Me.Text1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Text1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.Navy
        Me.Text1.Location = New System.Drawing.Point(337, 130)
        Me.Text1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(268, 26)
        Me.Text1.TabIndex = 9
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.Color.LightCyan
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Combo1.ForeColor = System.Drawing.Color.Navy
        Me.Combo1.FormattingEnabled = True
        Me.Combo1.Location = New System.Drawing.Point(337, 240)
        Me.Combo1.Margin = New System.Windows.Forms.Padding(4)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.Size = New System.Drawing.Size(268, 27)
        Me.Combo1.TabIndex = 10
        '
        'Combo2
        '
        Me.Combo2.BackColor = System.Drawing.Color.LightCyan
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo2.ForeColor = System.Drawing.Color.Navy
        Me.Combo2.FormattingEnabled = True
        Me.Combo2.Location = New System.Drawing.Point(337, 282)
        Me.Combo2.Margin = New System.Windows.Forms.Padding(4)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.Size = New System.Drawing.Size(268, 27)
        Me.Combo2.TabIndex = 11
        '
        'Combo3
        '
        Me.Combo3.BackColor = System.Drawing.Color.LightCyan
        Me.Combo3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo3.ForeColor = System.Drawing.Color.Navy
        Me.Combo3.FormattingEnabled = True
        Me.Combo3.Location = New System.Drawing.Point(337, 323)
        Me.Combo3.Margin = New System.Windows.Forms.Padding(4)
        Me.Combo3.Name = "Combo3"
        Me.Combo3.Size = New System.Drawing.Size(268, 27)
        Me.Combo3.TabIndex = 12
        '
        'Combo4
        '
        Me.Combo4.BackColor = System.Drawing.Color.LightCyan
        Me.Combo4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo4.ForeColor = System.Drawing.Color.Navy
        Me.Combo4.FormattingEnabled = True
        Me.Combo4.Location = New System.Drawing.Point(337, 165)
        Me.Combo4.Margin = New System.Windows.Forms.Padding(4)
        Me.Combo4.Name = "Combo4"
        Me.Combo4.Size = New System.Drawing.Size(213, 27)
        Me.Combo4.TabIndex = 13
        '
        'Combo5
        '
        Me.Combo5.BackColor = System.Drawing.Color.LightCyan
        Me.Combo5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo5.ForeColor = System.Drawing.Color.Navy
        Me.Combo5.FormattingEnabled = True
        Me.Combo5.Location = New System.Drawing.Point(337, 364)
        Me.Combo5.Margin = New System.Windows.Forms.Padding(4)
        Me.Combo5.Name = "Combo5"
        Me.Combo5.Size = New System.Drawing.Size(268, 27)
        Me.Combo5.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(661, 137)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(162, 18)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Deine Gold-Dublonen"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(661, 170)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(143, 18)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Deine Qualifikation"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(658, 314)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(143, 18)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "Luftverbrauch AMV"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Navy
        Me.Label13.Location = New System.Drawing.Point(825, 486)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(0, 22)
        Me.Label13.TabIndex = 23
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.LightCyan
        Me.TextBox2.ForeColor = System.Drawing.Color.Navy
        Me.TextBox2.Location = New System.Drawing.Point(860, 345)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(103, 26)
        Me.TextBox2.TabIndex = 24
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(81, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(860, 314)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(121, 22)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "40 liter / min"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(860, 167)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 22)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Anfänger"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(860, 134)
        Me.Label27.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(21, 22)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(661, 347)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(125, 18)
        Me.Label14.TabIndex = 28
        Me.Label14.Text = "Auf-/ Abtrieb (kg)"
        '
        'Combo6
        '
        Me.Combo6.BackColor = System.Drawing.Color.LightCyan
        Me.Combo6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Combo6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Combo6.ForeColor = System.Drawing.Color.Navy
        Me.Combo6.FormattingEnabled = True
        Me.Combo6.Location = New System.Drawing.Point(337, 408)
        Me.Combo6.Margin = New System.Windows.Forms.Padding(4)
        Me.Combo6.Name = "Combo6"
        Me.Combo6.Size = New System.Drawing.Size(268, 27)
        Me.Combo6.TabIndex = 29
        '
        'Abtauchen
        '
        Me.Abtauchen.BackColor = System.Drawing.Color.White
        Me.Abtauchen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Abtauchen.FlatAppearance.BorderSize = 0
        Me.Abtauchen.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Abtauchen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Abtauchen.Location = New System.Drawing.Point(860, 547)
        Me.Abtauchen.Name = "Abtauchen"
        Me.Abtauchen.Size = New System.Drawing.Size(103, 30)
        Me.Abtauchen.TabIndex = 31
        Me.Abtauchen.TabStop = False
        Me.Abtauchen.Text = "Abtauchen"
        Me.Abtauchen.UseVisualStyleBackColor = False
        '
        'WoInfo
        '
        Me.WoInfo.AutoSize = True
        Me.WoInfo.BackColor = System.Drawing.Color.Transparent
        Me.WoInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WoInfo.ForeColor = System.Drawing.Color.White
        Me.WoInfo.Location = New System.Drawing.Point(558, 167)
        Me.WoInfo.Name = "WoInfo"
        Me.WoInfo.Size = New System.Drawing.Size(47, 19)
        Me.WoInfo.TabIndex = 39
        Me.WoInfo.Text = "INFO"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(45, 464)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(50, 18)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "Musik"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.LemonChiffon
        Me.RadioButton1.Location = New System.Drawing.Point(338, 455)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(52, 28)
        Me.RadioButton1.TabIndex = 41
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "an"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton2.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(390, 455)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(65, 28)
        Me.RadioButton2.TabIndex = 42
        Me.RadioButton2.Text = "aus"
        Me.RadioButton2.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(48, 532)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(257, 41)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 43
        Me.PictureBox1.TabStop = False
        '
        'Equipment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(137, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1012, 624)
        Me.ControlBox = False
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.WoInfo)
        Me.Controls.Add(Me.Abtauchen)
        Me.Controls.Add(Me.Combo6)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Combo5)
        Me.Controls.Add(Me.Combo4)
        Me.Controls.Add(Me.Combo3)
        Me.Controls.Add(Me.Combo2)
        Me.Controls.Add(Me.Combo1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "Equipment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents headline As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Beenden As System.Windows.Forms.ToolStripButton
    Friend WithEvents Headicon As System.Windows.Forms.ToolStripButton
    Friend WithEvents Logbuch As System.Windows.Forms.ToolStripButton
    Friend WithEvents Ausbildungsstand As System.Windows.Forms.ToolStripButton
    Friend WithEvents Hilfe As System.Windows.Forms.ToolStripButton
    Friend WithEvents Info As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Combo1 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo2 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo3 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo4 As System.Windows.Forms.ComboBox
    Friend WithEvents Combo5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Combo6 As System.Windows.Forms.ComboBox
    Friend WithEvents Abtauchen As System.Windows.Forms.Button
    Friend WithEvents WoInfo As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
