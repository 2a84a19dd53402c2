''' <summary>
''' Checks the start screen in a fresh folder: demo mode without a valid licence, the window size
''' stored in benutzer.txt, the activation dialog with a wrong code, a stored invalid code, and the
''' language switch carried into later windows. Globals such as DEMO and the default Forms instances
''' are read straight after each action.
''' </summary>
Public Class StartbildTests

    <Fact>
    Sub Start_im_leeren_Ordner_als_Demo_und_in_der_Größe_aus_benutzer_txt()
        NeuerOrdner()
        Forms.Startbild.Show()
        Assert.Contains("Freeware/Demo", Forms.Startbild.Label1.Text)
        Assert.Equal(1, DEMO)
        Assert.Equal(New Size(1054, 660), Forms.Startbild.ClientSize)
        ' A first start writes benutzer.txt with size 1, the size it opened at.
        Assert.Equal("1", File.ReadAllText("benutzer.txt").Trim())

        ' The size a view button wrote is the one the next start opens at.
        NeuerOrdner()
        File.WriteAllText("benutzer.txt", "3")
        Forms.Startbild.Show()
        Assert.Equal(New Size(1369, 858), Forms.Startbild.ClientSize)
        ' Button3 is highlighted as the active size choice.
        Assert.Equal(Color.Gold, Forms.Startbild.Button3.BackColor)
        Assert.Equal("3", File.ReadAllText("benutzer.txt").Trim())
    End Sub

    <Fact>
    Sub Aktivierung_mit_falschem_Code_schreibt_kein_save_twa()
        NeuerOrdner()
        Forms.Startbild.Show()
        Klick(Forms.Startbild.Label1)
        Dim fenster = Forms.Aktivierung
        Assert.True(fenster.Visible)
        fenster.Lizenzvorname.Text = "Max" : fenster.Lizenznachname.Text = "Mustermann"
        fenster.TextBox1.Text = "AB12" : fenster.TextBox2.Text = "CD34" : fenster.TextBox3.Text = "EF56" : fenster.TextBox4.Text = "XXXX"
        ' A code that fails the check leaves DEMO at 1 and writes no save.twa, only a message.
        fenster.aktivieren.PerformClick()
        Assert.Equal("Aktivierungscode oder Vereinsname wurde nicht richtig eingegeben.", fenster.Hinweise.Text)
        Assert.False(File.Exists("save.twa"))
        Assert.Equal(1, DEMO)
        fenster.Neu.PerformClick()
        Assert.Equal("", fenster.Lizenzvorname.Text & fenster.Lizenznachname.Text & fenster.TextBox1.Text & fenster.TextBox4.Text & fenster.Hinweise.Text)
        ' Zurück hides the dialog without disposing it and brings back the start screen.
        fenster.Zurück.PerformClick()
        Assert.False(fenster.Visible)
        Assert.True(Forms.Startbild.Visible)
    End Sub

    ''' <summary>A stored code that fails the check, and one too short to be checked at all.</summary>
    <Theory>
    <InlineData("ABCDEFGHIJKLMNOP")>
    <InlineData("AB")>
    Sub Start_mit_ungültigem_save_twa_läuft_als_Demo(code As String)
        NeuerOrdner()
        LIZVOR = "Max" : LIZNACH = "Mustermann" : AKTIVIERUNGSCODE = code
        ' The licence globals are stored with aktspeichern before the start, which must reject
        ' both codes and leave no save.twa behind.
        aktspeichern(2)
        Forms.Startbild.Show()
        Assert.Equal(1, DEMO)
        Assert.False(File.Exists("save.twa"))
        ' The label stacks VERSION, the demo notice and the error message on three lines.
        Assert.Equal(VERSION & vbCrLf & "Freeware/Demo" & vbCrLf & "Fehlerhafter Aktivierungscode.", Forms.Startbild.Label1.Text)
    End Sub

    <Fact>
    Sub Sprache_gilt_auf_dem_Startbild_und_in_den_nächsten_Fenstern()
        NeuerOrdner()
        Forms.Startbild.Show()
        ' GB is clicked through OnClick, and the language it sets holds for Equipment, Ausbildung,
        ' INFOFORM and the logbook opened later.
        Klick(Forms.Startbild.GB)
        Assert.Equal("End View Language", String.Join(" ", Forms.Startbild.Endebutton.Text, Forms.Startbild.GRÖSSEBUTTON.Text, Forms.Startbild.Sprache.Text))
        Forms.Startbild.Startbutton.PerformClick()
        Assert.Equal("Your logbook", Forms.Equipment.Logbuch.Text)
        Forms.Equipment.Ausbildungsstand.PerformClick()
        Assert.Equal("BEGINNER", Forms.Ausbildung.Label2.Text)
        Klick(Forms.Equipment.WoInfo)
        Assert.StartsWith("This diving area", Forms.INFOFORM.Label2.Text)
        Forms.Equipment.Logbuch.PerformClick()
        Assert.Equal("Delete logbook", Forms.logbuchlisten.Head2.Text)
    End Sub
End Class
