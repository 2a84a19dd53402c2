<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Startbild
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Startbild))
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton
        Me.GRÖSSEBUTTON = New System.Windows.Forms.Button
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Sprache = New System.Windows.Forms.Button
        Me.GB = New System.Windows.Forms.PictureBox
        Me.FR = New System.Windows.Forms.PictureBox
        Me.ES = New System.Windows.Forms.PictureBox
        Me.DEU = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Startbutton = New System.Windows.Forms.Button
        Me.Endebutton = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ES, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DEU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 23)
        '
        'GRÖSSEBUTTON
        '
        Me.GRÖSSEBUTTON.BackColor = System.Drawing.Color.Transparent
        Me.GRÖSSEBUTTON.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.GRÖSSEBUTTON.FlatAppearance.BorderSize = 0
        Me.GRÖSSEBUTTON.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.GRÖSSEBUTTON.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.GRÖSSEBUTTON.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GRÖSSEBUTTON.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GRÖSSEBUTTON.ForeColor = System.Drawing.Color.White
        Me.GRÖSSEBUTTON.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.GRÖSSEBUTTON.Location = New System.Drawing.Point(556, 506)
        Me.GRÖSSEBUTTON.Name = "GRÖSSEBUTTON"
        Me.GRÖSSEBUTTON.Size = New System.Drawing.Size(114, 38)
        Me.GRÖSSEBUTTON.TabIndex = 106
        Me.GRÖSSEBUTTON.Tag = ""
        Me.GRÖSSEBUTTON.Text = "Ansicht"
        Me.GRÖSSEBUTTON.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(12, 493)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(97, 59)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 104
        Me.PictureBox6.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(21, 555)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 16)
        Me.Label1.TabIndex = 121
        Me.Label1.Text = "Version"
        '
        'Sprache
        '
        Me.Sprache.BackColor = System.Drawing.Color.Transparent
        Me.Sprache.FlatAppearance.BorderColor = System.Drawing.Color.Cyan
        Me.Sprache.FlatAppearance.BorderSize = 0
        Me.Sprache.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Sprache.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Sprache.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sprache.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sprache.ForeColor = System.Drawing.Color.White
        Me.Sprache.Location = New System.Drawing.Point(744, 504)
        Me.Sprache.Name = "Sprache"
        Me.Sprache.Size = New System.Drawing.Size(121, 45)
        Me.Sprache.TabIndex = 122
        Me.Sprache.Text = "Sprache"
        Me.Sprache.UseVisualStyleBackColor = False
        '
        'GB
        '
        Me.GB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GB.Image = CType(resources.GetObject("GB.Image"), System.Drawing.Image)
        Me.GB.Location = New System.Drawing.Point(777, 551)
        Me.GB.Name = "GB"
        Me.GB.Size = New System.Drawing.Size(25, 20)
        Me.GB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.GB.TabIndex = 124
        Me.GB.TabStop = False
        Me.GB.Tag = ""
        '
        'FR
        '
        Me.FR.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FR.Image = CType(resources.GetObject("FR.Image"), System.Drawing.Image)
        Me.FR.Location = New System.Drawing.Point(812, 551)
        Me.FR.Name = "FR"
        Me.FR.Size = New System.Drawing.Size(25, 20)
        Me.FR.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.FR.TabIndex = 125
        Me.FR.TabStop = False
        Me.FR.Tag = ""
        '
        'ES
        '
        Me.ES.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ES.Image = CType(resources.GetObject("ES.Image"), System.Drawing.Image)
        Me.ES.Location = New System.Drawing.Point(847, 551)
        Me.ES.Name = "ES"
        Me.ES.Size = New System.Drawing.Size(25, 20)
        Me.ES.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ES.TabIndex = 126
        Me.ES.TabStop = False
        Me.ES.Tag = ""
        '
        'DEU
        '
        Me.DEU.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DEU.Image = CType(resources.GetObject("DEU.Image"), System.Drawing.Image)
        Me.DEU.Location = New System.Drawing.Point(742, 551)
        Me.DEU.Name = "DEU"
        Me.DEU.Size = New System.Drawing.Size(25, 20)
        Me.DEU.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.DEU.TabIndex = 127
        Me.DEU.TabStop = False
        Me.DEU.Tag = "deutsch"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(480, 169)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(435, 63)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 128
        Me.PictureBox1.TabStop = False
        '
        'Startbutton
        '
        Me.Startbutton.BackColor = System.Drawing.Color.White
        Me.Startbutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Startbutton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.Startbutton.FlatAppearance.BorderSize = 0
        Me.Startbutton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Startbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Startbutton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Startbutton.Location = New System.Drawing.Point(638, 322)
        Me.Startbutton.Name = "Startbutton"
        Me.Startbutton.Size = New System.Drawing.Size(138, 30)
        Me.Startbutton.TabIndex = 129
        Me.Startbutton.Text = "Start"
        Me.Startbutton.UseVisualStyleBackColor = True
        '
        'Endebutton
        '
        Me.Endebutton.BackColor = System.Drawing.Color.White
        Me.Endebutton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Endebutton.FlatAppearance.BorderSize = 0
        Me.Endebutton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Endebutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Endebutton.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Endebutton.Location = New System.Drawing.Point(638, 368)
        Me.Endebutton.Name = "Endebutton"
        Me.Endebutton.Size = New System.Drawing.Size(138, 30)
        Me.Endebutton.TabIndex = 130
        Me.Endebutton.Text = "Ende"
        Me.Endebutton.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(580, 554)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(13, 13)
        Me.Button2.TabIndex = 132
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(607, 554)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(13, 13)
        Me.Button3.TabIndex = 133
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(634, 554)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(13, 13)
        Me.Button4.TabIndex = 134
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(661, 554)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(13, 13)
        Me.Button5.TabIndex = 135
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(553, 554)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(13, 13)
        Me.Button1.TabIndex = 136
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Startbild
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.LightSeaGreen
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(944, 624)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Endebutton)
        Me.Controls.Add(Me.Startbutton)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DEU)
        Me.Controls.Add(Me.ES)
        Me.Controls.Add(Me.FR)
        Me.Controls.Add(Me.GB)
        Me.Controls.Add(Me.Sprache)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GRÖSSEBUTTON)
        Me.Controls.Add(Me.PictureBox6)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Startbild"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ES, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DEU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents GRÖSSEBUTTON As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Sprache As System.Windows.Forms.Button
    Friend WithEvents GB As System.Windows.Forms.PictureBox
    Friend WithEvents FR As System.Windows.Forms.PictureBox
    Friend WithEvents ES As System.Windows.Forms.PictureBox
    Friend WithEvents DEU As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Startbutton As System.Windows.Forms.Button
    Friend WithEvents Endebutton As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
