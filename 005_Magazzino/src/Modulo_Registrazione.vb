''' <summary>
''' Runs a trial-and-registration check whose state lives in one registry value, Startup/FirstKey,
''' under the product name. That value holds, character-shifted, one of three things: a launch
''' countdown, a first-run date, or the disk identifier after registration. GetAvviiRismasti and
''' VerificaSerialHD each read and rewrite it, comparing it with RestituisciSerialeDisco. Both show
''' FRM_Registra when the check fails and end the program if that form reports no registration. They
''' use the same key in different formats, so the countdown and the date check read each other's
''' values.
''' </summary>
Module Modulo_Registrazione
    ''' <summary>
    ''' Becomes True only when GetAvviiRismasti finds that the stored key matches the disk
    ''' identifier.
    ''' </summary>
    Public Registrato As Boolean = False
    ''' <summary>
    ''' Returns the launches left and uses one up per call. On first run it stores 100 and returns
    ''' 100. A stored "100" becomes 99 and returns 99. A match with the disk sets Registrato and
    ''' returns 0.
    ''' </summary>
    Public Function GetAvviiRismasti() As Integer
        Dim ss As String, Rimasti As Integer, FRM As FRM_Registra, rim As String, limite As String, giorno As String, mese As String, cat As String
        ss = RestituisciSerialeDisco()
        giorno = Today.Day
        mese = Today.Month
        If Len(giorno) = 1 Then giorno = "0" & giorno
        If Len(mese) = 1 Then mese = "0" & mese
        FRM = New FRM_Registra
        If GetSetting(Application.ProductName, "Startup", "FirstKey", "") = "" Then
            SaveSetting(Application.ProductName, "Startup", "FirstKey", Encrypt(100))
            Rimasti = 100
        Else
            cat = Decrypt(GetSetting(Application.ProductName, "Startup", "FirstKey", ""))
            If cat = ss Then
                Registrato = True
            Else
                ' A numeric value is the countdown. It is decremented before saving, so the count
                ' reaches zero and then goes negative; nothing stops it here.
                If IsNumeric(cat) Then
                    SaveSetting(Application.ProductName, "Startup", "FirstKey", Encrypt(cat - 1))
                    Rimasti = cat - 1
                Else
                    cat = Decrypt(GetSetting(Application.ProductName, "Startup", "FirstKey", ""))
                    ' Trim lets a value that differs from ss only in spaces pass here, even though
                    ' the exact comparison above failed.
                    If Trim(cat) <> Trim(ss) Then
                        MsgBox("Seriale invalido l'applicazione verra chiusa")
                        FRM.ShowDialog()
                        If FRM.Registrato = False Then
                            End
                        End If
                    End If
                    ' Any failure while converting the stored value shows the message and ends the
                    ' process.
                    Try
                        If GetSetting(Application.ProductName, "Startup", "FirstKey", "") Then
                            Dim Stringa As String
                            Stringa = Decrypt(GetSetting(Application.ProductName, "Startup", "FirstKey", ""))
                            rim = Stringa
                            Rimasti = CInt(Stringa)
                        End If
                    Catch ex As Exception
                        MsgBox("si è verificato un errore nella lettura del codice installazione il programma terminera'")
                        End
                    End Try
                End If
            End If
        End If
        Return Rimasti
    End Function

    ''' <summary>
    ''' Joins the volume label of the drive holding the startup folder with the first five digits of
    ''' its total size in bytes. For example, label DATA with 500107862016 bytes gives DATA50010.
    ''' </summary>
    Public Function RestituisciSerialeDisco() As String
        Dim serialedisco As String
        serialedisco = My.Computer.FileSystem.GetDriveInfo(IO.Path.GetPathRoot(Application.StartupPath)).VolumeLabel & Microsoft.VisualBasic.Left(My.Computer.FileSystem.GetDriveInfo(IO.Path.GetPathRoot(Application.StartupPath)).TotalSize, 5)
        Return serialedisco
    End Function

    ''' <summary>
    ''' On first run it stores today's date as dd/mm/yyyy. After that, a stored date means trial
    ''' mode, and any other value must equal the disk identifier.
    ''' </summary>
    Public Sub VerificaSerialHD()
        Dim ss As String, FRM As FRM_Registra, giorno As String, mese As String, xx As String, limite As String, giorno_2 As String, mese_2 As String, versione As String, cat As String
        Dim NomeFileSerial As String = "c:\Serial.fu"
        Dim infoFile As New System.IO.FileInfo(NomeFileSerial)
        FRM = New FRM_Registra
        ss = RestituisciSerialeDisco()
        giorno = Today.Day
        mese = Today.Month
        If Len(giorno) = 1 Then giorno = "0" & giorno
        If Len(mese) = 1 Then mese = "0" & mese
        If GetSetting(Application.ProductName, "Startup", "FirstKey", "") = "" Then
            SaveSetting(Application.ProductName, "Startup", "FirstKey", Encrypt(giorno & "/" & mese & "/" & Today.Year))
        Else
            Try
                If IsDate(Decrypt(GetSetting(Application.ProductName, "Startup", "FirstKey", ""))) Then
                    xx = Decrypt(GetSetting(Application.ProductName, "Startup", "FirstKey", ""))
                    limite = CDate(xx)
                    ' Takes the first two characters of the culture-formatted date string as the
                    ' day.
                    giorno_2 = Mid(limite, 1, 2)
                    mese_2 = Month(CDate(limite))
                    versione = Year(CDate(limite))
                    limite = giorno_2 & "/" & mese_2 & "/" & versione
                    xx = giorno & "/" & mese & "/" & Today.Year
                    ' A stored date later than today means the clock was set back, so the program
                    ' ends without offering registration.
                    If DateDiff("d", CDate(xx), CDate(limite)) >= 1 Then
                        MsgBox("Attenzone è stata cambiata da data di sistema,riaggiornare la data,questo comporterà malfunzionamenti al programma")
                        End
                    End If
                    ' A stored date of 01/03 checked on 31/03 gives 30 days, which is enough to
                    ' require registration.
                    If DateDiff("d", CDate(limite), CDate(xx)) >= 30 Then
                        MsgBox("Attenzione programma scaduto")
                        FRM.ShowDialog()
                        If FRM.Registrato = False Then
                            End
                        End If
                    End If
                Else
                    cat = Decrypt(GetSetting(Application.ProductName, "Startup", "FirstKey", ""))
                    If Trim(cat) <> Trim(ss) Then
                        MsgBox("Seriale invalido l'applicazione verra chiusa")
                        FRM.ShowDialog()
                        If FRM.Registrato = False Then
                            End
                        End If
                    End If
                End If
            Catch ex As Exception
                MsgBox("si è verificato un errore nella lettura del codice installazione il programma terminera'")
                FRM.ShowDialog()
                If FRM.Registrato = False Then
                    End
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Declares the ANSI GetVolumeInformationA from kernel32. The volume serial is returned through
    ''' the ByRef lpVolumeSerialNumber, and the caller must pass string buffers sized to match the
    ''' size arguments.
    ''' </summary>
    Public Declare Function GetVolumeInformation Lib "kernel32" Alias _
    "GetVolumeInformationA" (ByVal lpRootPathName As String, _
    ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, _
    ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength _
    As Integer, ByRef lpFileSystemFlags As Integer, ByVal _
    lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) _
    As Integer

    ''' <summary>
    ''' Raises each character code by 15, so "100" becomes "@??". Decrypt subtracts the same 15, so
    ''' the two round-trip.
    ''' </summary>
    Function Encrypt(ByVal strText As String) As String
        Dim strEncrypt As String, g1 As Single, g2 As String
        For g1 = 1 To Len(strText)
            g2 = Mid(strText, g1, 1)
            strEncrypt = strEncrypt & Chr(Asc(g2) + 15)
        Next
        Encrypt = strEncrypt
    End Function

    '----Decrypt
    Function Decrypt(ByVal strText As String) As String
        Dim strDecrypt As String, g1 As Single, g2 As String
        For g1 = 1 To Len(strText)
            g2 = Mid(strText, g1, 1)
            strDecrypt = strDecrypt & Chr(Asc(g2) - 15)
        Next
        Decrypt = strDecrypt
    End Function


End Module
