' A Windows form for editing link records, each with an address, a description and a code, stored
' in MySQL through CLS_Link. Toolbar clicks are routed by each button's Tag to one action. Each
' data action opens the shared ConMysql through Connect, hands it to a CLS_Link, and closes it
' afterwards. SettaToolbar and Annulla move the form between a locked idle state and an editing
' state, and a non-empty code field marks a loaded record.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports MySql.Data.MySqlClient


Public Class FRM_Link
    ''' <summary>
    ''' Opened by Connect at the start of each data action and closed at its end.
    ''' </summary>
    Dim ConMysql As New MySqlConnection

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' The Tag is compared as an Object against each action name, and a tag that matches none
        ' does nothing.
        Dim nome As Object = e.Button.Tag
        If nome = "Salva" Then
            Salva()
        ElseIf nome = "Lista" Then
            Lista()
        ElseIf nome = "Cancella" Then
            Cancella()
        ElseIf nome = "Esc" Then
            Close()
        ElseIf nome = "Annulla" Then
            Annulla()
        ElseIf nome = "Nuovo" Then
            Nuovo()
        End If
    End Sub
    ''' <summary>
    ''' Reads the connection string again on every call. On failure it shows a message and returns
    ''' False, and every caller then exits without touching the database.
    ''' </summary>
    Private Function Connect() As Boolean
        Dim GstConnessione As New CLS_Connessioni
        Dim ConString As String
        ConString = GstConnessione.ConnMysql
        GstConnessione = Nothing
        Try
            ConMysql.ConnectionString = ConString
            ConMysql.Open()
            Return True
        Catch ex As Exception
            MsgBox("Errore nella connessione al server")
            Return False
        End Try

    End Function

    Private Sub Nuovo()
        TXT_Indirizzo.Enabled = True
        TXT_Descrizione.Enabled = True
        TXT_Indirizzo.Focus()
        ' Arguments run new, save, list, print, cancel, delete. So this call disables New and
        ' Print and enables the rest while a new record is typed.
        SettaToolbar(False, True, True, False, True, True)
    End Sub
    Private Sub Annulla()
        TXT_Indirizzo.Text = ""
        TXT_CodLink.Text = ""
        TXT_Descrizione.Text = ""
        TXT_Indirizzo.Enabled = False
        TXT_Descrizione.Enabled = False
        SettaToolbar(True, False, True, False, True, True)
    End Sub
    Private Sub Cancella()
        ' An empty code means no record was loaded from the list, so there is nothing to delete.
        If TXT_CodLink.Text = "" Then Exit Sub
        If Connect() = False Then Exit Sub
        Dim Lnk As New CLS_Link(ConMysql)
        Lnk.Cancella(TXT_CodLink.Text)
        Lnk = Nothing
        ConMysql.Close()
        If Err.Number = 0 Then MsgBox("Cancellazione eseguita con Successo", MsgBoxStyle.Information, "Link")
        Annulla()
    End Sub

    Private Sub Salva()
        If Connect() = False Then Exit Sub
        Dim Link As New CLS_Link(ConMysql)
        Link.Indirizzo = TXT_Indirizzo.Text
        Link.Descrizione = TXT_Descrizione.Text
        ' A code is present only after picking a record in Lista, so that record is updated by
        ' code. Otherwise a new record is inserted.
        If TXT_CodLink.Text <> "" Then
            Link.Modifica(TXT_CodLink.Text)
        Else
            Link.Inserisci()
        End If
        Link = Nothing
        ConMysql.Close()
        If Err.Number = 0 Then MsgBox("Salvataggio effettuato con successo", MsgBoxStyle.Information, "Link")
        ' Clearing the code here makes the next save an insert unless a record is picked again.
        Annulla()

    End Sub
    Private Sub Lista()
        If Connect() = False Then Exit Sub
        Dim FRM_L As New FRM_Lista
        Dim Link As New CLS_Link(ConMysql)
        Link.CaricaLista(FRM_L.ListView1, Me, "")
        FRM_L.ShowDialog()
        If FRM_L.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Indirizzo.Enabled = True
            TXT_Descrizione.Enabled = True
            TXT_Indirizzo.Focus()
            ' The dialog's selected description fills the address field, and its sub-item fills
            ' the description field.
            TXT_Indirizzo.Text = FRM_L.Descrizione_Selezionata
            TXT_CodLink.Text = FRM_L.Codice_Selezionato
            TXT_Descrizione.Text = FRM_L.DescrizioneSub1
            SettaToolbar(False, True, True, True, True, True)
        End If
        Link = Nothing
        ConMysql.Close()
        FRM_L.Dispose()
    End Sub
    ''' <summary>
    ''' Buttons 2 and 6 are never changed here.
    ''' </summary>
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)

        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = salva
        ToolBar1.Buttons(3).Enabled = lista
        ToolBar1.Buttons(4).Enabled = stampa
        ToolBar1.Buttons(5).Enabled = annulla
        ToolBar1.Buttons(7).Enabled = cancella

    End Sub


    Private Sub FRM_CategoriaMerceologica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The UI culture changes only when nameCult differs from it-IT.
        If nameCult <> "it-IT" Then
            Dim culture As New System.Globalization.CultureInfo(nameCult)

            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        ' The form starts idle: only New, List and Cancel are enabled, and the fields stay locked.
        SettaToolbar(True, False, True, False, True, False)
        TXT_Indirizzo.Enabled = False
        TXT_Descrizione.Enabled = False
    End Sub
    Private Sub Traduci()

    End Sub
End Class
