Public Class StartbildTests

    <Fact>
    Sub Job1_Start_im_leeren_Ordner_als_Demo_und_in_der_Größe_aus_benutzer_txt()
        NeuerOrdner()
        Forms.Startbild.Show()
        Assert.Contains("Freeware/Demo", Forms.Startbild.Label1.Text)
        Assert.Equal(1, DEMO)
        Assert.Equal(New Size(1054, 660), Forms.Startbild.ClientSize)
        Assert.Equal("1", File.ReadAllText("benutzer.txt").Trim())

        ' Job 3: the size a view button wrote is the one the next start opens at.
        NeuerOrdner()
        File.WriteAllText("benutzer.txt", "3")
        Forms.Startbild.Show()
        Assert.Equal(New Size(1369, 858), Forms.Startbild.ClientSize)
        Assert.Equal(Color.Gold, Forms.Startbild.Button3.BackColor)
        Assert.Equal("3", File.ReadAllText("benutzer.txt").Trim())
    End Sub
End Class
