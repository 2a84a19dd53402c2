Imports System.Security.Cryptography
Imports System.IO
Imports System.Text

Module MODULEKEY
    Public ALTJAHR, CWDIREKT, WEBADRESSE, WEBINSTALL As String
    ''' <summary>
    ''' datensatzclub carries the plain text and datensatzclubVER the Base64 text of the pair being
    ''' handled. verstarten and DECRYPT fill the first, entstarten and ENCRYPT the second, and the
    ''' two save routines write them out.
    ''' </summary>
    Public datensatzclub, datensatzclubENT, datensatzclubVER As String
    ''' <summary>
    ''' The current pair: VERFILENAME is the encrypted twin and ENTFILENAME is the plain file.
    ''' STARTCRYPT sets both before each ENCRYPT or DECRYPT call. Later routines open them as bare
    ''' names, so they resolve against the current directory, which is the one Standardschluessel
    ''' stored in PFAD1 unless it changes in between.
    ''' </summary>
    Public VERFILENAME, ENTFILENAME As String
    ''' <summary>
    ''' Index 0 to 5 of the file pair STARTCRYPT is working on.
    ''' </summary>
    Public DATEIENZAEHLER As Integer
    Public WEBADRESSE1 As String
    Public FILEDATEI As String

    ''' <summary>
    ''' Set by the caller before Standardschluessel runs; only the code of its first character is
    ''' read.
    ''' </summary>
    Public BUCHSTABE As String
    Public ASCNR As Integer


    ''' <summary>
    ''' Runs one whole pass over the six file pairs. The clean-up runs only after STARTCRYPT has
    ''' finished. Each clean-up routine deletes one side of a pair only when the other side exists,
    ''' so a pair that failed to convert keeps its original.
    ''' </summary>
    Public Sub Standardschluessel()

        WEBADRESSE1 = Trim(LIZNACH)
        ' Asc of an empty BUCHSTABE raises an error, and with no handler here it reaches the
        ' caller. Only codes 81 and 82 do anything; any other code returns without touching files.
        ASCNR = Asc(BUCHSTABE)
        PFAD1 = CurDir()

        Select Case ASCNR
            Case 81
                STARTCRYPT(81)
                entfernenVdaten()
            Case 82
                STARTCRYPT(82)
                entfernendaten()
        End Select
        Return

    End Sub

    ''' <summary>
    ''' Walks the six pairs in a fixed order, 0 to 5. For each pair whose source exists (the plain
    ''' file for 81, the twin for 82), it sets the name pair and calls ENCRYPT or DECRYPT, and a
    ''' missing source skips that index. ENCRYPT and DECRYPT trap their own errors, so one bad file
    ''' does not stop the loop. An error raised in the loop itself jumps to fehler, and the
    ''' remaining indices are left undone.
    ''' </summary>
    Public Sub STARTCRYPT(ByVal SART)

        On Error GoTo fehler
        DATEIENZAEHLER = 0

        Do

            If SART = 81 Then

                Select Case DATEIENZAEHLER
                    Case 0
                        If My.Computer.FileSystem.FileExists(PFAD1 & "\checklevel.csv") Then
                            VERFILENAME = "checklevelv.csv"
                            ENTFILENAME = "checklevel.csv"
                            ENCRYPT()
                        End If
                    Case 1
                        If My.Computer.FileSystem.FileExists(PFAD1 & "/hdini.csv") Then
                            VERFILENAME = "hdiniv.csv"
                            ENTFILENAME = "hdini.csv"
                            ENCRYPT()
                        End If
                    Case 2
                        If My.Computer.FileSystem.FileExists(PFAD1 & "/ktdbini.dat") Then
                            VERFILENAME = "ktdbiniv.dat"
                            ENTFILENAME = "ktdbini.dat"
                            ENCRYPT()
                        End If
                    Case 3
                        If My.Computer.FileSystem.FileExists(PFAD1 & "/benutzer.txt") Then
                            VERFILENAME = "benutzerv.txt"
                            ENTFILENAME = "benutzer.txt"
                            ENCRYPT()
                        End If
                    Case 4
                        If My.Computer.FileSystem.FileExists(PFAD1 & "/save.twa") Then
                            VERFILENAME = "savev.twa"
                            ENTFILENAME = "save.twa"
                            ENCRYPT()
                        End If
                    Case 5
                        If My.Computer.FileSystem.FileExists(PFAD1 & "/twlog.twa") Then
                            VERFILENAME = "twlogv.twa"
                            ENTFILENAME = "twlog.twa"
                            ENCRYPT()
                        End If
                End Select
            Else
                If SART = 82 Then
                    Select Case DATEIENZAEHLER

                        Case 0
                            If My.Computer.FileSystem.FileExists(PFAD1 & "/checklevelv.csv") Then
                                VERFILENAME = "checklevelv.csv"
                                ENTFILENAME = "checklevel.csv"
                                DECRYPT()
                            End If
                        Case 1
                            If My.Computer.FileSystem.FileExists(PFAD1 & "/hdiniv.csv") Then
                                VERFILENAME = "hdiniv.csv"
                                ENTFILENAME = "hdini.csv"
                                DECRYPT()
                            End If
                        Case 2
                            If My.Computer.FileSystem.FileExists(PFAD1 & "/ktdbiniv.dat") Then
                                VERFILENAME = "ktdbiniv.dat"
                                ENTFILENAME = "ktdbini.dat"
                                DECRYPT()
                            End If
                        Case 3
                            If My.Computer.FileSystem.FileExists(PFAD1 & "/benutzerv.txt") Then
                                VERFILENAME = "benutzerv.txt"
                                ENTFILENAME = "benutzer.txt"
                                DECRYPT()
                            End If
                        Case 4
                            If My.Computer.FileSystem.FileExists(PFAD1 & "/savev.twa") Then
                                VERFILENAME = "savev.twa"
                                ENTFILENAME = "save.twa"
                                DECRYPT()
                            End If
                        Case 5
                            If My.Computer.FileSystem.FileExists(PFAD1 & "/twlogv.twa") Then
                                VERFILENAME = "twlogv.twa"
                                ENTFILENAME = "twlog.twa"
                                DECRYPT()
                            End If
                    End Select
                End If
            End If
            ' Do ... Loop While runs the body before the test, so index 0 is always handled and
            ' the loop ends after index 5.
            DATEIENZAEHLER = DATEIENZAEHLER + 1
        Loop While DATEIENZAEHLER < 6
        Return

