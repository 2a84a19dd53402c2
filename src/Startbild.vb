''' <summary>
''' Start form that restores the saved view size, checks the activation code and shows either the
''' licence holder or the demo status in Label1 before the user starts or quits. On load it reads
''' DEZFORM from benutzer.txt, and formanpassen uses it to pick the background, size and centred
''' position. A size button stores its number in DEZFORM and sets GRÖSSEANZEIGE, so formanpassen
''' writes the choice and restarts the application, and the next load applies it. The flag pictures
''' relabel the main buttons through translate. State is shared through module-level values such as
''' PFAD1, DEZFORM, DEMO, ACTCODE and GRÖSSEANZEIGE.
''' </summary>
Public Class Startbild

    Public Sub Startbild_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any runtime error in this method lands in Fehlerbehandlung, which registers a
        ' compatibility layer for Dorritia.exe in the startup folder and starts that program. This
        ' form is not closed there.
        On Error GoTo Fehlerbehandlung
        VERSION = "Version 20240501"

        ' Every file path below is built from the current working directory, which need not be the
        ' folder of the executable.
        PFAD1 = CurDir()

        If My.Computer.FileSystem.FileExists(PFAD1 & "\savev.twa") Then
            ' BUCHSTABE is set before Standardschluessel is called; Endebutton sets "Q" the same
            ' way.
            MODULEKEY.BUCHSTABE = "R"

            MODULEKEY.Standardschluessel()
        End If

        ' DEMO starts at 0 and is raised to 1 later, either when save.twa is missing or when
        ' prüfungcode rejects the code.
        DEMO = 0

        If My.Computer.FileSystem.FileExists(PFAD1 & "\benutzer.txt") Then ' weiterbearbeitet

            ' FreeFile supplies an unused file number, and Input reads the value that
            ' ansichtspeichern wrote with Print.
            VVV = FreeFile()
            FileOpen(VVV, PFAD1 & "/benutzer.txt", OpenMode.Input)
            Input(VVV, DEZFORM)
            FileClose(VVV)
        End If

        ' LEFTVER and TOPVER keep the position from before formanpassen resizes and centres the
        ' form, while LOCLEFT and LOCTOP take the centred position afterwards.
        LEFTVER = Me.Left
        TOPVER = Me.Top
        Call formanpassen()
        LOCLEFT = Location.X
        LOCTOP = Location.Y


        ' Without save.twa no code is checked at all, and Label1 invites activation; Label1_Click
        ' then opens the activation form.
        If My.Computer.FileSystem.FileExists(PFAD1 & "\save.twa") = False Then
            Label1.Text = VERSION _
            & vbCrLf & "Freeware/Demo" _
            & vbCrLf & "aktivieren" _
                & vbCrLf & "Kein Aktivierungscode vorhanden."
            DEMO = 1
        ElseIf My.Computer.FileSystem.FileExists(PFAD1 & "\save.twa") = True Then
            ' aktspeichern(1) runs before the check because prüfungcode reads AKTIVIERUNGSCODE,
            ' LIZVOR and LIZNACH.
            aktspeichern(1)
            prüfungcode()
        End If

        Dim stToolTip As System.Windows.Forms.ToolTip
        stToolTip = New System.Windows.Forms.ToolTip
        stToolTip.SetToolTip(Button1, "660 x 1054")
        stToolTip.SetToolTip(Button2, "790 x 1264")
        stToolTip.SetToolTip(Button3, "860 x 1370")
        stToolTip.SetToolTip(Button4, "990 x 1580")
        stToolTip.SetToolTip(Button5, "1060 x 1670")
        stToolTip.SetToolTip(DEU, "Deutsch")
        stToolTip.SetToolTip(GB, "Englisch")
        stToolTip.SetToolTip(FR, "Französisch")
        stToolTip.SetToolTip(ES, "Spanisch")

        Exit Sub
Fehlerbehandlung:
        PFAD1 = Application.StartupPath & "\"
        Dim DORRITIAREGISTRY As String
        DORRITIAREGISTRY = PFAD1 & "Dorritia.exe"
        Dim key3 As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the key under the current user, or creates it if it is missing. The
        ' value name is the full path of the executable and the data is the layer name.
        key3 = My.Computer.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows NT\CurrentVersion\AppCompatFlags\Layers")
        key3.SetValue(DORRITIAREGISTRY, "WINXPSP3")
        key3.Close()
        ' The relative file name is resolved against the working directory of the process.
        Process.Start("Dorritia.exe")

    End Sub
    Sub prüfungcode()

        Dim STELLE1, ZAHLTOTAL, MULTIPLIYER, ZUSATZ, I, NUMM As Integer
        Dim TXT, BUCHSTABCODE, [LET] As String
        ZUSATZ = 0 : I = 0 : STELLE1 = 0
        On Error GoTo Fehlerbehandlung
        NUMM = 0

        ' The two licence name parts are trimmed and joined. Mid returns an empty string for any
        ' position past the end, so a short name makes the comparisons below fail.
        [LET] = Microsoft.VisualBasic.Trim(LIZVOR) & Microsoft.VisualBasic.Trim(LIZNACH)

        MULTIPLIYER = CInt(Val(Mid(AKTIVIERUNGSCODE, 6, 2)))

        ' Characters 3, 4, 10 and 11 of the code must equal characters 7, 8, 5 and 6 of the joined
        ' name. For example, with "ABCD" and "EFGH" the joined name is "ABCDEFGH", so the code
        ' needs "GH" at positions 3 and 4 and "EF" at 10 and 11.
        If Mid(AKTIVIERUNGSCODE, 3, 1) <> Mid([LET], 7, 1) Then
            NUMM = 1
        End If
        If Mid(AKTIVIERUNGSCODE, 4, 1) <> Mid([LET], 8, 1) Then
            NUMM = 1
        End If

        If Mid(AKTIVIERUNGSCODE, 10, 1) <> Mid([LET], 5, 1) Then
            NUMM = 1
        End If

        If Mid(AKTIVIERUNGSCODE, 11, 1) <> Mid([LET], 6, 1) Then
            NUMM = 1
        End If

        ' A code shorter than 12 characters makes Mid return "" and Asc raise an error. Execution
        ' then goes on at Fehlerbehandlung, where a wrong code ends as well.
        STELLE1 = 1
        ' ZAHLTOTAL starts at 0 as a fresh Integer local and adds up the character codes of the
        ' first 12 characters of the code.
        Do
            ZAHLTOTAL = ZAHLTOTAL + Asc(Mid(AKTIVIERUNGSCODE, STELLE1, 1))
            STELLE1 = STELLE1 + 1
        Loop While STELLE1 <= 12

        ' Only the first three digits of the sum are kept, with a "D" in front. For example,
        ' twelve "A" characters (65 each) give 780 and then "D780"; a sum of 1234 gives "D123".
        BUCHSTABCODE = Mid(Trim(Str(ZAHLTOTAL + ZUSATZ)), 1, 3)
        BUCHSTABCODE = "D" & BUCHSTABCODE

        ' Characters 13 to 16 of the code must match the derived "D" plus three digits exactly.
        TXT = Mid(AKTIVIERUNGSCODE, 13, 4)

        ' Both checks must pass: the checksum and the four name characters.
        If BUCHSTABCODE = TXT And NUMM = 0 Then

            Label1.Text = VERSION _
                   & vbCrLf & "Lizenz:" _
                   & vbCrLf & LIZVOR & " " & LIZNACH

            DEMO = 0
            ACTCODE = 0

            ' aktspeichern(2) runs only after a successful check.
            aktspeichern(2)

            Exit Sub
        End If
        ' This is reached only when the check above failed or the code could not be checked. A
        ' failed check deletes save.twa, so the next start takes the demo path.
Fehlerbehandlung:
        DEMO = 1 '' bei fehleingabe aktcod 1
        ACTCODE = 1
        Label1.Text = VERSION _
         & vbCrLf & "Freeware/Demo" _
          & vbCrLf & "Fehlerhafter Aktivierungscode."
        If My.Computer.FileSystem.FileExists(PFAD1 & "\save.twa") = True Then
            Kill(PFAD1 & "\save.twa")
        End If
    End Sub

    Sub Startbild_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter ' eingabetaste

                Exit Sub
            Case Keys.F1

            Case Keys.F2

            Case Keys.F3

            Case Keys.F4

            Case Keys.F5

            Case Keys.F6

            Case Keys.F7

            Case Keys.F8

            Case Keys.F9

            Case Keys.F10, Keys.Escape

            Case Keys.F11

            Case Keys.F12

        End Select
    End Sub

    Private Sub STRUKTURANPASSEN()

        ' Restyles every control on the form through the shared structur helpers; formanpassen
        ' calls this after it resizes and centres the form.
        structurPicturebox(Me.PictureBox6)
        structurbutton(Me.Startbutton)
        structurbutton(Me.Endebutton)
        structurbutton(Me.GRÖSSEBUTTON)
        structurbutton(Me.Sprache)
        structurPicturebox(Me.DEU)
        structurPicturebox(Me.ES)
        structurPicturebox(Me.FR)
        structurPicturebox(Me.GB)
        structurPicturebox(Me.PictureBox1)
        structurlabel(Me.Label1)
        structurbutton(Me.Button1)
        structurbutton(Me.Button2)
        structurbutton(Me.Button3)
        structurbutton(Me.Button4)

        structurbutton(Me.Button5)

    End Sub

    Sub translate(ByVal SPR As Object)
        ' SPR arrives as Object, and Select Case compares it with the integers 0 to 3. Any other
        ' value leaves the texts as they are.
        Select Case SPR
            Case 0
                Startbutton.Text = "Start"
                Endebutton.Text = "Ende"
                GRÖSSEBUTTON.Text = "Ansicht"
                Sprache.Text = "Sprache"
            Case 1
                Startbutton.Text = "Start"
                Endebutton.Text = "End"
                GRÖSSEBUTTON.Text = "View"
                Sprache.Text = "Language"
            Case 2
                Startbutton.Text = "Début"
                Endebutton.Text = "Fin"
                GRÖSSEBUTTON.Text = "Vue"
                Sprache.Text = "Langue"
            Case 3
                Startbutton.Text = "Inicio"
                Endebutton.Text = "Fin"
                GRÖSSEBUTTON.Text = "Ver"
                Sprache.Text = "Idioma"


        End Select
    End Sub

    Private Sub formanpassen()
        ' Every case below sets GRÖSSEANZEIGE to 1. So once a size has been applied, each later
        ' call writes the chosen size, hides this form and restarts the application.
        If GRÖSSEANZEIGE = 1 Then
            ansichtspeichern()
            Me.Hide()
            Application.Restart()
        End If

        ' The four size values are cleared first, so a DEZFORM outside 0 to 5 matches no case and
        ' leaves them at zero.
        FORMSIZE = 0 : FONTSIZE = 0 : HEIGHTVER = 0 : WIDTHVER = 0
        Call ansichtaus()
        ' 0 is handled like 1, so a missing or zero setting falls back to the smallest size, and
        ' DEZFORM is normalised to 1 before it is saved.
        Select Case DEZFORM
            Case 0, 1               ' 4 pixel größte form
                FORMSIZE = 1 : HEIGHTVER = 660 : WIDTHVER = 1054 : FONTSIZE = 12 : DEZFORM = 1
                GRÖSSEANZEIGE = 1

                Me.BackgroundImage = My.Resources.Resource1.Startbild1
                Button1.BackColor = Color.Gold
            Case 2
                FORMSIZE = 1.2 : FONTSIZE = 12 : HEIGHTVER = 791 : WIDTHVER = 1264 : DEZFORM = 2
                GRÖSSEANZEIGE = 1
                Me.BackgroundImage = My.Resources.Resource1.Startbild2
                Button2.BackColor = Color.Gold
            Case 3
                FORMSIZE = 1.28 : FONTSIZE = 12 : HEIGHTVER = 858 : WIDTHVER = 1369 : DEZFORM = 3
                GRÖSSEANZEIGE = 1
                Me.BackgroundImage = My.Resources.Resource1.startbild3
                Button3.BackColor = Color.Gold
            Case 4
                FORMSIZE = 1.5 : FONTSIZE = 12 : HEIGHTVER = 990 : WIDTHVER = 1579 : DEZFORM = 4
                GRÖSSEANZEIGE = 1
                Me.BackgroundImage = My.Resources.Resource1.startbild4
                Button4.BackColor = Color.Gold
            Case 5
                FORMSIZE = 1.8 : FONTSIZE = 13 : HEIGHTVER = 1056 : WIDTHVER = 1658 : DEZFORM = 5
                GRÖSSEANZEIGE = 1
                Me.BackgroundImage = My.Resources.Resource1.startbild5
                Button5.BackColor = Color.Gold
        End Select

        ' Saves the normalised DEZFORM, so the next start reads the same case again.
        ansichtspeichern()

        ' Sets the client area, not the outer window size, so borders and title bar make Me.Width
        ' and Me.Height larger than WIDTHVER and HEIGHTVER.
        Me.SetClientSizeCore(WIDTHVER, HEIGHTVER)       '    anpassen des formular in die position

        Dim neuLinks, neuOben As Integer
        ' Centres the window on the primary monitor with integer division. For example, a
        ' 1920-pixel-wide screen and an outer width of 1070 give a left edge of 425.
        neuLinks = (System.Windows.Forms.SystemInformation.PrimaryMonitorSize.Width - Me.Width) \ 2
        neuOben = (System.Windows.Forms.SystemInformation.PrimaryMonitorSize.Height - Me.Height) \ 2

        Me.Location = New Point(neuLinks, neuOben)

        STRUKTURANPASSEN()
    End Sub
    ''' <summary>Writes the view size DEZFORM to benutzer.txt, where Load reads it.</summary>
    Private Sub ansichtspeichern()
        ' OpenMode.Output replaces any earlier content, so the file holds only the latest value.
        VVV = FreeFile()
        FileOpen(VVV, PFAD1 & "/benutzer.txt", OpenMode.Output)
        Print(VVV, DEZFORM)
        FileClose(VVV)
    End Sub
    Private Sub Startbild_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        ' Keeps the last on-screen position in the module-level LOCLEFT and LOCTOP whenever the
        ' form loses focus.
        LOCLEFT = Location.X
        LOCTOP = Location.Y

    End Sub
    Private Sub InfoKompatibilitätsmodus_Click(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If My.Computer.FileSystem.FileExists(PFAD1 & "\checkinilevel.csv") = True Then
            Kill(PFAD1 & "\checkinilevel.csv")
        End If
        MODULEKEY.BUCHSTABE = "Q"
        MODULEKEY.Standardschluessel()

        Me.Close()

    End Sub

    Private Sub DEU_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DEU.Click

        SPR = 0
        translate(SPR)
    End Sub
    Private Sub GB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GB.Click

        SPR = 1
        translate(SPR)
    End Sub
    Private Sub FR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FR.Click

        SPR = 2
        translate(SPR)
    End Sub

    Private Sub ES_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ES.Click

        SPR = 3
        translate(SPR)

    End Sub

    Private Sub Label1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label1.Click
        ' Activation is offered only while save.twa is absent, and a rejected code deletes that
        ' file, which makes the offer available again.
        If My.Computer.FileSystem.FileExists(PFAD1 & "/save.twa") = False Then
            Aktivierung.Show()
        End If

    End Sub


    Sub ansichtaus()
        ' Resets all five size buttons to white, so that only the button a caller colours gold
        ' afterwards is highlighted.
        Button1.BackColor = Color.White
        Button2.BackColor = Color.White
        Button3.BackColor = Color.White
        Button4.BackColor = Color.White
        Button5.BackColor = Color.White
    End Sub


    Private Sub Startbutton_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Startbutton.Click
        ' Hide keeps this form alive while the equipment form is shown.
        Me.Hide()
        Equipment.Show()
    End Sub

    Private Sub Endebutton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Endebutton.Click

        ' Deletes checkinilevel.csv if it exists and stores the "Q" key before the form closes.
        If My.Computer.FileSystem.FileExists(PFAD1 & "\checkinilevel.csv") = True Then
            Kill(PFAD1 & "\checkinilevel.csv")
        End If
        MODULEKEY.BUCHSTABE = "Q"
        MODULEKEY.Standardschluessel()

        Me.Close()


    End Sub
    Private Sub Button1_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        ' 1054 x 660
        ansichtaus()
        Button1.BackColor = Color.Gold
        DEZFORM = 1
        GRÖSSEANZEIGE = 1
        formanpassen()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ansichtaus()
        Button2.BackColor = Color.Gold
        DEZFORM = 2
        GRÖSSEANZEIGE = 1
        formanpassen()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        ansichtaus()
        Button3.BackColor = Color.Gold
        DEZFORM = 3
        GRÖSSEANZEIGE = 1
        formanpassen()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        ansichtaus()
        Button4.BackColor = Color.Gold
        DEZFORM = 4
        GRÖSSEANZEIGE = 1
        formanpassen()
    End Sub

    Private Sub Button5_Click_1(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        ansichtaus()
        Button5.BackColor = Color.Gold
        DEZFORM = 5
        GRÖSSEANZEIGE = 1
        formanpassen()
    End Sub

End Class
