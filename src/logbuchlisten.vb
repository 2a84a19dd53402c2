''' <summary>
''' Shows the dive logbook in the MGLListe grid, lets the user delete the whole log or the selected
''' dives, and sorts the dates on click. On Load, formanpassen sets the scale factor and font size
''' from the shared DEZFORM value. It then calls strukturanpassen to apply them. After that,
''' translate(SPR) sets the labels, and mgllistenbearbeiten(1) fills the grid. translate and the
''' sort handler address columns 0 to 10 by index, so the grid needs at least eleven columns. The
''' sort direction persists between clicks in the shared SORTIERRICHTUNG value.
''' </summary>
Public Class logbuchlisten

    ''' <summary>
    ''' SPR picks the language: 0 German, 1 English, 2 French, 3 Spanish. Any other value leaves the
    ''' texts as they are. Column 10 is labelled as the sort column because the date click in
    ''' MGLListe_CellContentClick sorts by it.
    ''' </summary>
    Sub translate(ByVal SPR)
        Select Case (SPR)
            Case 0 'deutsch
                Head1.Text = "Happy diving Dein Logbuch"
                Head2.Text = "Logbuch löschen"
                Head3.Text = "markierten Tauchgang löschen"
                Head4.Text = "Anzahl:"
                Head6.Text = "Zurück"
                With Me.MGLListe
                    .Columns(0).HeaderText = "Name"
                    .Columns(1).HeaderText = "Datum"
                    .Columns(2).HeaderText = "Gebiet"
                    .Columns(3).HeaderText = "Anzug"
                    .Columns(4).HeaderText = "Flasche"
                    .Columns(5).HeaderText = "Gewicht kg"
                    .Columns(6).HeaderText = "Restbar"
                    .Columns(7).HeaderText = "Zeit"
                    .Columns(8).HeaderText = "Punkte"
                    .Columns(9).HeaderText = "Probleme"
                    .Columns(10).HeaderText = "Sortiert"
                End With
            Case 1 'englisch
                Head1.Text = "Happy diving your logbook"
                Head2.Text = "Delete logbook"
                Head3.Text = "Delete selected dive"
                Head4.Text = "Number:"
                Head6.Text = "Back"
                With Me.MGLListe
                    .Columns(0).HeaderText = "Name"
                    .Columns(1).HeaderText = "Date"
                    .Columns(2).HeaderText = "Area"
                    .Columns(3).HeaderText = "Suit"
                    .Columns(4).HeaderText = "Bottle ltr."
                    .Columns(5).HeaderText = "Lead kg"
                    .Columns(6).HeaderText = "Residual air bar"
                    .Columns(7).HeaderText = "Minutes"
                    .Columns(8).HeaderText = "Points"
                    .Columns(9).HeaderText = "Problems"
                    .Columns(10).HeaderText = "Date sort"
                End With
            Case 2 'französisch
                Head1.Text = "Happy diving Ton journal de bord"
                Head2.Text = "Effacer le carnet de plongée"
                Head3.Text = "Effacer la plongée marquée"
                Head4.Text = "Nombre :"
                Head6.Text = "Retour"
                With Me.MGLListe
                    .Columns(0).HeaderText = "Nom"
                    .Columns(1).HeaderText = "Date"
                    .Columns(2).HeaderText = "Domaine"
                    .Columns(3).HeaderText = "Combinaison"
                    .Columns(4).HeaderText = "Bouteille ltr."
                    .Columns(5).HeaderText = "Plomb kg"
                    .Columns(6).HeaderText = "Air résiduel bar"
                    .Columns(7).HeaderText = "Minutes"
                    .Columns(8).HeaderText = "Points"
                    .Columns(9).HeaderText = "Problèmes"
                    .Columns(10).HeaderText = "Sortie date"
                End With
            Case 3 'spanisch
                Head1.Text = "Feliz buceo con tu diario"
                Head2.Text = "Borrar diario de inmersiones"
                Head3.Text = "Borrar inmersión seleccionada"
                Head4.Text = "Número:"
                Head6.Text = "Volver"
                With Me.MGLListe
                    .Columns(0).HeaderText = "Nombre"
                    .Columns(1).HeaderText = "Fecha"
                    .Columns(2).HeaderText = "Área"
                    .Columns(3).HeaderText = "Traje"
                    .Columns(4).HeaderText = "Botella ltr."
                    .Columns(5).HeaderText = "Plomo kg"
                    .Columns(6).HeaderText = "Aire residual bar"
                    .Columns(7).HeaderText = "Minutos"
                    .Columns(8).HeaderText = "Puntos"
                    .Columns(9).HeaderText = "Problemas"
                    .Columns(10).HeaderText = "Fecha salida"
                End With
        End Select
    End Sub

    Private Sub formanpassen()

        ' DEZFORM maps to a scale factor and a whole font size. For example, 3 gives FORMSIZE 1.28
        ' and FONTSIZE 12. A value of 0 is normalised to 1. Values outside 0 to 5 keep the
        ' previous FORMSIZE and FONTSIZE.
        Select Case (DEZFORM)
            Case 0, 1 'winxp
                FORMSIZE = 1
                FONTSIZE = 11
                DEZFORM = 1
                GRÖSSEANZEIGE = 1
            Case 2 'win7 small
                FORMSIZE = 1.2
                FONTSIZE = 11
                DEZFORM = 2
                GRÖSSEANZEIGE = 1
            Case 3 'win7 normal
                FORMSIZE = 1.28
                FONTSIZE = 12
                DEZFORM = 3
                GRÖSSEANZEIGE = 1
            Case 4 'win8 small
                FORMSIZE = 1.5
                FONTSIZE = 13
                DEZFORM = 4
                GRÖSSEANZEIGE = 1
            Case 5 'win8 normal
                FORMSIZE = 1.8
                FONTSIZE = 14
                DEZFORM = 5
                GRÖSSEANZEIGE = 1
        End Select
        ' Size and position come from the shared WIDTHVER, HEIGHTVER, LOCLEFT and LOCTOP, not from
        ' FORMSIZE. strukturanpassen must come after the Select, because it reads the factors set
        ' there.
        Me.SetClientSizeCore(WIDTHVER, HEIGHTVER)
        Me.Location = New Point(LOCLEFT, LOCTOP)
        strukturanpassen()
    End Sub

    Private Sub strukturanpassen()

        Me.Head6.Font = New System.Drawing.Font(Head6.Font.Name, Int(FONTSIZE), Head6.Font.Style, Head6.Font.Unit)
        ' Scales the label's current designer position. With FORMSIZE 1.28, X 100 becomes
        ' Int(128.0) = 128 and X 55 becomes Int(70.4) = 70. Because it multiplies the current
        ' value, a second call would scale twice.
        Tauchanzahl.Location = New Point(Int((Tauchanzahl.Location.X) * FORMSIZE), Int((Tauchanzahl.Location.Y) * FORMSIZE))
        Tauchanzahl.Size = New Point(Int(Tauchanzahl.Size.Width * FORMSIZE), Int(Tauchanzahl.Size.Height * FORMSIZE))
        With Me.MGLListe
            ' The grid takes the full client size set in formanpassen rather than a scaled
            ' designer size.
            .Size = New Point(WIDTHVER, HEIGHTVER)
            .Font = New System.Drawing.Font(.Font.Name, FONTSIZE, .Font.Style, .Font.Unit, .Font.Bold)
            .Location = New Point(Int((.Location.X) * FORMSIZE), Int((.Location.Y) * FORMSIZE))
            ' A narrow row header leaves more width for the eleven data columns.
            .RowHeadersWidth = 10
            ' Headers are bold, while normal and alternating rows get the plain font at the same
            ' FONTSIZE.
            .ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font(.ColumnHeadersDefaultCellStyle.Font.FontFamily, FONTSIZE, System.Drawing.FontStyle.Bold)
            .RowsDefaultCellStyle.Font = New System.Drawing.Font(.DefaultCellStyle.Font.FontFamily, FONTSIZE)
            .AlternatingRowsDefaultCellStyle.Font = New System.Drawing.Font(.AlternatingRowsDefaultCellStyle.Font.FontFamily, FONTSIZE)
        End With
    End Sub

    Private Sub Zurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Head6.Click
        ' Equipment is shown before this form closes.
        Equipment.Show()
        Me.Close()
    End Sub

    Private Sub logbuchlisten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formanpassen()
        translate(SPR)
        mgllistenbearbeiten(1)
    End Sub

    Private Sub Head2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Head2.Click
        ' Any runtime error, such as a locked file, jumps to the empty label below, so the method
        ' ends without a message.
        On Error GoTo fehleranalyse

        ' DefaultButton2 makes No the default, so pressing Enter does not delete.
        Dim vorsicht As MsgBoxResult = MsgBox("Soll das Logbuch wirklich gelöscht werden ?", MsgBoxStyle.Critical + _
               MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Logbuch löschen")
        If vorsicht = MsgBoxResult.Yes Then
            ' The rows go with the file, so a later save of MGLListe writes none of them back.
            If My.Computer.FileSystem.FileExists(PFAD1 & "\twlog.twa") Then
                Kill(PFAD1 & "\twlog.twa")
            End If
            MGLListe.Rows.Clear()
            ' Str adds a leading space for non-negative numbers, so an emptied grid gives "Summe:
            ' 0". This replaces the translated Head4 text with German.
            Head4.Text = "Summe:" & Str(MGLListe.RowCount)
        End If
        Exit Sub
fehleranalyse:
    End Sub

    Private Sub Head3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Head3.Click
        Dim vorsicht As MsgBoxResult = MsgBox("Sollen die selektierten Tauchgänge wirklich gelöscht werden?", MsgBoxStyle.Critical + MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "Tauchgänge löschen")
        If vorsicht = MsgBoxResult.Yes Then
            ' Removing a row shrinks SelectedRows. Walking from the last index down keeps the
            ' remaining indices pointing at the rows still to be removed.
            For i = MGLListe.SelectedRows.Count - 1 To 0 Step -1
                Me.MGLListe.Rows.RemoveAt(Me.MGLListe.SelectedRows(i).Index)
            Next
        End If
        ' logbuchdatei(2) runs whether the user answered Yes or No.
        logbuchdatei(2)
    End Sub

    Private Sub MGLListe_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles MGLListe.CellContentClick
        ' A click on the content of column 1 sorts by column 10 and toggles between ascending and
        ' descending. SORTIERRICHTUNG 0 sorts ascending and stores 1, and 1 sorts descending and
        ' stores 0. Any other value does nothing.
        If e.ColumnIndex = 1 Then
            If SORTIERRICHTUNG = 0 Then
                MGLListe.Sort(MGLListe.Columns(10), System.ComponentModel.ListSortDirection.Ascending)
                SORTIERRICHTUNG = 1
            ElseIf SORTIERRICHTUNG = 1 Then
                MGLListe.Sort(MGLListe.Columns(10), System.ComponentModel.ListSortDirection.Descending)
                SORTIERRICHTUNG = 0
            End If
        End If
    End Sub

End Class
