''' <summary>
''' Shows a fixed qualification guide whose labels are filled in one of four languages when the form
''' loads. The load handler passes the shared language index from Module1 to translate. translate
''' then rewrites the heading, the four tier names, the four point-threshold texts and the logbook
''' note. The form keeps no state of its own: what it shows comes from the designer layout plus
''' whichever language branch runs. An index outside 0 to 3 matches no branch, so the labels keep
''' their designer text.
''' </summary>
Public Class Ausbildung

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs)

        ' Closes this guide form when its picture box is clicked.
        Me.Close()

    End Sub
    ''' <summary>
    ''' SPR is typed as Object, so the Select Case below compares it with the integer cases at run
    ''' time. The method can be called again to switch the language while the form is open.
    ''' </summary>
    Public Sub translate(ByVal SPR As Object)

        Select Case SPR
            ' German texts. Each tier line pairs a point limit with a breathing rate: under 300,
            ' under 800, under 1500 and over 1500 points go with 40, 30, 25 and 18 litres per
            ' minute. A log with 1000 points is past 800 but under 1500, so it matches the 25
            ' litres line.
            Case 0
                Label1.Text = "So erreichst Du folgende Qualifikationen:"
                Label2.Text = "ANFÄNGER"
                Label3.Text = "BRONZE"
                Label4.Text = "SILBER"
                Label5.Text = "GOLD"
                ' vbCrLf breaks the text into two lines. AutoSize lets the label grow
                ' to fit, so a longer translation can reach the label below.
                Label6.Text = "Golddublonen (Punkte)  Du hast weniger als 300 Punkte erreicht" & vbCrLf & "Dein Atemminutenvolumen beträgt 40 Liter / min."
                Label7.Text = "Golddublonen (Punkte)  Du hast weniger als 800 Punkte erreicht" & vbCrLf & "Dein Atemminutenvolumen beträgt 30 Liter / min."
                Label8.Text = "Golddublonen (Punkte)  Du hast weniger als 1500 Punkte erreicht" & vbCrLf & "Dein Atemminutenvolumen beträgt 25 Liter / min."
                Label9.Text = "Golddublonen (Punkte)  Du hast mehr als 1500 Punkte erreicht" & vbCrLf & "Dein Atemminutenvolumen beträgt 18 Liter / min."

                Label11.Text = "Hinweis: Lösche alle Tauchgänge im Logbuch mit 0 Punkten."

            ' English texts, with the same four thresholds and rates as the German branch and in
            ' the same label order.
            Case 1

                Label1.Text = "How to achieve the following qualifications:"
                Label2.Text = "BEGINNER"
                Label3.Text = "BRONZE"
                Label4.Text = "SILVER"
                Label5.Text = "GOLD"
                Label6.Text = "Gold doubloons (points) You have reached less than 300 points" & vbCrLf & "Your respiratory minute volume is 40 liters / min."
                Label7.Text = "Gold doubloons (points) You have reached less than 800 points" & vbCrLf & "Your respiratory minute volume is 30 liters / min."
                Label8.Text = "Gold doubloons (points) You have reached less than 1500 points" & vbCrLf & "Your respiratory minute volume is 25 liters / min."
                Label9.Text = "Gold doubloons (points) You have reached more than 1500 points" & vbCrLf & "Your respiratory minute volume is 18 liters / min."


                Label11.Text = "Note: Delete all dives in the logbook with 0 points."

            ' French texts. The numbers match the other branches, so a changed threshold must be
            ' edited in all four branches.
            Case 2

                Label1.Text = "Pour obtenir les qualifications suivantes :"
                Label2.Text = "DEBUTANT"
                Label3.Text = "BRONZE"
                Label4.Text = "ARGENT"
                Label5.Text = "OR"
                Label6.Text = "Dublons d'or (points) Vous avez obtenu moins de 300 points" & vbCrLf & "Votre volume respiratoire par minute est de 40 litres / min"
                Label7.Text = "Dublons d'or (points) Tu as obtenu moins de 800 points" & vbCrLf & "Ton volume respiratoire est de 30 litres / min"
                Label8.Text = "Dublons d'or (points) Tu as obtenu moins de 1500 points" & vbCrLf & "Ton volume respiratoire est de 25 litres / min"
                Label9.Text = "Dublons d'or (points) Tu as obtenu plus de 1500 points" & vbCrLf & "Ton volume respiratoire est de 18 litres / min"


                Label11.Text = "Note : Efface toutes les plongées du carnet de plongée avec 0 point"

            ' Spanish texts. No branch sets Label10, so it keeps its designer text in every
            ' language.
            Case 3
                Label1.Text = "Así se consiguen las siguientes calificaciones:"
                Label2.Text = "PRINCIPIANTE"
                Label3.Text = "BRONCE"
                Label4.Text = "PLATA"
                Label5.Text = "ORO"
                Label6.Text = "Doblones de oro (puntos) Has alcanzado menos de 300 puntos" & vbCrLf & "Tu volumen respiratorio minuto es de 40 litros / min."
                Label7.Text = "Doblones de oro (puntos) Has alcanzado menos de 800 puntos" & vbCrLf & "Tu volumen minuto respiratorio es de 30 litros / min."
                Label8.Text = "Doblones de oro (puntos) Has alcanzado menos de 1500 puntos" & vbCrLf & "Tu volumen minuto respiratorio es de 25 litros / min."
                Label9.Text = "Doblones de oro (puntos) Has alcanzado más de 1500 puntos" & vbCrLf & "Tu volumen minuto respiratorio es de 18 litros / min."
                Label11.Text = "Nota: Borrar todas las inmersiones en el diario con 0 puntos."


        End Select
    End Sub

    Private Sub Ausbildung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Runs at Load, after the designer has created the labels, so the translated texts are in
        ' place before the form is first shown.
        translate(Module1.SPR)
    End Sub
End Class
