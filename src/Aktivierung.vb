''' <summary>
''' Windows form that checks an activation code typed in four text boxes against the licence
''' holder's name and, on a match, records the licence in shared globals. A click on aktivieren runs
''' aktivierungallone, which derives the expected fourth block from the first three and compares it
''' with TextBox4. A match sets ACTCODE, AKTIVIERUNGSCODE, LIZVOR, LIZNACH and DEMO, updates
''' Startbild's label and calls aktspeichern. A mismatch deletes save.twa, and closing the form
''' makes Startbild usable again.
''' </summary>
Public Class Aktivierung
    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            ' Adds the Win32 class style CS_NOCLOSE, which disables the window's close button so
            ' the form is left through Zurück.
            cp.ClassStyle = cp.ClassStyle Or &H200
            Return cp
        End Get
    End Property


    Private Sub Aktivierung_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim x%
        x = Asc(e.KeyChar)
        ' Key code 59 is the semicolon; marking it handled stops it from reaching the focused
        ' control.
        Select Case x
            Case 59
                e.Handled = True
        End Select
    End Sub

    Private Sub Aktivierung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' Sets the three buttons to FONTSIZE while keeping each font's name, style and unit, then
    ''' passes every text box through structurtextbox.
    ''' </summary>
    Private Sub STRUKTURANPASSEN()
        Neu.Font = New Font(Neu.Font.Name, FONTSIZE, Neu.Font.Style, Neu.Font.Unit)
        aktivieren.Font = New Font(aktivieren.Font.Name, FONTSIZE, aktivieren.Font.Style, aktivieren.Font.Unit)
        Zurück.Font = New Font(Zurück.Font.Name, FONTSIZE, Zurück.Font.Style, Zurück.Font.Unit)
        structurtextbox(Lizenzvorname)
        structurtextbox(Vorname)
        structurtextbox(Lizenzcode)
        structurtextbox(TextBox1)
        structurtextbox(TextBox2)
        structurtextbox(TextBox3)
        structurtextbox(TextBox4)
        structurtextbox(TextBox5)
        structurtextbox(TextBox6)
        structurtextbox(TextBox7)
        structurtextbox(Hinweise)
        structurtextbox(Lizenznachname)
        structurtextbox(Nachname)
    End Sub
    ''' <summary>
    ''' Startbild is re-enabled and shown on every close path, whether through Zurück or the window
    ''' itself.
    ''' </summary>
    Private Sub Aktivierung_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Startbild.Enabled = True
        Startbild.Show()
    End Sub

    ''' <summary>
    ''' Clears only the licence name, the four code blocks and the message, leaving Vorname,
    ''' Nachname and TextBox5 to TextBox7 untouched.
    ''' </summary>
    Private Sub Neu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Neu.Click
        Lizenznachname.Text = ""
        Lizenzvorname.Text = ""
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        Hinweise.Text = ""

    End Sub

    Private Sub Sichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles aktivieren.Click
        aktivierungallone()
    End Sub

    Sub aktivierungallone()
        Dim wert%, x$, Y$, i%, fehler%
        Dim actc0%
        Dim actc2%
        On Error GoTo fehlermeldung
        AKTIVIERUNGSCODE = ""
        fehler = 0
        Dim vorundzuname$
        vorundzuname = Trim(Lizenzvorname.Text) + Trim(Lizenznachname.Text)
        ACTCODE = 0
        actc2 = CInt(Val(Mid(TextBox2.Text, 2, 2)))
        Dim actc1$
        ' The expected fourth block depends only on this concatenation; the entered names are read
        ' but do not enter the sum.
        actc1 = TextBox1.Text + TextBox2.Text + TextBox3.Text
        ' If the three boxes hold fewer than 12 characters in total, Mid returns an empty string
        ' and Asc raises an error, which jumps to fehlermeldung.
        For i = 1 To 12
            wert = wert + (Asc(Mid$(actc1, i, 1)))
        Next i
        ' Keeps the first three digits of the character-code sum, so twelve "A" characters (12 ×
        ' 65 = 780) give "D780", and a sum of 1234 gives "D123".
        Y = Trim(Str(wert + actc0))
        Y = Mid(Y, 1, 3)
        Y = "D" + Y
        x = TextBox4.Text
        If (fehler = 1) Then
            ACTCODE = 0
            Hinweise.Text = "Aktivierungscode oder Vor- und Nachname des Lizenzinhabers wurden nicht richtig eingegeben."
        ElseIf (Y = x) Then
            ACTCODE = 1
            Hinweise.Text = "Aktivierungscode wurde erfolgreich eingegeben."
            AKTIVIERUNGSCODE = TextBox1.Text + TextBox2.Text + TextBox3.Text + TextBox4.Text
            LIZVOR = Trim(Lizenzvorname.Text)
            LIZNACH = Trim(Lizenznachname.Text)
            Startbild.Label1.Text = VERSION + vbCrLf + "Lizenz:" + vbCrLf + LIZVOR + " " + LIZNACH
            DEMO = 0

            ' Runs only after all licence globals are set, so aktspeichern(2) sees the accepted
            ' values.
            aktspeichern(2)
        ElseIf (Not Y = x) Then
            ACTCODE = 0
            Hinweise.Text = "Aktivierungscode oder Vereinsname wurde nicht richtig eingegeben."
            ' A wrong code also removes any existing save.twa in PFAD1.
            If My.Computer.FileSystem.FileExists(PFAD1 + "\save.twa") = True Then Kill(PFAD1 + "\save.twa")
        End If
        Exit Sub
' Reached on any runtime error above; clears the four code blocks and puts focus back on the first
' one.
fehlermeldung:
        Hinweise.Text = "Aktivierungscode oder Vereinsname wurde nicht richtig eingegeben."
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox1.Focus()
    End Sub

    Private Sub Zurück_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zurück.Click
        Me.Close()
    End Sub

    Private Sub Inhabertext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lizenzvorname.Click

    End Sub

    Private Sub TextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.Click

    End Sub

    Private Sub TextBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.Click

    End Sub

    Private Sub TextBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.Click

    End Sub

    Private Sub TextBox4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.Click

    End Sub
End Class