fehler:
    End Sub

    ''' <summary>
    ''' Reads the whole plain file into datensatzclub as one fixed-length random-access record whose
    ''' length is the file size, so a 300-byte file gives a 300-character string. An empty file
    ''' skips the read and leaves an empty string, which ENCRYPT still encrypts. A missing file
    ''' makes FileInfo.Length raise, which lands in fehler.
    ''' </summary>
    Public Sub verstarten()
        On Error GoTo fehler
        datensatzclub = ""

        Dim fi As New FileInfo(ENTFILENAME)
        Dim flen As Long = fi.Length
        If flen > 0 Then
            VVV = FreeFile()
            FileOpen(VVV, ENTFILENAME, OpenMode.Random, , , flen)
            datensatzclub = New String(" ", flen)
            FileGet(VVV, datensatzclub, 1, True)
            '-- Datei schließen -->
            FileClose(VVV)
        End If
        Exit Sub
fehler:
        FileClose()
        ' Nothing read is nothing to encrypt: ENCRYPT stops and writes no twin.
        datensatzclub = Nothing
    End Sub

    ''' <summary>
    ''' Loads the twin's Base64 text into datensatzclubVER the same way. On an error it becomes
    ''' Nothing, so Convert.FromBase64String in DECRYPT raises and DECRYPT stops before any plain
    ''' file is written.
    ''' </summary>
    Public Sub entstarten()
        On Error GoTo fehler
        datensatzclubVER = ""

        Dim fi As New FileInfo(VERFILENAME)
        Dim flen As Long = fi.Length
        If flen > 0 Then
            VVV = FreeFile()
            FileOpen(VVV, VERFILENAME, OpenMode.Random, , , flen)
            datensatzclubVER = New String(" ", flen)
            FileGet(VVV, datensatzclubVER, 1, True)
            '-- Datei schließen -->
            FileClose(VVV)

        End If
        Exit Sub
fehler:
        FileClose()
        datensatzclubVER = Nothing
    End Sub

    ''' <summary>
    ''' Encrypts datensatzclub with RijndaelManaged under its defaults (128-bit blocks, CBC, PKCS7
    ''' padding) and a 16-byte key taken from the MD5 hash of PASSWORD. It stores the 16 IV bytes
    ''' followed by the cipher text as Base64 through verschlüsseltspeichern. For example, 20 plain
    ''' bytes pad to 32, and adding the 16 IV bytes gives 48 bytes, or 64 Base64 characters. An
    ''' empty plain file still yields 16 + 16 = 32 bytes, or 44 characters.
    ''' </summary>
    Public Sub ENCRYPT()
        On Error GoTo fehler
        ' The old twin goes first: a new one is written whole, and a failed one leaves none, so
        ' entfernenVdaten keeps the plain file.
        If My.Computer.FileSystem.FileExists(VERFILENAME) Then
            Kill(VERFILENAME)
        End If
        verstarten()

        Dim objCSPP As RijndaelManaged
        objCSPP = New RijndaelManaged()
        Dim md5Obj As MD5CryptoServiceProvider
        md5Obj = New MD5CryptoServiceProvider
        Dim PASSWORD As String
        PASSWORD = "<ENCRYPTION_PASSWORD>"                                         'Password mit dem verschlüsselt wird
        Dim PasswordByte() As Byte = md5Obj.ComputeHash(System.Text.Encoding.UTF8.GetBytes(PASSWORD))
        md5Obj.Clear()
        objCSPP.Key = PasswordByte                                    'Password wird zum Key
        ' A fresh random IV on each run means encrypting the same file twice gives different
        ' twins, so DECRYPT depends on the IV being stored with the data.
        objCSPP.GenerateIV()                                        'Initial Vektor 
        Dim objIV() As Byte = objCSPP.IV
        Dim objMS As New MemoryStream()
        ' The IV is written before the CryptoStream is attached, so it stays unencrypted, and
        ' DECRYPT reads exactly these first 16 bytes back.
        objMS.Write(objIV, 0, objIV.Length)                                   'Initial Vektor an Verschlüsselte Daten anheften
        Dim objCS1 As New CryptoStream(objMS, objCSPP.CreateEncryptor, CryptoStreamMode.Write)

        Dim data(), dataENC() As Byte
        data = System.Text.Encoding.UTF8.GetBytes(datensatzclub)          '--> Daten zu verschlüsseln aus der Datei einlesen -->
        objCS1.Write(data, 0, data.Length)                                        'Verschlüsselung
        ' FlushFinalBlock writes the padded last block; reading objMS before this point would lose
        ' it.
        objCS1.FlushFinalBlock()
        dataENC = objMS.ToArray

        datensatzclubVER = Convert.ToBase64String(dataENC)                    'String erzeugen

        objCS1.Close()
        objCSPP.Clear()

        verschlüsseltspeichern()
        Exit Sub
