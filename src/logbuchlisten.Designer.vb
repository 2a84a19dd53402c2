<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class logbuchlisten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(logbuchlisten))
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Tauchanzahl = New System.Windows.Forms.ToolStrip()
        Me.Head6 = New System.Windows.Forms.ToolStripButton()
        Me.Head1 = New System.Windows.Forms.ToolStripButton()
        Me.Head2 = New System.Windows.Forms.ToolStripButton()
        Me.Head3 = New System.Windows.Forms.ToolStripButton()
        Me.Head4 = New System.Windows.Forms.ToolStripButton()
        Me.MGLListe = New System.Windows.Forms.DataGridView()
        Me.Column0 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Datum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dublonen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tauchanzahl.SuspendLayout()
        CType(Me.MGLListe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Tauchanzahl
        '
        Me.Tauchanzahl.BackColor = System.Drawing.Color.LightCyan
        Me.Tauchanzahl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tauchanzahl.ImageScalingSize = New System.Drawing.Size(26, 26)
        Me.Tauchanzahl.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Head6, Me.Head1, Me.Head2, Me.Head3, Me.Head4})
        Me.Tauchanzahl.Location = New System.Drawing.Point(0, 0)
        Me.Tauchanzahl.Name = "Tauchanzahl"
        Me.Tauchanzahl.Size = New System.Drawing.Size(944, 33)
        Me.Tauchanzahl.Stretch = True
        Me.Tauchanzahl.TabIndex = 1
        Me.Tauchanzahl.Text = "Anzahl:"
        '
        'Head6
        '
        Me.Head6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Head6.AutoToolTip = False
        Me.Head6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Head6.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head6.ForeColor = System.Drawing.Color.Navy
        Me.Head6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Head6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Head6.Name = "Head6"
        Me.Head6.Size = New System.Drawing.Size(60, 30)
        Me.Head6.Text = "Zurück"
        '
        'Head1
        '
        Me.Head1.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head1.Image = CType(resources.GetObject("Head1.Image"), System.Drawing.Image)
        Me.Head1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Head1.Name = "Head1"
        Me.Head1.Size = New System.Drawing.Size(233, 30)
        Me.Head1.Text = "Happy diving Dein Logbuch"
        '
        'Head2
        '
        Me.Head2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Head2.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head2.Image = CType(resources.GetObject("Head2.Image"), System.Drawing.Image)
        Me.Head2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Head2.Name = "Head2"
        Me.Head2.Size = New System.Drawing.Size(134, 30)
        Me.Head2.Text = "Logbuch löschen"
        '
        'Head3
        '
        Me.Head3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Head3.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head3.Image = CType(resources.GetObject("Head3.Image"), System.Drawing.Image)
        Me.Head3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Head3.Name = "Head3"
        Me.Head3.Size = New System.Drawing.Size(230, 30)
        Me.Head3.Text = "markierten Tauchgang löschen"
        Me.Head3.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Head4
        '
        Me.Head4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.Head4.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head4.ForeColor = System.Drawing.Color.Red
        Me.Head4.Image = CType(resources.GetObject("Head4.Image"), System.Drawing.Image)
        Me.Head4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Head4.Name = "Head4"
        Me.Head4.Size = New System.Drawing.Size(63, 30)
        Me.Head4.Text = "Anzahl:"
        '
        'MGLListe
        '
        Me.MGLListe.AllowUserToAddRows = False
        Me.MGLListe.AllowUserToDeleteRows = False
        Me.MGLListe.AllowUserToOrderColumns = True
        Me.MGLListe.AllowUserToResizeRows = False
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.AliceBlue
        DataGridViewCellStyle29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.MGLListe.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle29
        Me.MGLListe.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(137, Byte), Integer))
        Me.MGLListe.BorderStyle = System.Windows.Forms.BorderStyle.None
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle30.BackColor = System.Drawing.Color.LightBlue
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Navy
        DataGridViewCellStyle30.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle30.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.MGLListe.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle30
        Me.MGLListe.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MGLListe.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column0, Me.Datum, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Dublonen, Me.Column1, Me.Column8})
        Me.MGLListe.EnableHeadersVisualStyles = False
        Me.MGLListe.GridColor = System.Drawing.Color.Gainsboro
        Me.MGLListe.Location = New System.Drawing.Point(0, 38)
        Me.MGLListe.Name = "MGLListe"
        Me.MGLListe.ReadOnly = True
        Me.MGLListe.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.MGLListe.RowHeadersWidth = 5
        DataGridViewCellStyle31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MGLListe.RowsDefaultCellStyle = DataGridViewCellStyle31
        Me.MGLListe.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.MGLListe.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MGLListe.Size = New System.Drawing.Size(1033, 574)
        Me.MGLListe.TabIndex = 1
        '
        'Column0
        '
        Me.Column0.FillWeight = 110.0!
        Me.Column0.HeaderText = "Name"
        Me.Column0.MaxInputLength = 50
        Me.Column0.Name = "Column0"
        Me.Column0.ReadOnly = True
        Me.Column0.Width = 66
        '
        'Datum
        '
        Me.Datum.FillWeight = 80.0!
        Me.Datum.HeaderText = "Datum"
        Me.Datum.MaxInputLength = 10
        Me.Datum.Name = "Datum"
        Me.Datum.ReadOnly = True
        Me.Datum.Width = 69
        '
        'Column2
        '
        Me.Column2.FillWeight = 150.0!
        Me.Column2.HeaderText = "Tauchgebiet"
        Me.Column2.MaxInputLength = 50
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 99
        '
        'Column3
        '
        Me.Column3.FillWeight = 160.0!
        Me.Column3.HeaderText = "Anzug"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 65
        '
        'Column4
        '
        Me.Column4.HeaderText = "Flasche ltr."
        Me.Column4.MaxInputLength = 50
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 91
        '
        'Column5
        '
        Me.Column5.HeaderText = "Blei kg"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 69
        '
        'Column6
        '
        Me.Column6.HeaderText = "Restluft bar"
        Me.Column6.MaxInputLength = 50
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 95
        '
        'Column7
        '
        Me.Column7.HeaderText = "Tauchzeit"
        Me.Column7.MaxInputLength = 50
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 83
        '
        'Dublonen
        '
        Me.Dublonen.HeaderText = "Dublonen"
        Me.Dublonen.Name = "Dublonen"
        Me.Dublonen.ReadOnly = True
        Me.Dublonen.Width = 86
        '
        'Column1
        '
        Me.Column1.HeaderText = "Problem"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 79
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.MaxInputLength = 30
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        '
        'logbuchlisten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(47, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(137, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(944, 624)
        Me.ControlBox = False
        Me.Controls.Add(Me.MGLListe)
        Me.Controls.Add(Me.Tauchanzahl)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.Navy
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "logbuchlisten"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tauchanzahl.ResumeLayout(False)
        Me.Tauchanzahl.PerformLayout()
        CType(Me.MGLListe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Tauchanzahl As System.Windows.Forms.ToolStrip
    Friend WithEvents Head6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MGLListe As System.Windows.Forms.DataGridView
    Friend WithEvents Head1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Head2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Head3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Head4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Column0 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Datum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Dublonen As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
