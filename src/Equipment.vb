''' <summary>
''' A form where the user picks name, body weight, suit, cylinder, dive area, lead and lamp, sees
''' the resulting net buoyancy, and then starts twani.exe with those choices. On load it resets the
''' shared buoyancy globals, scales and translates the controls, fills the lists and restores the
''' last selections from the first line of hdini.csv. Setting each SelectedIndex fires the matching
''' handler, so the globals are rebuilt exactly as if the user had chosen by hand. Every weight,
''' suit, cylinder or lead change stores its value in a global and calls STARTAUFTRIEB, which
''' recomputes lead plus cylinder weight minus suit lift and records the start values. The dive
''' button checks that all fields are filled, writes hdini.csv for the next load and checklevel.csv
''' from the globals, then launches twani.exe.
''' </summary>
Public Class Equipment
    
    ''' <summary>
    ''' Closing this form, by Beenden or by the window, also closes INFOFORM; hiding it through
    ''' Logbuch does not raise this event, so INFOFORM stays open then.
    ''' </summary>
    Private Sub Equipment_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        INFOFORM.Close()

    End Sub

    Private Sub Equipment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any runtime error jumps to FEHLER and ends loading silently: a missing hdini.csv, a line
        ' with too few fields or an index outside a list. Controls set before the error keep their
        ' values.
        On Error GoTo FEHLER

        ' These shared values are reset before the lists are filled, so the SelectedIndexChanged
        ' handlers fired below start from zero; while KORPER is 0, STARTAUFTRIEB computes no suit
        ' lift.
        AMV2 = 0

        STARTNEO = 0
        STARTKORPER = 0
        STARTBLEI = 0
        STARTABTRIEBFLASCHE = 0
        STARTAUFNEO = 0

        NEOANZUG = 0
        FLASCHECOUNT = 0
        KORPER = 0
        BLEI = 0
        ' formanpassen ends with translate, which sets the anzug and dive strings; laden copies
        ' those strings into Combo2 and Combo4, so this order must stay.
        formanpassen()

        laden()
        Dim VVV As Integer = FreeFile()
        ' Only the first line is read; Abtauchen_Click writes it as the name followed by list
        ' indices, TONAN and SPR.
        FileOpen(VVV, PFAD1 & "/hdini.csv", OpenMode.Input)

        Dim Zeile As String
        Zeile = LineInput(VVV)

        Dim MyArray() As String
        MyArray = Split(Zeile, ",", , CompareMethod.Binary)

        Dim I As Integer
        ' Fields 0 to 7 are applied by position; Val ignores the leading space that Str puts in
        ' front of each stored number.
        For I = 0 To 9
            Select Case I
                Case 0
                    Text1.Text = MyArray(I)

                Case 1

                    ' Assigning SelectedIndex raises Combo1_SelectedIndexChanged, which sets
                    ' KORPER and reruns STARTAUFTRIEB; Combo2, Combo3 and Combo5 behave the same
                    ' way, so the buoyancy shown after load comes from the stored choices.
                    ' Example: a stored " 9" selects "75  kg", giving KORPER 75.
                    Combo1.SelectedIndex = Val(MyArray(I))

                Case 2

                    Combo2.SelectedIndex = Val(MyArray(I))

                Case 3
                    Combo3.SelectedIndex = Val(MyArray(I))

                Case 4
                    ' Through its handler, area index n becomes WOTAUCHENCOUNT n + 7, except index
                    ' 5, which becomes 6.
                    Combo4.SelectedIndex = Val(MyArray(I))
                    INFOEWO = Val(MyArray(I))

                Case 5
                    Combo5.SelectedIndex = Val(MyArray(I))

                Case 6
                    Combo6.SelectedIndex = Val(MyArray(I))

                Case 7
                    TONAN = Val(MyArray(I))
                    ' Any other value switches sound off, including a non-numeric field that Val
                    ' turns into 0.
                    If TONAN = 1 Then
                        RadioButton1.Checked = True
                    Else
                        TONAN = 0
                        RadioButton2.Checked = True
                    End If

                Case 8
                    Exit For

            End Select

        Next

        FileClose(VVV)

        Exit Sub

FEHLER:

        FileClose(VVV)
    End Sub

    ''' <summary>
    ''' Maps DEZFORM to a font size and normalizes it: 0 and 1 both become 1 with font 11, and 5
    ''' gives font 14. A value outside 0 to 5 matches no case, so FORMSIZE, FONTSIZE and DEZFORM
    ''' keep their current values. FORMSIZE is not read in this form.
    ''' </summary>
    Private Sub formanpassen()


        Select Case DEZFORM

            Case 0, 1
                FORMSIZE = 1
                FONTSIZE = 11
                DEZFORM = 1
                GRÖSSEANZEIGE = 1

            Case 2
                FORMSIZE = 1.2
                FONTSIZE = 11
                DEZFORM = 2
                GRÖSSEANZEIGE = 1
            Case 3
                FORMSIZE = 1.28
                FONTSIZE = 12
                DEZFORM = 3
                GRÖSSEANZEIGE = 1

            Case 4
                FORMSIZE = 1.5
                FONTSIZE = 13
                DEZFORM = 4
                GRÖSSEANZEIGE = 1

            Case 5
                FORMSIZE = 1.8
                FONTSIZE = 14
                DEZFORM = 5
                GRÖSSEANZEIGE = 1
        End Select

        ' Client size and position come from the globals WIDTHVER, HEIGHTVER, LOCLEFT and LOCTOP,
        ' not from DEZFORM.
        Me.SetClientSizeCore(WIDTHVER, HEIGHTVER)
        Me.Location = New Point(LOCLEFT, LOCTOP)

        STRUKTURANPASSEN()
        translate(SPR)
    End Sub

    Private Sub STRUKTURANPASSEN()

        ' A new Font is built from the old name, style and unit, with only the size taken from
        ' FONTSIZE, because a .NET Font cannot be changed in place.
        headline.Font = New Font(headline.Font.Name, FONTSIZE, headline.Font.Style, headline.Font.Unit)
        Headicon.Font = New Font(Headicon.Font.Name, FONTSIZE, Headicon.Font.Style, Headicon.Font.Unit)
        Info.Font = New Font(Info.Font.Name, FONTSIZE, Info.Font.Style, Info.Font.Unit)
        Logbuch.Font = New Font(Logbuch.Font.Name, FONTSIZE, Logbuch.Font.Style, Logbuch.Font.Unit)
        Ausbildungsstand.Font = New Font(Ausbildungsstand.Font.Name, FONTSIZE, Ausbildungsstand.Font.Style, Ausbildungsstand.Font.Unit)
        Hilfe.Font = New Font(Hilfe.Font.Name, FONTSIZE, Hilfe.Font.Style, Hilfe.Font.Unit)
        Beenden.Font = New Font(Beenden.Font.Name, FONTSIZE, Beenden.Font.Style, Beenden.Font.Unit)

        ' Labels, radio buttons, text boxes, lists, the dive button and the picture box go to the
        ' structur helper that matches their control type.
        structurlabel(Label1)
        structurlabel(Label2)
        structurlabel(Label3)
        structurlabel(Label4)
        structurlabel(Label5)
        structurlabel(Label6)
        structurlabel(Label7)
        structurlabel(Label8)
        structurlabel(Label9)
        structurlabel(Label10)
        structurlabel(Label11)
        structurlabel(Label27)
        structurlabel(Label12)
        structurlabel(Label17)
        structurlabel(Label14)
        structurlabel(Label16)

        structurradio(RadioButton1)
        structurradio(RadioButton2)

        structurtextbox(Text1)
        structurtextbox(TextBox2)

        structurcombobox(Combo1)
        structurcombobox(Combo2)
        structurcombobox(Combo3)
        structurcombobox(Combo4)
        structurcombobox(Combo5)
        structurcombobox(Combo6)

        structurbutton(Abtauchen)

        structurPicturebox(PictureBox1)
        structurlabel(WoInfo)

    End Sub

    ''' <summary>
    ''' SPR selects the language: 0 German, 1 English, 2 French, 3 Spanish; any other value leaves
    ''' every text as it is. Besides captions it fills globals: STARTAUFTRIEB reads KGAB and KGAUF
    ''' for Label14, and laden reads the anzug and dive strings. A call after laden relabels
    ''' captions but not the items already in Combo2 and Combo4.
    ''' </summary>
    Public Sub translate(ByVal SPR As Object)

        Select Case SPR

            Case 0

                Logbuch.Text = "Dein LOGBUCH"
                Ausbildungsstand.Text = "Qualifikation"
                Beenden.Text = "Beenden"
                Hilfe.Text = "Hilfe"

                Label1.Text = "Deine Tauchausrüstung"
                Label2.Text = "Dein Name"
                Label3.Text = "Dein Gewicht (kg)"
                Label4.Text = "Tauchanzug / Kälteschutz"
                Label5.Text = "Druckluftflasche (200 bar Druck)"
                Label6.Text = "Level"
                Label7.Text = "Blei (kg)"
                Label8.Text = "Unterwasserlampe"
                Label9.Text = "Deine Gold-Dublonen"
                Label10.Text = "Deine Qualifikation"
                Label11.Text = "Luftverbauch AMV"

                Label14.Text = "Ab/Auftrieb kg"
                Abtauchen.Text = "Abtauchen ..."

                KGAB = "Abtrieb / kg"
                KGAUF = "Auftrieb / kg"

                ' QUALIn0 names a qualification and QUALIn1 its air use; for QUALIFIKATION 0 to 3,
                ' STARTAUFTRIEB sets AMV to one tenth of these litre figures: 4, 3, 2.5 and 1.8.
                QUALI10 = "Anfänger"
                QUALI11 = "40 Liter / min"

                QUALI20 = "Bronze"
                QUALI21 = "30 Liter / min"

                QUALI30 = "Silber"
                QUALI31 = "25 Liter / min"

                QUALI40 = "Gold"
                QUALI41 = "18 Liter / min"

                ' The order matters: anzug1 to anzug7 become list indices 0 to 6, which
                ' STARTAUFTRIEB turns into 2 to 8 mm, while anzug8 and anzug9 fall into its Case
                ' Else.
                anzug1 = "Tropentauchanzug 2 mm"
                anzug2 = "Tropentauchanzug 3 mm"
                anzug3 = "Nasstauchanzug   4 mm"
                anzug4 = "Nasstauchanzug   5 mm"
                anzug5 = "Nasstauchanzug   6 mm"
                anzug6 = "Nasstauchanzug   7 mm"
                anzug7 = "Nasstauchanzug   8 mm"
                anzug8 = "Halbtrockentauchanzug"
                anzug9 = "Trockentauchanzug"

                ' dive1 to dive6 become Combo4 indices 0 to 5; the Combo4 handler turns these into
                ' codes 7 to 11, and 6 for the last one.
                dive1 = "Karibik Level 1 "
                dive2 = "Karibik Level 2 "
                dive3 = "Karibik Level 3"
                dive4 = "Tieftauchgang"
                dive5 = "Höhlentauchen"
                dive6 = "Ocean trash"


            Case 1
                Logbuch.Text = "Your logbook"
                Ausbildungsstand.Text = "Qualification"
                Beenden.Text = "Exit"
                Hilfe.Text = "Help"

                Label1.Text = "Your diving equipment ...."
                Label2.Text = "Your name"
                Label3.Text = "Your weight (kg)"
                Label4.Text = "Cold protection" & vbNewLine & "/ diving suit"
                Label5.Text = "Compressed air cylinder" & vbNewLine & "(200 bar pressure)"
                Label6.Text = "where are we diving?"
                Label7.Text = "How much lead do you need (kg)"
                Label8.Text = "Underwater lamp"
                Label9.Text = "Your gold doubloons"
                Label10.Text = "Your qualification"
                Label11.Text = "Air consumption AMV"

                Label14.Text = "Down/Up kg"
                Abtauchen.Text = "Dive"
                KGAB = "down / kg"
                KGAUF = "up / kg"

                QUALI10 = "Beginner"
                QUALI11 = "40 liters / min"

                QUALI20 = "Bronze"
                QUALI21 = "30 liters / min"

                QUALI30 = "Silver"
                QUALI31 = "25 liters / min"

                QUALI40 = "Gold"
                QUALI41 = "18 liters / min"

                anzug1 = "Tropical diving suit 2 mm"
                anzug2 = "Tropical wetsuit 3 mm"

                anzug3 = "wetsuit 4 mm"
                anzug4 = "wetsuit 5 mm"
                anzug5 = "wetsuit 6 mm"
                anzug6 = "wetsuit 7 mm"
                anzug7 = "wet suit 8 mm"

                anzug8 = "semi-dry suit"
                anzug9 = "dry suit"

                dive1 = "Caribbean Level 1 "
                dive2 = "Caribbean Level 2 "
                dive3 = "Caribbean Level 3"
                dive4 = "Deep dive"
                dive5 = "Cave Diving"
                dive6 = "Ocean trash"


            Case 2
                Logbuch.Text = "Votre journal de bord"
                Ausbildungsstand.Text = "Qualification"
                Beenden.Text = "Quitter"
                Hilfe.Text = "Aide"

                Label1.Text = "Votre équipement de plongée ...."
                Label2.Text = "Votre nom"
                Label3.Text = "Votre poids (kg)"
                Label4.Text = "Protection contre le froid" & vbNewLine & " / Combinaison de plongée"
                Label5.Text = "Bouteille d'air comprimé" & vbNewLine & " (200 bar de pression)"
                Label6.Text = "où allons-nous plonger ?"
                Label7.Text = "Combien de plomb tu as besoin (kg)"
                Label8.Text = "Lampe sous-marine"
                Label9.Text = "Tes doublons en or"
                Label10.Text = "Ta qualification"
                Label11.Text = "Consommation d'air AMV"

                Label14.Text = "Descente/Poussée kg"
                Abtauchen.Text = "Plongée"
                KGAB = "Descente / kg"
                KGAUF = "poussée / kg"
                QUALI10 = "Débutant"
                QUALI11 = "40 litres / min"

                QUALI20 = "bronze"
                QUALI21 = "30 litres / min"

                QUALI30 = "argent"
                QUALI31 = "25 litres / min"

                QUALI40 = "Or"
                QUALI41 = "18 litres / min"

                anzug1 = "combinaison tropicale 2 mm"
                anzug2 = "combinaison tropicale 3 mm"

                anzug3 = "combinaison humide 4 mm"
                anzug4 = "combinaison humide 5 mm"
                anzug5 = "combinaison humide 6 mm"
                anzug6 = "combinaison humide 7 mm"
                anzug7 = "combinaison humide 8 mm"

                anzug8 = "combinaison semi-étanche"
                anzug9 = "combinaison étanche"

                dive1 = "Caraïbes Niveau 1 "
                dive2 = "Caraïbes Niveau 2 "
                dive3 = "Caraïbes niveau 3"
                dive4 = " Plongée profonde "
                dive5 = " plongée en grotte "
                dive6 = "Ocean trash"


            Case 3
                Logbuch.Text = "Tu bitácora"
                Ausbildungsstand.Text = "Cualificación"
                Beenden.Text = "Salir"
                Hilfe.Text = "Ayuda"

                Label1.Text = "Tu equipo de buceo ...."
                Label2.Text = "Tu nombre"
                Label3.Text = "Tu peso (kg)"
                Label4.Text = "Protección contra el frío" & vbNewLine & " / traje de buceo"
                Label5.Text = "Cilindro de aire comprimido" & vbNewLine & " (200 bar de presión)"
                Label6.Text = "¿Dónde estamos buceando?"
                Label7.Text = "¿Cuánto plomo necesitas (kg)?"
                Label8.Text = "Lámpara subacuática"
                Label9.Text = "Tus doblones de oro"
                Label10.Text = "Tu titulación"
                Label11.Text = "Consumo de aire AMV"

                Label14.Text = "Abajo/Arriba kg"
                Abtauchen.Text = "Inmersión"
                KGAB = "Fuerza descendente / kg"
                KGAUF = "Elevación / kg"

                QUALI10 = "Principiante"
                QUALI11 = "40 litros / min"

                QUALI20 = "Bronce"
                QUALI21 = "30 litros / min"

                QUALI30 = "Plata"
                QUALI31 = "25 litros / min"

                QUALI40 = "Oro"
                QUALI41 = "18 litros / min"

                anzug1 = "Traje de buceo tropical 2 mm"
                anzug2 = "Traje de buceo tropical 3 mm"

                anzug3 = "Traje de buceo 4 mm"
                anzug4 = "Traje de buceo 5 mm"
                anzug5 = "Traje de buceo 6 mm"
                anzug6 = "Traje 7 mm"
                anzug7 = "Traje 8 mm"

                anzug8 = "Traje semiseco"
                anzug9 = "Traje seco"

                dive1 = "Caribe Nivel 1 "
                dive2 = "Caribe Nivel 2"
                dive3 = "Caribe Nivel 3"
                dive4 = "Inmersión profunda"
                dive5 = "Buceo en cuevas"
                dive6 = "Ocean trash"

        End Select

    End Sub


    ''' <summary>
    ''' Closes the qualification form and this form, whose FormClosed handler closes INFOFORM, then
    ''' shows the start form.
    ''' </summary>
    Private Sub Beenden_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Beenden.Click

        Ausbildung.Close()

        Me.Close()
        Startbild.Show()

    End Sub

    ''' <summary>
    ''' Appends items without clearing, so it must run only once per form instance, as
    ''' Equipment_Load does. hdini.csv stores indices, not texts, so reordering or inserting items
    ''' changes what a stored file means.
    ''' </summary>
    Public Sub laden()

        ' The kg figure fills the first three characters, padded with spaces, because the Combo1
        ' handler reads Mid(text, 1, 3). Index n is 30 + 5n kg; for example, index 9 is 75 kg.
        Combo1.Items.Add("30  kg")
        Combo1.Items.Add("35  kg")
        Combo1.Items.Add("40  kg")
        Combo1.Items.Add("45  kg")
        Combo1.Items.Add("50  kg")
        Combo1.Items.Add("55  kg")
        Combo1.Items.Add("60  kg")
        Combo1.Items.Add("65  kg")
        Combo1.Items.Add("70  kg")
        Combo1.Items.Add("75  kg")
        Combo1.Items.Add("80  kg")
        Combo1.Items.Add("85  kg")
        Combo1.Items.Add("90  kg")
        Combo1.Items.Add("95  kg")
        Combo1.Items.Add("100 kg")
        Combo1.Items.Add("105 kg")


        Combo2.Items.Add(anzug1)
        Combo2.Items.Add(anzug2)
        Combo2.Items.Add(anzug3)
        Combo2.Items.Add(anzug4)
        Combo2.Items.Add(anzug5)
        Combo2.Items.Add(anzug6)
        Combo2.Items.Add(anzug7)
        Combo2.Items.Add(anzug8)
        Combo2.Items.Add(anzug9)

        ' Six cylinders with their air at 200 bar, e.g. 10 l × 200 = 2000 litres. The index
        ' becomes FLASCHECOUNT, so this list can only reach cases 0 to 5 of STARTAUFTRIEB.
        Combo3.Items.Add("5  l  = 1000 ltr. ")
        Combo3.Items.Add("7  l  = 1400 ltr. ")
        Combo3.Items.Add("8  l  = 1600 ltr. ")
        Combo3.Items.Add("10 l = 2000 ltr. ")
        Combo3.Items.Add("12 l = 2400 ltr. ")
        Combo3.Items.Add("15 l = 3000 ltr.")


        ' The index equals the kg value, 0 to 20; the handler reads the number from the first
        ' three characters, so "10 kg" gives 10.
        Combo5.Items.Add("0  kg")
        Combo5.Items.Add("1  kg")
        Combo5.Items.Add("2  kg")
        Combo5.Items.Add("3  kg")
        Combo5.Items.Add("4  kg")
        Combo5.Items.Add("5  kg")
        Combo5.Items.Add("6  kg")
        Combo5.Items.Add("7  kg")
        Combo5.Items.Add("8  kg")
        Combo5.Items.Add("9  kg")
        Combo5.Items.Add("10 kg")
        Combo5.Items.Add("11 kg")
        Combo5.Items.Add("12 kg")
        Combo5.Items.Add("13 kg")
        Combo5.Items.Add("14 kg")
        Combo5.Items.Add("15 kg")
        Combo5.Items.Add("16 kg")
        Combo5.Items.Add("17 kg")
        Combo5.Items.Add("18 kg")
        Combo5.Items.Add("19 kg")
        Combo5.Items.Add("20 kg")

        Combo4.Items.Add(dive1)
        Combo4.Items.Add(dive2)
        Combo4.Items.Add(dive3)
        Combo4.Items.Add(dive4)
        Combo4.Items.Add(dive5)
        Combo4.Items.Add(dive6)


        ' LAMPE is 1 only for the text "JA", so these literals must match the check in
        ' Combo6_SelectedIndexChanged.
        Combo6.Items.Add("JA")
        Combo6.Items.Add("NEIN")

    End Sub


    ''' <summary>
    ''' Computes the net weight in water, ABTRIEB = BLEI + ABTRIEBFLASCHE − AUFNEO, from the globals
    ''' NEOANZUG, KORPER, FLASCHECOUNT and BLEI. It shows the result in TextBox2, sets AMV from
    ''' QUALIFIKATION and copies the inputs to the START globals. Callers must set their global
    ''' before calling it.
    ''' </summary>
    Public Sub STARTAUFTRIEB()
        On Error GoTo FEHLER

        ' Suit indices 0 to 6 give the thickness in mm, 2 to 8, matching the list texts; indices 7
        ' and 8 (semi-dry and dry suit) and any other value give 13.
        Select Case NEOANZUG
            Case 0

                NEO = 2
            Case 1

                NEO = 3

            Case 2

                NEO = 4

            Case 3

                NEO = 5

            Case 4
                NEO = 6

            Case 5
                NEO = 7

            Case 6
                NEO = 8

            Case Else

                NEO = 13

        End Select

        ' Every case above sets NEO to at least 2, so this branch always runs.
        If NEO > 0 Then

            ' Suit lift grows with body weight. Under 30 kg there is none; 30 kg gives 0.3 per mm,
            ' the bands that follow end at 35, 40, 45, 50, 65, 70 and so on, up to 0.98 below 100,
            ' and from 100 the lift is the full NEO. Example: 75 kg in a 5 mm suit gives 5 × 0.78
            ' = 3.9 kg of lift.
            If KORPER < 30 Then
                AUFNEO = 0
            ElseIf KORPER = 30 Then
                AUFNEO = NEO * 0.3

            ElseIf KORPER < 36 Then

                AUFNEO = NEO * 0.35


            ElseIf KORPER < 41 Then

                AUFNEO = NEO * 0.4

            ElseIf KORPER < 46 Then

                AUFNEO = NEO * 0.5

            ElseIf KORPER < 51 Then

                AUFNEO = NEO * 0.6

            ElseIf KORPER < 66 Then


                AUFNEO = NEO * 0.7

            ElseIf KORPER < 71 Then


                AUFNEO = NEO * 0.74

            ElseIf KORPER < 76 Then


                AUFNEO = NEO * 0.78

            ElseIf KORPER < 81 Then

                AUFNEO = NEO * 0.82

            ElseIf KORPER < 86 Then

                AUFNEO = NEO * 0.86

            ElseIf KORPER < 91 Then

                AUFNEO = NEO * 0.9

            ElseIf KORPER < 96 Then

                AUFNEO = NEO * 0.94

            ElseIf KORPER < 100 Then

                AUFNEO = NEO * 0.98

            ElseIf KORPER > 99 Then

                AUFNEO = NEO * 1

            End If

        End If


        ' FLASCHE is the cylinder volume in litres and ABTRIEBFLASCHE its own weight in water in
        ' kg. Any index not listed uses the 10 l values.
        Select Case FLASCHECOUNT

            Case 0

                FLASCHE = 5
                ABTRIEBFLASCHE = 1
            Case 1

                FLASCHE = 7
                ABTRIEBFLASCHE = 1

            Case 2

                FLASCHE = 8
                ABTRIEBFLASCHE = 1.2

            Case 3

                FLASCHE = 10
                ABTRIEBFLASCHE = 1.5
            Case 4

                FLASCHE = 12
                ABTRIEBFLASCHE = 2.8

            Case 5

                FLASCHE = 15
                ABTRIEBFLASCHE = 3.4

            Case 6

                FLASCHE = 20
                ABTRIEBFLASCHE = 3.4

            Case 7
                FLASCHE = 14
                ABTRIEBFLASCHE = 2.1


            Case 8
                FLASCHE = 20
                ABTRIEBFLASCHE = 3.6

            Case 9

                FLASCHE = 24
                ABTRIEBFLASCHE = 4.8

            Case 10

                FLASCHE = 30
                ABTRIEBFLASCHE = 7.2

            Case Else

                FLASCHE = 10
                ABTRIEBFLASCHE = 1.5

        End Select

        ' When there is no suit lift, which happens for KORPER below 30 (for example right after
        ' the reset in Equipment_Load), the cylinder is left out too, so ABTRIEB is just the lead.
        If AUFNEO = 0 Then
            ABTRIEBFLASCHE = (0)
        End If

        ' Example: 4 kg lead + 1.5 for a 10 l cylinder − 3.9 lift = 1.6, shown as "1.60" in red
        ' under the KGAB caption.
        ABTRIEB = BLEI + ABTRIEBFLASCHE - AUFNEO

        ' A positive value means the diver sinks and is shown in red. Zero or less is shown as a
        ' positive lift in green under KGAUF; for example, −0.4 becomes "0.40".
        If ABTRIEB > 0 Then

            Label14.Text = KGAB
            TextBox2.Text = Format(ABTRIEB, "###0.00")
            TextBox2.ForeColor = Color.Red
        ElseIf ABTRIEB <= 0 Then
            Dim AUFTRIEB As Decimal
            AUFTRIEB = ABTRIEB * (-1)
            Label14.Text = KGAUF
            TextBox2.Text = Format(AUFTRIEB, "###0.00")
            TextBox2.ForeColor = Color.Green

        End If

        ' A QUALIFIKATION outside 0 to 3 matches no case, so AMV keeps its previous value.
        Select Case QUALIFIKATION

            Case 0

                AMV = 4
            Case 1
                AMV = 3

            Case 2

                AMV = 2.5


            Case 3

                AMV = 1.8

        End Select

        AMV2 = AMV

        ' These record the starting configuration; in this form they are reset to 0 in
        ' Equipment_Load and written only here.
        STARTNEO = NEO
        STARTKORPER = KORPER
        STARTBLEI = BLEI
        STARTABTRIEBFLASCHE = ABTRIEBFLASCHE
        STARTAUFNEO = AUFNEO

        logbuchdatei(3)
        Exit Sub
        
FEHLER:
        ' Any runtime error in the calculation ends here with a message box, and the START values
        ' are not updated.
        MsgBox("Ein interner Fehler ist aufgetreten. - Starten Sie happy diving II neu.", , "FEHLERMELDUNG")
    End Sub

    ''' <summary>
    ''' Setting Handled discards typed keys, so the text changes only by choosing an item and the
    ''' number parsing in the handlers always sees list text; the other lists do the same.
    ''' </summary>
    Private Sub Combo1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo1.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo1.SelectedIndexChanged
        ' Mid takes three characters: "75  kg" gives "75 " and Val gives 75, while "100 kg" gives
        ' 100.
        KORPER = Val(Mid(Combo1.Text, 1, 3))
        STARTAUFTRIEB()

    End Sub

    Private Sub Combo2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo2.SelectedIndexChanged
        ' The list index itself is stored; STARTAUFTRIEB maps it to a thickness.
        NEOANZUG = Combo2.SelectedIndex
        STARTAUFTRIEB()

    End Sub

    Private Sub Combo2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo2.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo3.SelectedIndexChanged
        FLASCHECOUNT = Combo3.SelectedIndex
        STARTAUFTRIEB()

    End Sub

    Private Sub Combo3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo3.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo5.SelectedIndexChanged
        BLEI = Val(Mid(Combo5.Text, 1, 3))
        STARTAUFTRIEB()
    End Sub

    Private Sub Combo5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo5.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo4.SelectedIndexChanged
        ' Trim removes the trailing spaces that some dive strings carry. The area does not affect
        ' buoyancy, so STARTAUFTRIEB is not called here.
        WOTAUCHEN = Trim(Combo4.Text)
        ' Indices 0 to 4 give 7 to 11; index 5 would give 12 and is mapped to 6 instead.
        WOTAUCHENCOUNT = Combo4.SelectedIndex + 7
        If WOTAUCHENCOUNT = 12 Then WOTAUCHENCOUNT = 6
        INFOEWO = Combo4.SelectedIndex

    End Sub

    Private Sub Combo4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo4.KeyPress
        e.Handled = True
    End Sub

    Private Sub Combo6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Combo6.SelectedIndexChanged

        If Trim(Combo6.Text) = "JA" Then
            LAMPE = 1
        Else
            LAMPE = 0
        End If
    End Sub

    Private Sub Combo6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Combo6.KeyPress
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Validates the inputs, writes hdini.csv, checkinilevel.csv and checklevel.csv, then starts
    ''' twani.exe; this form stays open.
    ''' </summary>
    Private Sub Abtauchen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Abtauchen.Click
        INFOFORM.Close()
        Ausbildung.Close()

        ' All colours are reset first, so only the field found empty in this click is marked.
        Text1.BackColor = Color.LightCyan

        Combo1.BackColor = Color.LightCyan
        Combo2.BackColor = Color.LightCyan
        Combo3.BackColor = Color.LightCyan
        Combo4.BackColor = Color.LightCyan
        Combo5.BackColor = Color.LightCyan
        Combo6.BackColor = Color.LightCyan


        ' Fields are checked in screen order, and only the first empty one gets focus and the
        ' coral colour; nothing is written until all seven are filled.
        If Trim(Text1.Text) = "" Then
            Text1.Focus()
            Text1.BackColor = Color.LightCoral
        ElseIf Trim(Combo1.Text) = "" Then
            Combo1.Focus()
            Combo1.BackColor = Color.LightCoral
        ElseIf Trim(Combo2.Text) = "" Then
            Combo2.Focus()
            Combo2.BackColor = Color.LightCoral
        ElseIf Trim(Combo3.Text) = "" Then
            Combo3.Focus()
            Combo3.BackColor = Color.LightCoral
        ElseIf Trim(Combo4.Text) = "" Then
            Combo4.Focus()
            Combo4.BackColor = Color.LightCoral
        ElseIf Trim(Combo5.Text) = "" Then
            Combo5.Focus()
            Combo5.BackColor = Color.LightCoral
        ElseIf Trim(Combo6.Text) = "" Then
            Combo6.Focus()
            Combo6.BackColor = Color.LightCoral
        Else

            If My.Computer.FileSystem.FileExists(PFAD1 & "\Hdini.csv") Then
                Kill((PFAD1 & "\Hdini.csv"))
            End If
            

            Dim VVV As Integer = FreeFile()
            FileOpen(VVV, PFAD1 & "/hdini.csv", OpenMode.Output)


            Dim DER_NAME As String
            Dim DAS_GEWICHT As String
            Dim DER_ANZUG As String
            Dim DIE_FLASCHE As String
            Dim DAS_GEBIET As String
            Dim DAS_BLEI As String
            Dim DIE_LAMPE As String
            Dim DER_TON As String
            Dim DIE_SPRACHE As String

            ' Commas are dropped from the name, since Equipment_Load and twani.exe split these lines
            ' on commas and every later field would shift.
            DER_NAME = Replace(Trim(UCase(Text1.Text)), ",", "")
            ' Str puts a leading space before non-negative numbers, so index 3 is written as " 3".
            DAS_GEWICHT = Str(Combo1.SelectedIndex)
            DER_ANZUG = Str(Combo2.SelectedIndex)
            DIE_FLASCHE = Str(Combo3.SelectedIndex)

            DAS_GEBIET = Str(Combo4.SelectedIndex)
            DAS_BLEI = Str(Combo5.SelectedIndex)
            DIE_LAMPE = Str(Combo6.SelectedIndex)
            DER_TON = Str(TONAN)
            DIE_SPRACHE = Str(SPR)
            ' In demo mode the first area, index 0, is stored, which matches the code "7" written
            ' to checklevel.csv below.
            If DEMO = 1 Then DAS_GEBIET = "0"

            ' The field order must match the Select Case in Equipment_Load: name 0, weight 1, suit
            ' 2, cylinder 3, area 4, lead 5, lamp 6, sound 7, language 8.
            Print(VVV, DER_NAME & "," & DAS_GEWICHT & "," & DER_ANZUG & "," & DIE_FLASCHE & "," & DAS_GEBIET & "," & DAS_BLEI & "," & DIE_LAMPE & "," & DER_TON & "," & DIE_SPRACHE)
            FileClose(VVV)

            Dim VVV3 As Integer = FreeFile()
            ' A fixed literal becomes the whole content of checkinilevel.csv; OpenMode.Output
            ' replaces any earlier content.
            FileOpen(VVV3, PFAD1 & "/checkinilevel.csv", OpenMode.Output)
            Print(VVV3, "F24XmmK%nml")
            FileClose(VVV3)

            If My.Computer.FileSystem.FileExists(PFAD1 & "\checklevel.csv") Then
                Kill((PFAD1 & "\checklevel.csv"))
            End If
            ' The file number is kept in the shared Module1.VVV rather than in a local.
            Module1.VVV = FreeFile()
            FileOpen(Module1.VVV, PFAD1 & "/checklevel.csv", OpenMode.Output)


            Dim DIE_Form As String
            Dim DIE_TonAn As String
            Dim KOERPER As String
            ' These locals shadow the globals. NEO here holds the suit index from NEOANZUG, not
            ' the millimetre value that STARTAUFTRIEB keeps in the global NEO, and KOERPER holds
            ' kilograms, not an index.
            Dim NEO As String
            Dim FLASCH As String
            Dim DASWO As String
            Dim BLEI2 As String
            Dim LAMP As String

            DIE_Form = Str(DEZFORM)

            DIE_TonAn = Str(TONAN)
            Dim DASAMV As String
            KOERPER = Str(KORPER)
            NEO = Str(NEOANZUG)
            FLASCH = Str(FLASCHECOUNT)

            If DEMO = 1 Then
                DASWO = "7"
            Else
                DASWO = Str(WOTAUCHENCOUNT)
            End If

            BLEI2 = Str(BLEI)
            LAMP = Str(LAMPE)
            ' AMV is the value from the last STARTAUFTRIEB run, e.g. 4 for QUALIFIKATION 0.
            DASAMV = Str(AMV)
            ' These values are the globals as left by the last selection events, not re-read from
            ' the controls; only the name is taken from Text1 again, as DER_NAME. DASWO is a code
            ' from 6 to 11, not the list index.
            Print(Module1.VVV, DIE_Form & "," & DER_NAME & "," & DIE_TonAn & "," & KOERPER & "," & NEO & "," & FLASCH & "," & DASWO & "," & BLEI2 & "," & LAMP & "," & DASAMV & "," & DIE_SPRACHE)

            FileClose(Module1.VVV)
            ' Shell starts the program and returns at once without waiting for it.
            Shell(PFAD1 & "\twani.exe", AppWinStyle.NormalFocus)
            Exit Sub


        End If

    End Sub

    Private Sub Info_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Info.Click
        cydeviainfo.Show()
    End Sub

    Private Sub Logbuch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Logbuch.Click
        ' Hide keeps the form and its selections, and FormClosed does not run.
        Me.Hide()
        logbuchlisten.Show()
    End Sub

    Private Sub Ausbildungsstand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ausbildungsstand.Click
        Ausbildung.Show()
    End Sub

    Private Sub Text1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Text1.LostFocus

        ' The name is normalized as the user leaves the box; Abtauchen_Click repeats the trim and
        ' upper-casing and also drops commas.
        Text1.Text = Trim(UCase(Text1.Text))
        logbuchdatei(3)

    End Sub

    Private Sub WoInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WoInfo.Click
        INFOFORM.Show()
    End Sub

    Private Sub RadioButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.Click
        ' TONAN is written by Abtauchen_Click as the sound field of both hdini.csv and
        ' checklevel.csv.
        TONAN = 1
        Label16.Text = "Musik on"
    End Sub

    Private Sub RadioButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.Click
        TONAN = 0
        Label16.Text = "Musik off"
    End Sub

End Class