fehler:
        objCS1.Close()
        objCSPP.Clear()

    End Sub

    ''' <summary>
    ''' Reverses ENCRYPT: it decodes the twin's Base64, takes the first 16 bytes as the IV, derives
    ''' the same MD5 key and decrypts the rest into datensatzclub, then entschlüsseltspeichern
    ''' writes the plain file. A key or IV that does not match ENCRYPT makes the padding check fail,
    ''' so control goes to fehler and no plain file is written.
    ''' </summary>
    Public Sub DECRYPT()
        On Error GoTo fehler
        entstarten()

        Dim objCSProvider As New RijndaelManaged                                       'Objekt
        ' Matches the default 128-bit block, which is also the size of the IV that ENCRYPT
        ' prepends.
        Dim blockSize As Integer = 16                                               'Größe
        Dim md5Obj As MD5CryptoServiceProvider
        md5Obj = New MD5CryptoServiceProvider
        Dim PASSWORD As String
        PASSWORD = "<ENCRYPTION_PASSWORD>"                                         'Password zum dekodieren
        Dim PasswordByte() As Byte = md5Obj.ComputeHash(System.Text.Encoding.UTF8.GetBytes(PASSWORD))
        md5Obj.Clear()

        Dim objData() As Byte = Convert.FromBase64String(datensatzclubVER)          'String aus der Datei holen
        Dim objMStream As New MemoryStream(objData)
        Dim objIV(15) As Byte                                                       '--> daten lesen
        objMStream.Read(objIV, 0, blockSize)                                            'Initial Vektor lesen
        objCSProvider.IV = objIV                                                    'Initial Vektor zuordnen
        objCSProvider.Key = PasswordByte                                            'Password zum Key 
        Dim objCStream As New CryptoStream(objMStream, objCSProvider.CreateDecryptor(), CryptoStreamMode.Read)
        ' New Byte(n) in VB gives n + 1 elements, so a 48-byte twin gets a 33-byte buffer for its
        ' 32 cipher bytes. Padding is stripped while decrypting, and byteCount, not the buffer
        ' size, limits the text (20 bytes in the ENCRYPT example).
        Dim plainBuffer() As Byte = New Byte(CInt(objMStream.Length - blockSize)) {}
        Dim byteCount As Integer = objCStream.Read(plainBuffer, 0, plainBuffer.Length)   'Entschlüsselung
        datensatzclub = System.Text.Encoding.UTF8.GetString(plainBuffer, 0, byteCount)   'Datei Kopfzeile

        objCStream.Close()
        objCSProvider.Clear()
        entschlüsseltspeichern()
        Exit Sub
