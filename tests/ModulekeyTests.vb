Public Class ModulekeyTests

    Private Function Dateien() As String
        Return String.Join(",", Directory.GetFiles(".").Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d, StringComparer.Ordinal))
    End Function

    ''' <summary>Ende stores the data files encrypted; the next start brings them back, also after a shorter hdini.csv.</summary>
    <Fact>
    Sub Ende_verschlüsselt_und_Start_stellt_die_Dateien_wieder_her()
        NeuerOrdner()
        File.WriteAllText("benutzer.txt", " 2 " & vbCrLf)
        Tauchgang("ANNA", "03.02.2024", 120)
        For Each hdini In {"TAUCHERIN MIT LANGEM NAMEN, 9, 5, 3, 2, 3, 0, 1, 0", "BO, 1, 0, 0, 0, 0, 1, 0, 0"}
            File.WriteAllText("hdini.csv", hdini & vbCrLf)
            Dim vorher = {File.ReadAllBytes("benutzer.txt"), File.ReadAllBytes("hdini.csv"), File.ReadAllBytes("twlog.twa")}

            MODULEKEY.BUCHSTABE = "Q"
            MODULEKEY.Standardschluessel()
            Assert.Equal("benutzerv.txt,hdiniv.csv,twlogv.twa", Dateien())

            MODULEKEY.BUCHSTABE = "R"
            MODULEKEY.Standardschluessel()
            Assert.Equal("benutzer.txt,hdini.csv,twlog.twa", Dateien())
            Assert.Equal(vorher, {File.ReadAllBytes("benutzer.txt"), File.ReadAllBytes("hdini.csv"), File.ReadAllBytes("twlog.twa")})
        Next
    End Sub

    ''' <summary>
    ''' A demo run keeps the old twins beside fresh files: a shorter hdini.csv, locked at the first
    ''' Ende, and an emptied logbook; at the next start one twin is not Base64.
    ''' </summary>
    <Fact>
    Sub Leere_gesperrte_und_kaputte_Dateien_vermischen_nichts()
        NeuerOrdner()
        File.WriteAllText("hdini.csv", "TAUCHERIN MIT LANGEM NAMEN, 9, 5, 3, 2, 3, 0, 1, 0" & vbCrLf)
        MODULEKEY.BUCHSTABE = "Q"
        MODULEKEY.Standardschluessel()
        File.WriteAllText("hdini.csv", "BO, 1, 0, 0, 0, 0, 1, 0, 0" & vbCrLf)
        File.WriteAllText("benutzer.txt", " 3 " & vbCrLf)
        File.WriteAllText("twlog.twa", "")
        Using sperre As New FileStream("hdini.csv", FileMode.Open, FileAccess.Read, FileShare.None)
            MODULEKEY.Standardschluessel()
        End Using
        Assert.Equal("benutzerv.txt,hdini.csv,twlogv.twa", Dateien())
        MODULEKEY.Standardschluessel()

        File.WriteAllText("checklevelv.csv", "kein Base64")
        MODULEKEY.BUCHSTABE = "R"
        MODULEKEY.Standardschluessel()
        Assert.Equal({" 3 " & vbCrLf, "BO, 1, 0, 0, 0, 0, 1, 0, 0" & vbCrLf}, {File.ReadAllText("benutzer.txt"), File.ReadAllText("hdini.csv")})
        ' The emptied logbook comes back as no file, not with another file's text.
        Assert.False(File.Exists("twlog.twa"))
    End Sub
End Class
