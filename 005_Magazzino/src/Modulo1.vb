' Holds the shared state and helpers of an Access-backed warehouse program: the connection string,
' image folders, settings flags, number and date formatting, and printing and grid-deletion
' helpers for Mono. The module constructor runs before any member is first used. It builds the
' connection string for Magazzino.accdb in the startup folder and retries the shared connection
' with the path stored under the Magazzino1 ODBC entry or chosen in Frm_dsn. It then loads the
' settings and security flags. Other code reads strConn to open its own connections, and
' ImpostaVariabileConnessione repoints it.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Globalization
Imports System.Deployment.Application
Imports JRO
Imports Microsoft.Win32
Module Modulo1

    ''' <summary>
    ''' The module constructor overwrites this from the startup-folder path and PassDb before any
    ''' caller can read it.
    ''' </summary>
    Public strConn As String = Get_ConnectionString(Application.StartupPath & "\Magazzino.accdb", PassDb)
    Public strsql As String
    Public Titolo As String = "Gestione magazzino"
    Public PassDb As String = "DB_PASSWORD"
    ''' <summary>
    ''' Ends with a separator, so file names can be appended directly; DirectoryImmaginiCateg does
    ''' not.
    ''' </summary>
    Public DirectoryImmagini As String = Application.StartupPath & "\ImgArt\"
    Public DirectoryImmaginiCateg As String = Application.StartupPath & "\ImgCateg"
    Public CurrencySymbol As String = "€"
    ''' <summary>
    ''' This and the next three settings are filled from CLS_Impostazioni during module start-up.
    ''' </summary>
    Public MagazzinoScaricare As Long
    Public SaldoPedaneInStampa As Boolean
    Public FTP As String = "ftp://ftps36.brinkster.com/webroot/admin/IMG"
    Public FTPuser As String = "FTP_USER"
    Public FTPpass As String = "FTP_PASSWORD"
    Public FTPguid As String
    Public pathImg As String = "imgImm"
    Public PrezziConIva As Boolean
    Public IvaPredefinita As Integer
    Private conn As New OleDbConnection
    ''' <summary>
    ''' Counts every failed Connect call, including retries with a registry path; the constructor
    ''' stops at 3.
    ''' </summary>
    Private TentativiConnessione As Integer
    Declare Function InternetGetConnectedState Lib "wininet.dll" (ByRef lpdwFlags As Long, ByVal dwReserved As Long) As Long
    Public CodUtenteConnesso As String
    ''' <summary>
    ''' This and LoginSuAmministrazione are filled from CLS_Sicurezza during module start-up.
    ''' </summary>
    Public LoginSuAvvio As Boolean
    Public LoginSuAmministrazione As Boolean
    ' codici tasto di VB6
    Public Const vbKeyUp As Integer = Keys.Up
    Public Const vbKeyDown As Integer = Keys.Down
    ''' <summary>
    ''' Prints a document that a preview control also shows. Mono's preview leaves its own controller on
    ''' the document, which keeps the pages from the printer unless a standard one is set first.
    ''' Mono's printer Graphics places text in points on a page measured in hundredths of an inch and
    ''' drops text drawn into rectangles, so there the pages are rendered as the preview renders them
    ''' and printed as page images.
    ''' </summary>
    Public Sub StampaDocumento(ByVal documento As Printing.PrintDocument)
        ' Type.GetType returns Nothing outside Mono, so .NET goes straight to the standard print
        ' below.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            Dim Anteprima As New Printing.PreviewPrintController
            documento.PrintController = Anteprima
            documento.Print()
            ' Printing under the preview controller rendered every page to an image; these images
            ' are replayed below.
            Dim Pagine() As Printing.PreviewPageInfo = Anteprima.GetPreviewPageInfo()
            Dim Pagina As Integer = 0
            ' A fresh document carries none of the original's PrintPage handlers, so printing it
            ' draws only the captured images. The name and settings are copied so the printer job
            ' matches.
            documento = New Printing.PrintDocument With {.DocumentName = documento.DocumentName, .PrinterSettings = documento.PrinterSettings, .DefaultPageSettings = documento.DefaultPageSettings}
            AddHandler documento.PrintPage, Sub(sender As Object, e As Printing.PrintPageEventArgs)
                                                ' The lambda captures Pagina and advances it once
                                                ' per page. With three images, HasMorePages is True
                                                ' after pages 1 and 2 and False after page 3.
                                                e.Graphics.DrawImage(Pagine(Pagina).Image, e.PageBounds)
                                                Pagina += 1
                                                e.HasMorePages = Pagina < Pagine.Length
                                            End Sub
        End If
        ' On .NET this prints the caller's document directly; under Mono it prints the image copy.
        documento.PrintController = New Printing.StandardPrintController
        documento.Print()
    End Sub
    Public Function RestituisciPErcorsoNero() As String
        ' FileMode.Open throws if Impostazioni.inf is missing. Only the first line is returned, or
        ' Nothing for an empty file.
        Dim fs As New FileStream(Application.StartupPath & "\Impostazioni.inf", FileMode.Open, FileAccess.Read)
        Dim a As String
        Dim sr As New StreamReader(fs)
        a = sr.ReadLine()
        fs.Close()
        sr.Close()
        Return a

    End Function
    ''' <summary>
    ''' CDate parses data with the current culture. Month and day are zero-padded to two digits to
    ''' give year-MM-dd text, so month 3 and day 7 become 03 and 07.
    ''' </summary>
    Function FormattaDataIng(ByVal data As String) As String
        Dim mm As String = Month(CDate(data))
        Dim gg As String = CDate(data).Day.ToString
        If Len(mm) = 1 Then
            mm = "0" & mm
        End If
        If Len(gg) = 1 Then
            gg = "0" & gg
        End If
        Return Year(CDate(data)) & "-" & mm & "-" & gg
    End Function
    Public Declare Function SetParent Lib "user32" (ByVal hWndChild As Integer, ByVal hWndNewParent As Integer) As Integer
    Public Declare Function FindWindow Lib "user32" Alias _
     "FindWindowA" (ByVal lpClassName As String, _
     ByVal lpWindowName As String) As Integer

    Public Declare Function GetWindowThreadProcessId Lib "user32" ( _
     ByVal hWnd As Integer, ByRef lpdwProcessId As Integer) As Integer

    Public Declare Sub Sleep Lib "kernel32" Alias "Sleep" (ByVal dwMilliseconds As Long)

    Public Function Get_ConnectionString(ByVal PathDataBase As String, ByVal Password As String) As String
        ' Builds an ACE OLE DB string carrying the Access database password, with both values
        ' inserted as given.
        Return "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & PathDataBase & ";Jet OLEDB:Database Password=" & Password & ";"
    End Function


    ''' <summary>
    ''' Deletes every row from five tables in a fixed order on one connection, pausing 500 ms
    ''' between statements.
    ''' </summary>
    Public Sub SvuotaDatabase()

        Dim Connessione As OleDb.OleDbConnection
        Dim ComandoSql As OleDb.OleDbCommand
        Dim ComandoSql1 As OleDb.OleDbCommand
        Dim ComandoSql2 As OleDb.OleDbCommand
        Dim ComandoSql3 As OleDb.OleDbCommand
        Dim ComandoSql4 As OleDb.OleDbCommand
        Connessione = New OleDb.OleDbConnection(strConn)
        Connessione.ConnectionString = strConn
        ' The connection is opened before Try, so a failed open leaves nothing to close. Once it
        ' is open, Finally closes it even if a delete throws, and earlier deletes stay done
        ' because no transaction wraps them.
        Connessione.Open()
        Try
        ' strsql is the module-wide variable, so after this sub it holds the last DELETE.
        Modulo1.strsql = "DELETE * FROM stampa "
        ComandoSql = New OleDb.OleDbCommand(Modulo1.strsql, Connessione)
        ComandoSql.ExecuteNonQuery()
        System.Threading.Thread.Sleep(500)
        Modulo1.strsql = "DELETE * FROM TestataSCarico "
        ComandoSql1 = New OleDb.OleDbCommand(Modulo1.strsql, Connessione)
        ComandoSql1.ExecuteNonQuery()
        System.Threading.Thread.Sleep(500)
        Modulo1.strsql = "DELETE * FROM TestataOrdine "
        ComandoSql2 = New OleDb.OleDbCommand(Modulo1.strsql, Connessione)
        ComandoSql2.ExecuteNonQuery()
        System.Threading.Thread.Sleep(500)
        Modulo1.strsql = "DELETE * FROM TestataCarico "
        ComandoSql3 = New OleDb.OleDbCommand(Modulo1.strsql, Connessione)
        ComandoSql3.ExecuteNonQuery()
        System.Threading.Thread.Sleep(500)
        Modulo1.strsql = "DELETE * FROM sconti_E_Promozioni "
        ComandoSql4 = New OleDb.OleDbCommand(Modulo1.strsql, Connessione)
        ComandoSql4.ExecuteNonQuery()
        Finally
            Connessione.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Only strConn changes; connections that are already open keep their old target.
    ''' </summary>
    Sub ImpostaVariabileConnessione(ByVal DirDatabase As String)
        strConn = Get_ConnectionString(DirDatabase, PassDb)
    End Sub
    Public Property nameCult() As String
        Get
            Return _NameCult
        End Get
        Set(ByVal Name As String)
            _NameCult = Name

        End Set
    End Property
    ''' <summary>
    ''' Set at start-up to the current culture name, such as it-IT; nameCult reads and writes this
    ''' same field.
    ''' </summary>
    Public _NameCult As String = CultureInfo.CurrentCulture.ToString()
    Function ConvNumItaMysql(ByVal Numero As String) As String
        ' Empty input returns the number 0, which VB converts to the text 0.
        If Numero = "" Then
            Return 0

        End If
        ' Dots are removed as thousands separators, then the decimal comma becomes a point, so
        ' 1.234,56 turns into 1234.56.
        Dim Numero1 As String = Replace(Numero, ".", "")

        Numero1 = Replace(Numero1, ",", ".")
        Return Numero1

    End Function

    Function ConvNumItaIng(ByVal Numero As Double) As Double
        If Numero = 0 Then Return 0

        Dim strNumreverse As String = ""
        Dim strNumconverted As Double = 0
        Dim i, LEN_str As Integer
        LEN_str = Len(Numero)
        For i = 1 To LEN_str

            If Len(Numero) - i < 0 Then
                Exit For
            End If
            If Mid(Numero, i, 1) = "," Then
                Mid(Numero, i, 1) = "."
            End If
            If Mid(Numero, i, 1) = "." Then
                Mid(Numero, i, 1) = ","
            End If
            strNumreverse = strNumreverse & Mid(Numero, i, 1)

        Next
        Return strNumreverse

    End Function
    ''' <summary>
    ''' Joined to a grid's KeyDown. Mono's DataGridView removes the selected rows on the Delete key
    ''' without raising UserDeletingRow, which .NET raises for each row before it removes it: under
    ''' Mono this does the same, row by row, so the grid finds none left to remove.
    ''' </summary>
    Public Sub CancellaRigheSelezionate(ByVal sender As Object, ByVal e As KeyEventArgs)
        Dim Griglia As DataGridView = sender
        ' Leaves at once unless the key is Delete, the grid permits deleting rows and the runtime
        ' is Mono.
        If e.KeyCode <> Keys.Delete Or Not Griglia.AllowUserToDeleteRows Or Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each Riga As DataGridViewRow In Griglia.SelectedRows
            ' The placeholder row for new entries is skipped.
            If Riga.IsNewRow Then Continue For
            ' OnUserDeletingRow is protected, so reflection is used to call it and raise
            ' UserDeletingRow for this row.
            GetType(DataGridView).GetMethod("OnUserDeletingRow", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Griglia, {New DataGridViewRowCancelEventArgs(Riga)})
            Griglia.Rows.Remove(Riga)
        Next
    End Sub

    Private Sub CaricaVariabiliSicurezza()

        ' CLS_Sicurezza works on the shared conn, which Connect left open; conn is closed here
        ' once the flags are read.
        Dim Impostazioni As New CLS_Sicurezza(conn)
        Impostazioni.CercaImpostazioni()

        With Impostazioni
            LoginSuAvvio = .LoginSuAvvio
            LoginSuAmministrazione = .LoginSuAmministrazione


        End With
        conn.Close()
    End Sub

    Private Sub CaricaVariabiliImpostazioni()
        ' CLS_Impostazioni uses its own connection, which ChiudiConnessione closes.
        Dim Impostazioni As New CLS_Impostazioni
        Impostazioni.CercaImpostazioni()

        With Impostazioni
            MagazzinoScaricare = .MagazzinoScarico
            SaldoPedaneInStampa = .SaldoPedaneInStampa
            PrezziConIva = .PrezziConIva
            IvaPredefinita = .IvaPredefinita
        End With
        Impostazioni.ChiudiConnessione()
        Impostazioni = Nothing
    End Sub


    Public Sub UploadFile(ByVal indirizzo, ByVal user, ByVal pass, ByVal file, ByVal Rcodarticolo)
        Dim namefile As String

        namefile = My.Computer.FileSystem.GetName(file)
        ' The target is the given address plus a backslash and the local file name.
        indirizzo = indirizzo & "\" & namefile
        Try
            ' Shows the progress UI and uses a 120 ms connection timeout. Any failure is shown in
            ' a message box and is not passed on.
            My.Computer.Network.UploadFile(file, indirizzo, user, pass, True, 120)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub


    Private Function Connect() As Boolean

        Try

            ' Reassigned on every attempt, so a path changed by the constructor takes effect.
            conn.ConnectionString = strConn
            conn.Open()

            Return True

        Catch ex As Exception
            ' Failures are reported and counted rather than thrown; the constructor's loop decides
            ' whether to retry.
            MsgBox("Errore nella connessione alla base dati" & ex.Message)
            TentativiConnessione += 1
            Return False
        End Try
    End Function
    Public dtb As String
    Public pas As String
    Public usr As String
    Public ost As String
    Public SitoInternet As String
    Public usrs As String
    ''' <summary>
    ''' As a module constructor, it runs once, before the first use of any member of Modulo1.
    ''' </summary>
    Sub New()

        Dim DirPat As String

        DirPat = Application.StartupPath & "\Magazzino.accdb"
        strConn = Get_ConnectionString(DirPat, PassDb)

        Dim Key As RegistryKey

        Do Until Connect() = True

            ' Only a non-empty dbq value under the Magazzino1 system DSN replaces DirPat.
            Key = Registry.LocalMachine.OpenSubKey("Software\ODBC\ODBC.INI\Magazzino1")
            If Key IsNot Nothing Then
                If Key.GetValue("dbq") <> "" Then
                    DirPat = Key.GetValue("dbq")

                End If
                Key.Close()
            End If

            ' Exits without loading the settings or security flags, which keep their default
            ' values.
            If TentativiConnessione = 3 Then
                MsgBox("Hai effettuato 3 tentativi di connessione,potrebbero esserci problemi,oppure il database non risiede nella directory selezionata")
                Exit Sub
            End If
            ' The path stored by Frm_dsn is tried before the dialog is shown again.
            If strConn <> Get_ConnectionString(DirPat, PassDb) Then strConn = Get_ConnectionString(DirPat, PassDb) : Continue Do
            ' The dialog is modal, so the constructor continues only after it closes and then
            ' reads dbq again.
            Dim DSN1Magazzino1 As New Frm_dsn

            DSN1Magazzino1.ShowDialog()
            Key = Registry.LocalMachine.OpenSubKey("Software\ODBC\ODBC.INI\Magazzino1")
            If Key IsNot Nothing Then
                If Key.GetValue("dbq") <> "" Then
                    DirPat = Key.GetValue("dbq")

                End If
                Key.Close()
            End If


        Loop


        ' Settings load first; CaricaVariabiliSicurezza then reads through conn and closes it.
        CaricaVariabiliImpostazioni()
        CaricaVariabiliSicurezza()

        ' CaricaVariabiliSicurezza has already closed conn, and closing a closed OleDbConnection
        ' has no effect.
        conn.Close()

    End Sub
End Module
