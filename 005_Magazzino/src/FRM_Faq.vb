' Lets the user create, edit, look up and delete FAQ entries, each a question and an answer with a
' numeric code. Toolbar clicks are routed by button Tag to the handler routines. Those routines
' open the shared connection through Connect, hand it to a CLS_Faq object and close it in a
' Finally block. SettaToolbar enables buttons to match the editing state, so updating and deleting
' are offered only after an entry has been picked in the list dialog, which fills in the code box.
Imports MySql.Data.MySqlClient
Imports System.Globalization
Imports System.Threading
Imports System.Resources
Public Class FRM_Faq
    ''' <summary>
    ''' One connection object serves every operation; each routine reopens it through Connect and
    ''' closes it before returning.
    ''' </summary>
    Dim ConMysql As New MySqlConnection
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Tags are compared as strings, so a button whose Tag matches no case does nothing.
        Dim A = e.Button.Tag
        Select Case A
            Case "Salva"
                Salva()
            Case "Lista"
                Lista()
            Case "Cancella"
                Cancella()
            Case "Esc"
                Close()
            Case "Annulla"
                Annulla()
            Case "Nuovo"
                Nuovo()
        End Select
    End Sub
    Private Sub Nuovo()
        TXT_Domanda.Enabled = True
        TXT_Risposta.Enabled = True
        TXT_Domanda.Focus()
        ' Enables Salva, Lista and Annulla but not Nuovo, so the new entry can only be saved or
        ' abandoned.
        SettaToolbar(False, True, True, False, True, False)
    End Sub
    Private Sub Annulla()
        TXT_Domanda.Text = ""
        TXT_CodFaq.Text = ""
        TXT_Risposta.Text = ""
        TXT_Domanda.Enabled = False
        TXT_Risposta.Enabled = False
        ' Returns to the idle state set on Load, where only Nuovo, Lista and Annulla stay enabled.
        SettaToolbar(True, False, True, False, True, False)
    End Sub
    Private Sub Cancella()
        If Not Connect() Then
            Exit Sub
        End If
        Dim NewFaq As New CLS_Faq(ConMysql)
        Try
            ' CLng needs a numeric code; the Cancella button is enabled only after a list
            ' selection has filled TXT_CodFaq.
            NewFaq.Cancella(CLng(TXT_CodFaq.Text))
        Finally
            ConMysql.Close()
        End Try
        NewFaq = Nothing

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_Faq.CancellazioneeseguitaconSuccesso, MsgBoxStyle.Information, "Faq")
        End If
        Annulla()
    End Sub

    Private Sub Salva()
        If Not Connect() Then
            Exit Sub
        End If
        Dim NewFaq As New CLS_Faq(ConMysql)
        NewFaq.Domanda = TXT_Domanda.Text
        NewFaq.Risposta = TXT_Risposta.Text
        Try
            ' An empty code box means the entry has never been saved, so it is inserted; otherwise
            ' the row with that code is updated.
            If Not TXT_CodFaq.Text = "" Then
                NewFaq.Modifica(CLng(TXT_CodFaq.Text))
            Else
                NewFaq.Inseriscia()
            End If
        Finally
            ConMysql.Close()
        End Try
        NewFaq = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_Faq.Salvataggioeffettuatoconsuccesso, MsgBoxStyle.Information, "Faq")
        End If
        Annulla()
    End Sub
    Private Sub Lista()
        If Not Connect() Then
            Exit Sub
        End If
        Dim FRM As New FRM_Lista
        Try
            Dim NewFaq As New CLS_Faq(ConMysql)
            ' The list is loaded while the connection is open, and the connection stays open until
            ' the dialog closes and the Finally block runs.
            NewFaq.CaricaLista(FRM.ListView1, Me, "")
            FRM.ShowDialog()
            If FRM.DialogResult = Windows.Forms.DialogResult.OK Then
                TXT_Domanda.Enabled = True
                TXT_Risposta.Enabled = True

                TXT_Domanda.Focus()
                TXT_Domanda.Text = FRM.Descrizione_Selezionata
                TXT_CodFaq.Text = FRM.Codice_Selezionato
                TXT_Risposta.Text = FRM.DescrizioneSub1
                SettaToolbar(False, True, True, True, True, True)
            End If
        Finally
            FRM.Dispose()
            ConMysql.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Buttons are addressed by position, so the toolbar order must keep these indices 0, 1, 3, 4,
    ''' 5 and 7; positions 2 and 6 are never changed here.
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
		' Italian is the default text; for any other culture the UI culture is switched first, so
		' Traduci reads the matching localized resources.
		If Not nameCult = "it-IT" Then
			Dim NewCul As New CultureInfo(nameCult)
			Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
			Traduci()
		End If
        SettaToolbar(True, False, True, False, True, False)
        TXT_Domanda.Enabled = False
        TXT_Risposta.Enabled = False
    End Sub
    ''' <summary>
    ''' When the connection fails, shows a message and returns False, and callers then exit without
    ''' touching the data.
    ''' </summary>
    Private Function Connect() As Boolean
        Dim Conn As New CLS_Connessioni
        Dim StrConn As String = Conn.ConnMysql
        Conn = Nothing
        Try
            ConMysql.ConnectionString = StrConn
            ConMysql.Open()
            Return True
        Catch ex As Exception
            MsgBox(My.Resources._FRM_Faq.Errorenellaconnessionealserver)
            Return False
        End Try

    End Function
	Private Sub Traduci()
		ToolBarButton1.Text = My.Resources._FRM_Faq.Nuovo
		ToolBarButton2.Text = My.Resources._FRM_Faq.Salva
		ToolBarButton7.Text = My.Resources._FRM_Faq.Annulla
		ToolBarButton9.Text = My.Resources._FRM_Faq.Cancella
		Label1.Text = My.Resources._FRM_Faq.Domanda
		Label2.Text = My.Resources._FRM_Faq.Risposta
    End Sub
End Class
