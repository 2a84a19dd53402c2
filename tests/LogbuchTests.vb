''' <summary>
''' Checks the logbook list opened from the equipment screen over three records written with
''' Tauchgang. It covers listing and the total, sorting by date, deleting selected rows and deleting
''' the whole logbook. Confirmation boxes are answered by Antworte, which is armed before the click
''' because the box blocks until it is answered.
''' </summary>
Public Class LogbuchTests

    Private Function LogbuchÖffnen() As logbuchlisten
        NeuerOrdner()
        Tauchgang("ANNA", "03.02.2024", 120)
        Tauchgang("BERT", "15.01.2023", 300)
        Tauchgang("CARL", "20.12.2024", 50)
        ' Equipment is shown directly, without the start screen, only to reach its Logbuch button.
        Forms.Equipment.Show()
        Forms.Equipment.Logbuch.PerformClick()
        Return Forms.logbuchlisten
    End Function

    Private Function Namen(liste As DataGridView) As String
        Return String.Join(",", liste.Rows.Cast(Of DataGridViewRow)().Select(Function(z) CStr(z.Cells(0).Value)))
    End Function

    <Fact>
    Sub Logbuch_listet_die_Tauchgänge_mit_Summe()
        Dim logbuch = LogbuchÖffnen()
        Assert.True(logbuch.Visible)
        Assert.Equal("ANNA,BERT,CARL", Namen(logbuch.MGLListe))
        Assert.Equal("Summe: 3", logbuch.Head4.Text)
        ' Column 10 holds each record's date rearranged year first, so that as text it sorts in
        ' date order.
        Assert.Equal("20241220", logbuch.MGLListe.Rows(2).Cells(10).Value)
        logbuch.Head6.PerformClick()
        Assert.True(Forms.Equipment.Visible)
    End Sub

    <Fact>
    Sub Klick_aufs_Datum_sortiert_auf_und_ab()
        Dim logbuch = LogbuchÖffnen()
        ' A click on column 1 of row 0 sorts oldest first, and the same click again reverses the
        ' order.
        Dim datumsklick As New DataGridViewCellEventArgs(1, 0)
        Auslösen(logbuch.MGLListe, "OnCellContentClick", datumsklick)
        Assert.Equal("BERT,ANNA,CARL", Namen(logbuch.MGLListe))
        Auslösen(logbuch.MGLListe, "OnCellContentClick", datumsklick)
        Assert.Equal("CARL,ANNA,BERT", Namen(logbuch.MGLListe))
    End Sub

    <Fact>
    Sub Markierte_Tauchgänge_löschen_schreibt_den_Rest()
        Dim logbuch = LogbuchÖffnen()
        logbuch.MGLListe.ClearSelection()
        logbuch.MGLListe.Rows(1).Selected = True
        Antworte(DialogResult.Yes)
        logbuch.Head3.PerformClick()
        Assert.Equal("ANNA,CARL", Namen(logbuch.MGLListe))
        Dim inhalt As String = File.ReadAllText("twlog.twa")
        ' Two records of 250 characters each remain, with the deleted middle one gone.
        Assert.Equal(500, inhalt.Length)
        Assert.StartsWith("ANNA", inhalt)
        ' Each record keeps the fields the grid does not show, such as its decompression note.
        Assert.Contains("Deko ANNA", inhalt.Substring(0, 250))
        Assert.Contains("CARL", inhalt)
        Assert.DoesNotContain("BERT", inhalt)
    End Sub

    <Fact>
    Sub Logbuch_löschen_leert_Liste_und_Datei_für_immer()
        Dim logbuch = LogbuchÖffnen()
        Antworte(DialogResult.Yes)
        logbuch.Head2.PerformClick()
        Assert.False(File.Exists("twlog.twa"))
        Assert.Equal(0, logbuch.MGLListe.RowCount)
        Assert.Equal("Summe: 0", logbuch.Head4.Text)
        Antworte(DialogResult.No)
        ' Declining the row deletion on an empty list still leaves twlog.twa in place, with zero
        ' length.
        logbuch.Head3.PerformClick()
        Assert.Equal(0, New FileInfo("twlog.twa").Length)
    End Sub
End Class
