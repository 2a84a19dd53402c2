''' <summary>
''' Drives the equipment screen as a user would, reaching it from the start screen in a fresh
''' working folder that NeuerOrdner sets up for each test. Files written beforehand, such as
''' hdini.csv or logbook records from Tauchgang, seed the screen. The asserts then read back list
''' indexes, the buoyancy box, rank labels, shared globals and the files the dive button writes.
''' Clicks go through PerformClick or through the Hilfe helpers that call a control's own On…
''' method.
''' </summary>
Public Class EquipmentTests

    ''' <summary>Start on the start screen, as the user reaches the equipment screen.</summary>
    Private Function ÖffneAusrüstung() As Equipment
        ' Equipment is reached through Startbutton, so the assert below fails early if that path
        ' stops showing it.
        Forms.Startbild.Show()
        Forms.Startbild.Startbutton.PerformClick()
        Assert.True(Forms.Equipment.Visible)
        Return Forms.Equipment
    End Function

    <Fact>
    Sub Ausrüstung_aus_hdini_csv_mit_Auftrieb_aus_dem_Beispiel()
        NeuerOrdner()
        ' The line holds a name, six list indexes and two more values, which should leave Combo1
        ' to Combo6 at those indexes, RadioButton1 checked and LAMPE at 1.
        File.WriteAllText("hdini.csv", "TESTER, 9, 5, 3, 2, 3, 0, 1, 0" & vbCrLf)
        Dim ausrüstung = ÖffneAusrüstung()
        Assert.Equal("TESTER", ausrüstung.Text1.Text)
        Assert.Equal({9, 5, 3, 2, 3, 0}, {ausrüstung.Combo1, ausrüstung.Combo2, ausrüstung.Combo3, ausrüstung.Combo4, ausrüstung.Combo5, ausrüstung.Combo6}.Select(Function(c) c.SelectedIndex))
        ' Combo1 holds 16 entries, so index 9 lies well inside its range.
        Assert.Equal(16, ausrüstung.Combo1.Items.Count)
        Assert.True(ausrüstung.RadioButton1.Checked)
        Assert.Equal(1, LAMPE)
        ' Suit index 5 at 75 kg lifts 7 × 0.78 = 5.46 kg against 1.5 (tank) + 3 (lead).
        Assert.Equal(Format(0.96, "###0.00"), ausrüstung.TextBox2.Text)
        ' 5.46 − 1.5 − 3 = 0.96 kg is left over upward, which is shown green under the Auftrieb
        ' label.
        Assert.Equal(Color.Green, ausrüstung.TextBox2.ForeColor)
        Assert.Equal("Auftrieb / kg", ausrüstung.Label14.Text)
        ' Choosing RadioButton2 turns the music off both in Label16 and in the shared TONAN.
        ausrüstung.RadioButton2.PerformClick()
        Assert.Equal("Musik off", ausrüstung.Label16.Text)
        Assert.Equal(0, TONAN)
    End Sub

    <Fact>
    Sub Ohne_Körpergewicht_zählt_nur_das_Blei_und_zieht_nach_unten()
        NeuerOrdner()
        Dim ausrüstung = ÖffneAusrüstung()
        ' Combo1 stays unset, so no body weight is known; with lead at index 3, the box shows only
        ' that lead's 3 kg.
        ausrüstung.Combo2.SelectedIndex = 8
        ausrüstung.Combo3.SelectedIndex = 5
        ausrüstung.Combo5.SelectedIndex = 3
        Assert.Equal(Format(3, "###0.00"), ausrüstung.TextBox2.Text)
        ' A downward result is shown in red and the label switches to Abtrieb.
        Assert.Equal(Color.Red, ausrüstung.TextBox2.ForeColor)
        Assert.Equal("Abtrieb / kg", ausrüstung.Label14.Text)
    End Sub

    <Fact>
    Sub Dublonen_des_Namens_und_Qualifikation()
        NeuerOrdner()
        ' Two of these records differ only in letter case and count for the same diver: 120 + 200
        ' = 320, while the 900 of the other name is left out.
        Tauchgang("ANNA", "03.02.2024", 120)
        Tauchgang("BERT", "04.02.2024", 900)
        Tauchgang("anna", "05.02.2024", 200)
        Dim ausrüstung = ÖffneAusrüstung()
        ausrüstung.Text1.Text = " Anna "
        ' Name handling runs on losing focus: the typed text is trimmed and upper-cased before the
        ' logbook is searched.
        Auslösen(ausrüstung.Text1, "OnLostFocus", EventArgs.Empty)
        Assert.Equal("ANNA", ausrüstung.Text1.Text)
        Assert.Equal(" 320", ausrüstung.Label27.Text)
        Assert.Equal("Bronze", ausrüstung.Label12.Text)
        Assert.Equal("30 Liter / min", ausrüstung.Label17.Text)
    End Sub

    <Fact>
    Sub Punktgrenzen_der_Stufen()
        NeuerOrdner()
        Dim ausrüstung = ÖffneAusrüstung()
        ausrüstung.Text1.Text = "ANNA"
        ' Each case gives the points, the expected rank text and the QUALIFIKATION level, taken on
        ' both sides of the 300, 800 and 1500 boundaries.
        For Each fall In {Tuple.Create(299, "Anfänger", 0), Tuple.Create(300, "Bronze", 1), Tuple.Create(799, "Bronze", 1),
                          Tuple.Create(800, "Silber", 2), Tuple.Create(1499, "Silber", 2), Tuple.Create(1500, "Gold", 3)}
            ' Deleting the logbook each round leaves a single record, so the total equals the
            ' case's points exactly.
            File.Delete("twlog.twa")
            Tauchgang("ANNA", "03.02.2024", fall.Item1)
            Auslösen(ausrüstung.Text1, "OnLostFocus", EventArgs.Empty)
            Assert.Equal(fall.Item2, ausrüstung.Label12.Text)
            Assert.Equal(fall.Item3, QUALIFIKATION)
        Next
    End Sub

    <Fact>
    Sub Abtauchen_meldet_das_erste_leere_Feld_und_startet_sonst_den_Tauchgang()
        NeuerOrdner()
        ' Abtauchen starts twani.exe from the working folder, so the program built beside the
        ' tests is copied there.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "twani.exe"), "twani.exe")
        Dim ausrüstung = ÖffneAusrüstung()
        ausrüstung.Text1.Text = "Anna"
        ausrüstung.Combo1.SelectedIndex = 9
        ausrüstung.Combo2.SelectedIndex = 5
        ' With Combo3 still empty, the first click stops at it: it is marked LightCoral, lists
        ' already filled stay LightCyan, and no hdini.csv is written.
        ausrüstung.Abtauchen.PerformClick()
        Assert.Equal(Color.LightCoral, ausrüstung.Combo3.BackColor)
        Assert.Equal(Color.LightCyan, ausrüstung.Combo2.BackColor)
        Assert.False(File.Exists("hdini.csv"))

        ausrüstung.Combo3.SelectedIndex = 3
        ausrüstung.Combo4.SelectedIndex = 2
        ausrüstung.Combo5.SelectedIndex = 3
        ausrüstung.Combo6.SelectedIndex = 0
        ' With every list filled, the click saves the choices and writes the line the dive program
        ' reads.
        ausrüstung.Abtauchen.PerformClick()
        Assert.Equal(Color.LightCyan, ausrüstung.Combo3.BackColor)
        ' Demo mode: site index 0 and site code 7, whatever site was chosen.
        Assert.Equal("ANNA, 9, 5, 3,0, 3, 0, 0, 0", File.ReadAllLines("hdini.csv")(0))
        Assert.Equal(" 1,ANNA, 0, 75, 5, 3,7, 3, 1, 40, 0", File.ReadAllLines("checklevel.csv")(0))
        ' A third file, checkinilevel.csv, is also written; only its existence is checked.
        Assert.True(File.Exists("checkinilevel.csv"))
    End Sub

    <Fact>
    Sub INFO_zeigt_das_Tauchgebiet_und_seinen_Rat()
        NeuerOrdner()
        Dim ausrüstung = ÖffneAusrüstung()
        ' Site index 3 selects the deep-dive area whose title and advice INFOFORM shows.
        ausrüstung.Combo4.SelectedIndex = 3
        ' WoInfo is clicked through its own OnClick method rather than through PerformClick.
        Klick(ausrüstung.WoInfo)
        Assert.True(Forms.INFOFORM.Visible)
        Assert.Equal("Tieftauchgang", Forms.INFOFORM.Label1.Text)
        Assert.StartsWith("In diesem Tauchgebiet tauchen wir max. 40 m tief!", Forms.INFOFORM.Label2.Text)
    End Sub

    <Fact>
    Sub Qualifikation_zeigt_die_vier_Stufen()
        NeuerOrdner()
        ÖffneAusrüstung().Ausbildungsstand.PerformClick()
        Dim ausbildung = Forms.Ausbildung
        Assert.True(ausbildung.Visible)
        Assert.Equal("ANFÄNGER BRONZE SILBER GOLD", String.Join(" ", ausbildung.Label2.Text, ausbildung.Label3.Text, ausbildung.Label4.Text, ausbildung.Label5.Text))
    End Sub

    <Fact>
    Sub Info_öffnet_das_Infofenster()
        NeuerOrdner()
        ÖffneAusrüstung().Info.PerformClick()
        Assert.True(Forms.cydeviainfo.Visible)
        Assert.Equal(VERSION, Forms.cydeviainfo.Label1.Text)
    End Sub

    <Fact>
    Sub Beenden_führt_zum_Startbild_zurück()
        NeuerOrdner()
        Dim ausrüstung = ÖffneAusrüstung()
        ' Beenden disposes Equipment for good and shows the start screen again.
        ausrüstung.Beenden.PerformClick()
        Assert.True(ausrüstung.IsDisposed)
        Assert.True(Forms.Startbild.Visible)
    End Sub
End Class
