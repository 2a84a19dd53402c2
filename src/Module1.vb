''' <summary>
''' Holds the program's shared state as public module fields and keeps two files of fixed-length
''' random-access records in the current directory: one 120-character record in save.twa for name,
''' code and qualification, and 250-character log records in twlog.twa. The log is loaded into the
''' MGLListe grid on the logbuchlisten form, with each row carrying its full record in Tag. That
''' grid is later written back by deleting the file and appending every row in grid order. For the
''' name typed on the Equipment form, the log's points are summed into a band that sets
''' QUALIFIKATION, AMV and two label texts. The structur helpers multiply a control's font, position
''' and size by FORMSIZE, so FORMSIZE must be set before any of them, or mgllistenbearbeiten, is
''' called.
''' </summary>
Module Module1
    Public LOCLEFT As String
    Public LEFTVER As String
    Public DATEIENPFAD As String
    Public TOPVER As String
    Public LOCTOP As String
    Public PFAD1 As String
    Public LWK As String
    Public WOTAUCHEN As String
    Public KGAB As String
    Public KGAUF As String

    'rechnen
    Public VERSION As String
    ''' <summary>
    ''' Scale factor for every layout helper below and for the grid column widths; 1 leaves controls
    ''' unchanged.
    ''' </summary>
    Public FORMSIZE As Decimal
    Public FONTSIZE As Decimal

    Public AUFNEO As Decimal
    Public ABTRIEBFLASCHE As Decimal
    Public ABTRIEB As Decimal
    ''' <summary>
    ''' Set by the points band in logbuchdatei(3): 40, 30, 25 or 18.
    ''' </summary>
    Public AMV As Decimal
    Public AMV2 As Decimal

    Public STARTABTRIEBFLASCHE As Decimal
    Public STARTAUFNEO As Decimal

    'types
    Structure AKTIVX
        ''' <summary>
        ''' The five fixed widths add up to 120 characters, which is the record length used to open
        ''' save.twa; longer text is cut off when the record is written.
        ''' </summary>
        <VBFixedString(20)> Public aktvorname As String
        <VBFixedString(20)> Public aktnachname As String
        <VBFixedString(20)> Public Codierung As String
        <VBFixedString(10)> Public Quali As String
        <VBFixedString(50)> Public Leerzeile As String
    End Structure

    ''' <summary>
    ''' The thirteen fixed widths add up to 250 characters, the record length of twlog.twa, so the
    ''' record count is the file length divided by this size.
    ''' </summary>
    Structure logsatzx
        <VBFixedString(20)> Public logname As String
        <VBFixedString(20)> Public logwo As String
        <VBFixedString(10)> Public logfinimeter As String
        <VBFixedString(10)> Public logflasche As String
        <VBFixedString(30)> Public loganzug As String
        <VBFixedString(30)> Public logdeco As String
        <VBFixedString(10)> Public logblei As String
        <VBFixedString(40)> Public loggefahr1 As String
        <VBFixedString(40)> Public loggefahr2 As String
        <VBFixedString(10)> Public logtiefe As String
        <VBFixedString(10)> Public logminuten As String
        <VBFixedString(10)> Public logdatum As String
        <VBFixedString(10)> Public logpunkte As String
    End Structure

    'Variable
    Public WIDTHVER As Int32
    Public GRÖSSEANZEIGE As Int32
    Public DEZFORM As Int32
    Public HEIGHTVER As Int32
    ''' <summary>
    ''' File number for save.twa, taken from FreeFile each time the file is opened.
    ''' </summary>
    Public VVV As Int32
    Public TONAN As Int32
    Public LAMPE As Int32
    Public KORPER As Int32
    Public NEOANZUG As Int32
    Public NEO As Int32
    Public STARTKORPER As Int32
    Public STARTBLEI As Int32
    Public SPR As Int32
    Public ACTCODE As Int32
    Public INFOEWO As Int32

    Public FLASCHECOUNT As Int32
    Public FLASCHE As Int32
    Public BLEI As Int32

    ''' <summary>
    ''' Band 0 to 3, read from save.twa by aktspeichern(1) and recomputed from logged points by
    ''' logbuchdatei(3).
    ''' </summary>
    Public QUALIFIKATION As Int32
    ''' <summary>
    ''' Text pairs for the Equipment labels, one pair per points band, from QUALI10/11 for the
    ''' lowest band to QUALI40/41 for the highest.
    ''' </summary>
    Public QUALI10 As String
    Public QUALI11 As String
    Public QUALI20 As String
    Public QUALI21 As String
    Public QUALI30 As String
    Public QUALI31 As String
    Public QUALI40 As String
    Public QUALI41 As String

    Public STARTNEO As Int32

    Public WOTAUCHENCOUNT As Int32

    Public SORTIERRICHTUNG As Int32
    Public DEMO As Int32


    Public LOGRESTLUFT As String
    Public LOGDECO As String
    Public LOGGEFAHR1 As String
    Public LOGGEFAHR3 As String
    Public LOGMINUTEN As String
    Public LOGDUBLONEN As String

    Public LOGNAME As String
    Public LOGWOTAUCHEN As String
    Public LOGFLASCHE As String
    Public LOGNEO As String
    Public LOGBLEI As String
    Public LOGTIEFE As String
    Public LOGDATUM As String

    'LOSE ANZÜGE

    Public anzug1 As String
    Public anzug2 As String
    Public anzug3 As String
    Public anzug4 As String
    Public anzug5 As String
    Public anzug6 As String
    Public anzug7 As String
    Public anzug8 As String
    Public anzug9 As String

    'LOSE TAUCHFLASCHEN
    Public dive1 As String
    Public dive2 As String
    Public dive3 As String
    Public dive4 As String
    Public dive5 As String
    Public dive6 As String


    ''' <summary>
    ''' Buffer that aktspeichern reads into and writes from, so its fields are changed in place.
    ''' </summary>
    Public AKTIVSATZ As AKTIVX
    ''' <summary>
    ''' Shared buffer for each log record that logbuchdatei reads or writes; after a read it holds
    ''' the last record in the file.
    ''' </summary>
    Public logsatz As logsatzx

    Public LIZVOR As String
    Public LIZNACH As String
    Public AKTIVIERUNGSCODE As String

    ''' <summary>
    ''' Only art 1 sets up the eleven columns, but every call then loads the log into the grid. With
    ''' FORMSIZE 1.25, column 0 gets Int(162.5) = 162 pixels. Column 10 holds the date re-sorted as
    ''' yyyymmdd.
    ''' </summary>
    Public Sub mgllistenbearbeiten(ByVal art As Object)
        Select Case art
            Case 1
                With logbuchlisten.MGLListe
                    .ColumnCount = 11
                    .Columns(0).Width = Int(130 * FORMSIZE)
                    .Columns(1).Width = Int(85 * FORMSIZE)
                    .Columns(2).Width = Int(100 * FORMSIZE)
                    .Columns(3).Width = Int(150 * FORMSIZE)
                    .Columns(4).Width = Int(60 * FORMSIZE)
                    .Columns(5).Width = Int(60 * FORMSIZE)
                    .Columns(6).Width = Int(60 * FORMSIZE)
                    .Columns(7).Width = Int(62 * FORMSIZE)
                    .Columns(8).Width = Int(60 * FORMSIZE)
                    .Columns(9).Width = Int(350 * FORMSIZE)
                    .Columns(10).Width = Int(80 * FORMSIZE)
                End With
        End Select
        logbuchdatei(1)
    End Sub
    ''' <summary>
    ''' Case 1 loads the single record of save.twa into LIZVOR, LIZNACH, AKTIVIERUNGSCODE and
    ''' QUALIFIKATION. Case 2 writes them back as record 1, overwriting the previous content. Any
    ''' other value does nothing.
    ''' </summary>
    Public Sub aktspeichern(ByVal aktcheck As Int32)
        Select Case aktcheck
            Case 1
                ' Closes the number in case it is still open from an earlier call, before a new
                ' free number is taken.
                FileClose(VVV)
                VVV = FreeFile()
                FileOpen(VVV, "save.twa", OpenMode.Random, , , Len(AKTIVSATZ))
                FileGet(VVV, AKTIVSATZ, 1)
                LIZVOR = Trim(AKTIVSATZ.aktvorname)
                LIZNACH = Trim(AKTIVSATZ.aktnachname)
                AKTIVIERUNGSCODE = Trim(AKTIVSATZ.Codierung)
                ' Val copes with the leading space that Str adds when case 2 stores the number.
                QUALIFIKATION = Val(Trim(AKTIVSATZ.Quali))
                FileClose(VVV)

            Case 2
                VVV = FreeFile()
                FileOpen(VVV, "save.twa", OpenMode.Random, , , Len(AKTIVSATZ))
                AKTIVSATZ.aktvorname = Trim(LIZVOR)
                AKTIVSATZ.aktnachname = Trim(LIZNACH)
                AKTIVSATZ.Codierung = Trim(AKTIVIERUNGSCODE)
                ' Str puts a leading space before a non-negative number, so 2 is stored as " 2".
                AKTIVSATZ.Quali = Str(QUALIFIKATION)
                AKTIVSATZ.Leerzeile = " "
                FilePut(VVV, AKTIVSATZ, 1)
                FileClose(VVV)
        End Select

    End Sub


    ''' <summary>
    ''' art 1 appends all log records to the grid, art 2 rewrites the file from the grid, and art 3
    ''' sums points for one name and sets the qualification band. Any runtime error jumps to
    ''' HERBERT, which shows a message and closes the file.
    ''' </summary>
    Public Sub logbuchdatei(ByVal art As Object)
        Dim minutentext As String
        Dim restbartext As String
        Dim punktetext As String
        Dim bleitext As String
        Dim datumtext As String
        Dim datumsort As String
        Dim suchname As String
        Dim va As Int32
        Dim w1 As Int32
        Dim w As Int32
        Dim gesamt As Int32
        Dim anzahl As Int32
        Dim satznr As Int32
        Dim summe As Int32
        On Error GoTo HERBERT
        ' The delete below uses this full path, while FileOpen uses the bare name; both point to
        ' the same file because the bare name is also resolved against the current directory.
        PFAD1 = CurDir()
        If art = 2 Then
            If My.Computer.FileSystem.FileExists(PFAD1 & "\twlog.twa") Then
                ' Removing the old file first means the appends in case 2 start again at record 1
                ' and rows deleted from the grid do not remain.
                Kill(PFAD1 & "\twlog.twa")
            End If
        End If

        Select Case art
            Case 1 ' dateilesen
                FileClose(w)
                w = FreeFile()
                FileOpen(w, "twlog.twa", OpenMode.Random, , , Len(logsatz))
                ' An empty or missing file gives 0 records, so the loop exits on its first check
                ' and adds no rows.
                anzahl = LOF(w) / Len(logsatz)
                Do
                    w1 = w1 + 1

                    If w1 > anzahl Then
                        Exit Do
                    End If

                    FileGet(w, logsatz, w1)
                    ' Pads to fixed width so the text columns sort in numeric order: "7" becomes
                    ' "007". Values longer than the width keep only their last digits, so "1234"
                    ' becomes "234".
                    minutentext = Right("000" & Trim(logsatz.logminuten), 3)
                    punktetext = Right("000" & Trim(logsatz.logpunkte), 3)
                    restbartext = Right("000" & Trim(logsatz.logfinimeter), 3)
                    bleitext = Right("00" & Trim(logsatz.logblei), 2)
                    datumtext = Trim(logsatz.logdatum)
                    ' Expects day in characters 1-2, month in 4-5 and year in the last four, and
                    ' rebuilds them as yyyymmdd text that sorts in date order.
                    datumsort = Right(datumtext, 4) & Mid(datumtext, 4, 2) & Left(datumtext, 2)
                    logbuchlisten.MGLListe.Rows.Add(Trim(logsatz.logname), logsatz.logdatum, Trim(logsatz.logwo), Trim(logsatz.loganzug), Trim(logsatz.logflasche), bleitext, restbartext, minutentext, punktetext, Trim(logsatz.loggefahr1), datumsort)
                    ' The row keeps its whole record for the fields it does not show.
                    logbuchlisten.MGLListe.Rows(logbuchlisten.MGLListe.RowCount - 1).Tag = logsatz
                Loop While w1 < anzahl
                gesamt = logbuchlisten.MGLListe.RowCount
                FileClose(w)

            Case 2 'dateien schreiben
                gesamt = logbuchlisten.MGLListe.RowCount
                w = FreeFile()
                FileOpen(w, "twlog.twa", OpenMode.Random, , , Len(logsatz))
                For va = 0 To gesamt - 1
                    ' Deco, second hazard and depth come from the row's own record.
                    logsatz = logbuchlisten.MGLListe.Rows(va).Tag
                    logsatz.logname = logbuchlisten.MGLListe.Item(0, va).Value.ToString
                    logsatz.logdatum = logbuchlisten.MGLListe.Item(1, va).Value.ToString
                    logsatz.logwo = logbuchlisten.MGLListe.Item(2, va).Value.ToString
                    logsatz.loganzug = logbuchlisten.MGLListe.Item(3, va).Value.ToString
                    logsatz.logflasche = logbuchlisten.MGLListe.Item(4, va).Value.ToString
                    logsatz.logblei = logbuchlisten.MGLListe.Item(5, va).Value.ToString
                    logsatz.logfinimeter = logbuchlisten.MGLListe.Item(6, va).Value.ToString
                    logsatz.logminuten = logbuchlisten.MGLListe.Item(7, va).Value.ToString
                    logsatz.logpunkte = logbuchlisten.MGLListe.Item(8, va).Value.ToString
                    logsatz.loggefahr1 = logbuchlisten.MGLListe.Item(9, va).Value.ToString
                    ' Each append goes one record past the current file end. Because the file was
                    ' deleted first, row va ends up as record va + 1.
                    satznr = LOF(w) / Len(logsatz) + 1
                    FilePut(w, logsatz, satznr)
                Next va
                FileClose(w)
            Case 3

                w = FreeFile()
                FileOpen(w, "twlog.twa", OpenMode.Random, , , Len(logsatz))
                ' Trimming and upper-casing both sides matches names regardless of case and of the
                ' padding in the fixed field.
                suchname = Trim(UCase(Equipment.Text1.Text))
                anzahl = LOF(w) / Len(logsatz)

                Do
                    w1 = w1 + 1
                    If w1 > anzahl Then
                        Exit Do
                    End If
                    FileGet(w, logsatz, w1)

                    If Trim(UCase(logsatz.logname)) = suchname Then
                        ' Non-numeric points count as 0 through Val.
                        summe = summe + Val(logsatz.logpunkte)
                    End If

                Loop While w1 < anzahl

                FileClose(w)
                Equipment.Label27.Text = Str(summe)

                ' For example, a sum of 750 fails the < 300 test and matches < 800, giving band 1
                ' and AMV 30. Sums of 1500 and above reach the last case, and negative sums fall
                ' into the first case.
                Select Case summe
                    Case Is < 300

                        Equipment.Label12.Text = QUALI10
                        Equipment.Label17.Text = QUALI11
                        QUALIFIKATION = 0
                        AMV = 40
                    Case Is < 800

                        Equipment.Label12.Text = QUALI20
                        Equipment.Label17.Text = QUALI21
                        QUALIFIKATION = 1
                        AMV = 30
                    Case Is < 1500

                        Equipment.Label12.Text = QUALI30
                        Equipment.Label17.Text = QUALI31
                        QUALIFIKATION = 2
                        AMV = 25
                    Case Is > 1499

                        Equipment.Label12.Text = QUALI40
                        Equipment.Label17.Text = QUALI41
                        QUALIFIKATION = 3
                        AMV = 18
                End Select
                ' Leaves before the total label is updated, so art 3 never changes Head4.
                Exit Sub

        End Select

        ' Shows the grid row count after a read or write. For any art other than 1, 2 or 3, gesamt
        ' stays 0.
        logbuchlisten.Head4.Text = "Summe:" & Str(gesamt)
        Exit Sub
HERBERT:
        MsgBox("Ein interner Fehler ist aufgetreten. - Starten Sie happy diving neu.", MsgBoxStyle.OkOnly, "FEHLERMELDUNG")
        ' Closes whichever file number case 1 or 2 had open, so a later call can reopen the file.
        FileClose(w)
    End Sub
    ''' <summary>
    ''' Multiplies font size, position and size by FORMSIZE, dropping fractions with Int. With
    ''' FORMSIZE 1.5, an 8.25-point font becomes 12 points. The scaling works on current values, so
    ''' calling it twice on the same control applies the factor twice. On error, the remaining steps
    ''' are skipped.
    ''' </summary>
    Public Function structurtextbox(ByVal steuerelement As TextBox)
        On Error GoTo eredn
        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function
    ''' <summary>
    ''' The same scaling as for text boxes, applied to a label.
    ''' </summary>
    Public Function structurlabel(ByVal label As Label)
        On Error GoTo eredn
        With label
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function
    Public Function structurbutton(ByVal steuerelement As Button)
        On Error GoTo eredn
        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function
    ''' <summary>
    ''' Changes the font as well, so any text the picture box draws is scaled along with its bounds.
    ''' </summary>
    Public Function structurPicturebox(ByVal steuerelement As PictureBox)
        On Error GoTo eredn
        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function
    Public Function structurmasktextbox(ByVal steuerelement As MaskedTextBox)
        On Error GoTo eredn
        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function
    Public Function structurcombobox(ByVal steuerelement As ComboBox)
        On Error GoTo eredn

        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function
    Public Function structurcheckbox(ByVal steuerelement As CheckBox)
        On Error GoTo eredn
        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))

        End With
eredn:
    End Function
    ''' <summary>
    ''' Moves and resizes only, leaving the font unchanged; the panel and radio button helpers below
    ''' work the same way.
    ''' </summary>
    Public Function structurgroupbox(ByVal steuerelement As GroupBox)
        On Error GoTo eredn
        With steuerelement
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))

        End With
eredn:
    End Function
    Public Function structurpanel(ByVal steuerelement As Panel)
        On Error GoTo eredn
        With steuerelement
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))

        End With
eredn:
    End Function
    Public Function structurradio(ByVal steuerelement As RadioButton)
        On Error GoTo eredn
        With steuerelement
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))

        End With
eredn:
    End Function
    ''' <summary>
    ''' Scales the grid's font and its outer bounds. Column widths are set separately by
    ''' mgllistenbearbeiten.
    ''' </summary>
    Public Function structurdatagridview(ByVal steuerelement As DataGridView)
        On Error GoTo eredn
        With steuerelement
            .Font = New Drawing.Font(.Font.Name, Int(.Font.Size * FORMSIZE), .Font.Style, .Font.Unit)
            .Location = New System.Drawing.Point(Int(.Location.X * FORMSIZE), Int(.Location.Y * FORMSIZE))
            .Size = New System.Drawing.Point(Int(.Size.Width * FORMSIZE), Int(.Size.Height * FORMSIZE))
        End With
eredn:
    End Function

End Module
