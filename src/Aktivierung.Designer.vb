<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Aktivierung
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Aktivierung))
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Lizenzcode = New System.Windows.Forms.TextBox()
        Me.Lizenzvorname = New System.Windows.Forms.TextBox()
        Me.Vorname = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.aktivieren = New System.Windows.Forms.ToolStripButton()
        Me.Neu = New System.Windows.Forms.ToolStripButton()
        Me.Zurück = New System.Windows.Forms.ToolStripButton()
        Me.Hinweise = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Lizenznachname = New System.Windows.Forms.TextBox()
        Me.Nachname = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.Azure
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox7.Enabled = False
        Me.TextBox7.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Black
        Me.TextBox7.Location = New System.Drawing.Point(405, 135)
        Me.TextBox7.MaxLength = 8
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(15, 17)
        Me.TextBox7.TabIndex = 129
        Me.TextBox7.Tag = ""
        Me.TextBox7.Text = "-"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox7.WordWrap = False
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.Azure
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox6.Enabled = False
        Me.TextBox6.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Black
        Me.TextBox6.Location = New System.Drawing.Point(327, 135)
        Me.TextBox6.MaxLength = 8
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(15, 17)
        Me.TextBox6.TabIndex = 128
        Me.TextBox6.Tag = ""
        Me.TextBox6.Text = "-"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox6.WordWrap = False
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.Azure
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox5.Enabled = False
        Me.TextBox5.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Black
        Me.TextBox5.Location = New System.Drawing.Point(251, 134)
        Me.TextBox5.MaxLength = 8
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(15, 17)
        Me.TextBox5.TabIndex = 127
        Me.TextBox5.Tag = ""
        Me.TextBox5.Text = "-"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox5.WordWrap = False
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Black
        Me.TextBox4.Location = New System.Drawing.Point(422, 133)
        Me.TextBox4.MaxLength = 4
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(56, 23)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Tag = ""
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox4.WordWrap = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Black
        Me.TextBox3.Location = New System.Drawing.Point(346, 133)
        Me.TextBox3.MaxLength = 4
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(56, 23)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Tag = ""
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox3.WordWrap = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Black
        Me.TextBox2.Location = New System.Drawing.Point(268, 133)
        Me.TextBox2.MaxLength = 4
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(56, 23)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Tag = ""
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox2.WordWrap = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Black
        Me.TextBox1.Location = New System.Drawing.Point(194, 133)
        Me.TextBox1.MaxLength = 4
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(56, 23)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Tag = ""
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.WordWrap = False
        '
        'Lizenzcode
        '
        Me.Lizenzcode.BackColor = System.Drawing.Color.Azure
        Me.Lizenzcode.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Lizenzcode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Lizenzcode.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lizenzcode.ForeColor = System.Drawing.Color.Navy
        Me.Lizenzcode.Location = New System.Drawing.Point(21, 139)
        Me.Lizenzcode.MaxLength = 4
        Me.Lizenzcode.Name = "Lizenzcode"
        Me.Lizenzcode.ReadOnly = True
        Me.Lizenzcode.Size = New System.Drawing.Size(118, 15)
        Me.Lizenzcode.TabIndex = 126
        Me.Lizenzcode.TabStop = False
        Me.Lizenzcode.Text = "AktivierungsCode :"
        '
        'Lizenzvorname
        '
        Me.Lizenzvorname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Lizenzvorname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lizenzvorname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Lizenzvorname.ForeColor = System.Drawing.Color.Black
        Me.Lizenzvorname.Location = New System.Drawing.Point(163, 69)
        Me.Lizenzvorname.MaxLength = 30
        Me.Lizenzvorname.Name = "Lizenzvorname"
        Me.Lizenzvorname.Size = New System.Drawing.Size(402, 21)
        Me.Lizenzvorname.TabIndex = 1
        Me.Lizenzvorname.Tag = ""
        Me.Lizenzvorname.WordWrap = False
        '
        'Vorname
        '
        Me.Vorname.BackColor = System.Drawing.Color.Azure
        Me.Vorname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Vorname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Vorname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Vorname.ForeColor = System.Drawing.Color.Navy
        Me.Vorname.Location = New System.Drawing.Point(19, 71)
        Me.Vorname.MaxLength = 4
        Me.Vorname.Name = "Vorname"
        Me.Vorname.ReadOnly = True
        Me.Vorname.Size = New System.Drawing.Size(118, 15)
        Me.Vorname.TabIndex = 125
        Me.Vorname.TabStop = False
        Me.Vorname.Text = "Vorname"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.BackColor = System.Drawing.Color.Azure
        Me.ToolStrip1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(26, 26)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.aktivieren, Me.Neu, Me.Zurück})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(595, 27)
        Me.ToolStrip1.Stretch = True
        Me.ToolStrip1.TabIndex = 130
        Me.ToolStrip1.Text = "?"
        '
        'aktivieren
        '
        Me.aktivieren.AutoToolTip = False
        Me.aktivieren.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.aktivieren.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.aktivieren.Image = CType(resources.GetObject("aktivieren.Image"), System.Drawing.Image)
        Me.aktivieren.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.aktivieren.Name = "aktivieren"
        Me.aktivieren.Size = New System.Drawing.Size(63, 24)
        Me.aktivieren.Text = "Aktivieren"
        '
        'Neu
        '
        Me.Neu.AutoToolTip = False
        Me.Neu.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Neu.Image = CType(resources.GetObject("Neu.Image"), System.Drawing.Image)
        Me.Neu.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Neu.Name = "Neu"
        Me.Neu.Size = New System.Drawing.Size(34, 24)
        Me.Neu.Text = "Neu"
        '
        'Zurück
        '
        Me.Zurück.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Zurück.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Zurück.Image = CType(resources.GetObject("Zurück.Image"), System.Drawing.Image)
        Me.Zurück.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Zurück.Name = "Zurück"
        Me.Zurück.Size = New System.Drawing.Size(48, 24)
        Me.Zurück.Text = "Zurück"
        '
        'Hinweise
        '
        Me.Hinweise.BackColor = System.Drawing.Color.Azure
        Me.Hinweise.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Hinweise.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Hinweise.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweise.ForeColor = System.Drawing.Color.Maroon
        Me.Hinweise.Location = New System.Drawing.Point(39, 180)
        Me.Hinweise.MaxLength = 4
        Me.Hinweise.Multiline = True
        Me.Hinweise.Name = "Hinweise"
        Me.Hinweise.ReadOnly = True
        Me.Hinweise.Size = New System.Drawing.Size(526, 31)
        Me.Hinweise.TabIndex = 131
        Me.Hinweise.TabStop = False
        Me.Hinweise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(450, 135)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(18, 21)
        Me.TextBox9.TabIndex = 1
        Me.TextBox9.Visible = False
        '
        'Lizenznachname
        '
        Me.Lizenznachname.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Lizenznachname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lizenznachname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Lizenznachname.ForeColor = System.Drawing.Color.Black
        Me.Lizenznachname.Location = New System.Drawing.Point(163, 98)
        Me.Lizenznachname.MaxLength = 40
        Me.Lizenznachname.Name = "Lizenznachname"
        Me.Lizenznachname.Size = New System.Drawing.Size(402, 21)
        Me.Lizenznachname.TabIndex = 2
        Me.Lizenznachname.Tag = ""
        Me.Lizenznachname.WordWrap = False
        '
        'Nachname
        '
        Me.Nachname.BackColor = System.Drawing.Color.Azure
        Me.Nachname.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Nachname.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Nachname.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Nachname.ForeColor = System.Drawing.Color.Navy
        Me.Nachname.Location = New System.Drawing.Point(19, 100)
        Me.Nachname.MaxLength = 4
        Me.Nachname.Name = "Nachname"
        Me.Nachname.ReadOnly = True
        Me.Nachname.Size = New System.Drawing.Size(118, 15)
        Me.Nachname.TabIndex = 133
        Me.Nachname.TabStop = False
        Me.Nachname.Text = "Nachname"
        '
        'Aktivierung
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(595, 229)
        Me.Controls.Add(Me.Lizenznachname)
        Me.Controls.Add(Me.Nachname)
        Me.Controls.Add(Me.Hinweise)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Lizenzcode)
        Me.Controls.Add(Me.Lizenzvorname)
        Me.Controls.Add(Me.Vorname)
        Me.Controls.Add(Me.TextBox9)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Aktivierung"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lizenzinhaber und Aktivierung dorritia"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Lizenzcode As System.Windows.Forms.TextBox
    Friend WithEvents Lizenzvorname As System.Windows.Forms.TextBox
    Friend WithEvents Vorname As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents aktivieren As System.Windows.Forms.ToolStripButton
    Friend WithEvents Neu As System.Windows.Forms.ToolStripButton
    Friend WithEvents Hinweise As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Zurück As System.Windows.Forms.ToolStripButton
    Friend WithEvents Lizenznachname As System.Windows.Forms.TextBox
    Friend WithEvents Nachname As System.Windows.Forms.TextBox
End Class
