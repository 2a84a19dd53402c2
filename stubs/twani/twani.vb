' Stand-in for twani.exe, the separate dive program (a game) that Equipment's Abtauchen starts.
' That program is not part of this project and is not rebuilt: this one reads the line Abtauchen
' wrote to checklevel.csv in the working folder and prints the dive it was asked to start. It
' writes no file and plays nothing.
Module twani

    Sub Main()
        ' Fields: view size, name, music, weight, suit, tank, site code, lead, lamp, AMV, language.
        Dim felder() As String = Split(IO.File.ReadAllLines("checklevel.csv")(0), ",")
        Console.WriteLine("Tauchgang: " & felder(1) & ", Gebiet " & Trim(felder(6)) & ", Anzug " & Trim(felder(4)) &
                          ", Flasche " & Trim(felder(5)) & ", Blei " & Trim(felder(7)) & " kg")
    End Sub
End Module
