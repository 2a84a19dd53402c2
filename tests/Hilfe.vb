''' <summary>
''' What every test shares: a working folder of its own with the program's globals and default
''' forms as a fresh start has them, raising the events a user's mouse raises, and log records.
''' </summary>
Module Hilfe

    Public ReadOnly Property Forms As Global.dorritia.My.MyProject.MyForms
        Get
            Return Global.dorritia.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes every default form and makes an empty working folder the current one. GRÖSSEANZEIGE
    ''' is cleared before and after: a Startbild shown with it at 1 restarts the whole process.
    ''' </summary>
    Sub NeuerOrdner()
        GRÖSSEANZEIGE = 0 : DEZFORM = 0 : SPR = 0 : DEMO = 0 : SORTIERRICHTUNG = 0 : INFOEWO = 0 : TONAN = 0
        With Forms
            .Aktivierung = Nothing : .Ausbildung = Nothing : .cydeviainfo = Nothing : .Equipment = Nothing
            .INFOFORM = Nothing : .logbuchlisten = Nothing : .Startbild = Nothing
        End With
        GRÖSSEANZEIGE = 0
        Dim ordner As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(ordner)
        ChDir(ordner)
    End Sub

    ''' <summary>Raises an event through the control's own On… method, as the mouse or focus does.</summary>
    Sub Auslösen(ziel As Object, methode As String, e As EventArgs)
        ziel.GetType().GetMethod(methode, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(ziel, {e})
    End Sub

    Sub Klick(ziel As Control)
        Auslösen(ziel, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>Clicks the button of the next message box that gives this answer, found by its text.</summary>
    Sub Antworte(antwort As DialogResult)
        Dim uhr As New Timer With {.Interval = 100}
        AddHandler uhr.Tick,
            Sub()
                For Each box As Form In Application.OpenForms
                    For Each knopf As Button In box.Controls.OfType(Of Button)()
                        If box.Modal AndAlso knopf.Text = antwort.ToString() Then
                            uhr.Dispose()
                            knopf.PerformClick()
                            Exit Sub
                        End If
                    Next
                Next
            End Sub
        uhr.Start()
    End Sub

    ''' <summary>Appends one record to twlog.twa in the working folder, laid out as the dive program writes it.</summary>
    Sub Tauchgang(name As String, datum As String, punkte As Integer)
        Dim satz As logsatzx
        satz.logname = name : satz.logdatum = datum : satz.logpunkte = CStr(punkte)
        satz.logdeco = "Deko " & name : satz.logwo = "Karibik" : satz.loganzug = "Nasstauchanzug" : satz.logflasche = "10" : satz.logblei = "3"
        satz.logfinimeter = "80" : satz.logminuten = "35" : satz.loggefahr1 = "keine"
        Dim nr As Integer = FreeFile()
        FileOpen(nr, "twlog.twa", OpenMode.Random, , , Len(satz))
        FilePut(nr, satz, LOF(nr) \ Len(satz) + 1)
        FileClose(nr)
    End Sub
End Module