fehler:
        ' Locals in VB live for the whole procedure, so objCStream is still Nothing here if the
        ' error came before the stream was created; the check keeps Close from being called on it.
        If objCStream IsNot Nothing Then objCStream.Close()
        objCSProvider.Clear()


    End Sub

    ''' <summary>
    ''' Writes datensatzclubVER as one fixed-length record with no length prefix, the record length
    ''' being the string length, so a 44-character string becomes a 44-byte file. Random mode does
    ''' not truncate an existing file, and ENCRYPT removes the old twin before this runs.
    ''' </summary>
    Public Sub verschlüsseltspeichern()
        On Error GoTo fehler
        Dim FLUU As Long
        Dim CHECK As Integer

        CHECK = FreeFile()  'Freie Dateinummer bestimmen
        FLUU = Len(datensatzclubVER)
        FileOpen(CHECK, VERFILENAME, OpenMode.Random, , , FLUU)

        FilePut(CHECK, datensatzclubVER, 1, True)

        FileClose(CHECK) 'Datei wieder schließen
        Exit Sub
fehler:
        FileClose(CHECK) 'Datei wieder schließen

    End Sub

    ''' <summary>
    ''' Writes datensatzclub to the plain file the same way. The delete comes first because random
    ''' mode keeps existing bytes past the new record, so a shorter result would otherwise keep the
    ''' tail of the old file.
    ''' </summary>
    Public Sub entschlüsseltspeichern()
        On Error GoTo fehler
        Dim FLU As Long
        Dim CHECK As Integer

        If My.Computer.FileSystem.FileExists(ENTFILENAME) Then
            Kill(ENTFILENAME)
        End If

        FLU = Len(datensatzclub)
        CHECK = FreeFile()  'Freie Dateinummer bestimmen

        FileOpen(CHECK, ENTFILENAME, OpenMode.Random, , , FLU)

        FilePut(CHECK, datensatzclub, 1, True)

        FileClose(CHECK) 'Datei wieder schließen
        Exit Sub
fehler:
        FileClose(CHECK) 'Datei wieder schließen
    End Sub

    ''' <summary>
    ''' After an encrypt pass, deletes each plain file whose twin exists. Any error jumps to PROZEND
    ''' and skips the checks that remain.
    ''' </summary>
    Public Sub entfernenVdaten()
        On Error GoTo PROZEND

        If My.Computer.FileSystem.FileExists(PFAD1 & "/hdiniv.csv") Then
            System.IO.File.Delete(PFAD1 & "/hdini.csv")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/checklevelv.csv") Then
            System.IO.File.Delete(PFAD1 & "/checklevel.csv")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/ktdbiniv.dat") Then
            System.IO.File.Delete(PFAD1 & "/ktdbini.dat")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/benutzerv.txt") Then
            System.IO.File.Delete(PFAD1 & "/benutzer.txt")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/savev.twa") Then
            System.IO.File.Delete(PFAD1 & "/save.twa")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/twlogv.twa") Then
            System.IO.File.Delete(PFAD1 & "/twlog.twa")
        End If

        Exit Sub
PROZEND:
    End Sub
    ''' <summary>
    ''' After a decrypt pass, does the reverse: deletes each twin whose plain file exists, over the
    ''' same six pairs, with any error ending the remaining checks.
    ''' </summary>
    Public Sub entfernendaten()
        On Error GoTo PROZEND

        If My.Computer.FileSystem.FileExists(PFAD1 & "/checklevel.csv") Then
            System.IO.File.Delete(PFAD1 & "/checklevelv.csv")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/hdini.csv") Then
            System.IO.File.Delete(PFAD1 & "/hdiniv.csv")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/ktdbini.dat") Then
            System.IO.File.Delete(PFAD1 & "/ktdbiniv.dat")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/benutzer.txt") Then
            System.IO.File.Delete(PFAD1 & "/benutzerv.txt")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/save.twa") Then
            System.IO.File.Delete(PFAD1 & "/savev.twa")
        End If
        If My.Computer.FileSystem.FileExists(PFAD1 & "/twlog.twa") Then
            System.IO.File.Delete(PFAD1 & "/twlogv.twa")
        End If
        Exit Sub
PROZEND:
    End Sub
End Module  'Ende Key
