Imports System.Data.OleDb

Public Class FRM_Sicurezza
    ''' <summary>
    ''' Holds the general settings only while they are being loaded or saved; it is set to Nothing
    ''' after loading.
    ''' </summary>
    Private ObjSicurezza As CLS_Sicurezza
    Private ObjSicurezzaRighe As CLS_SicurezzaRighe
    Private Conn As New OleDbConnection

    ''' <summary>
    ''' Reuses the single Conn for every call and reports any failure as False after a message box.
    ''' Conn must be closed between calls, because an open OleDbConnection cannot have its
    ''' connection string changed or be opened again, so each caller closes it in a Finally block.
    ''' </summary>
    Private Function Connect() As Boolean
        Try
            Conn.ConnectionString = strConn
            Conn.Open()
            Return True
        Catch Myerror As Exception
            MsgBox("Errore nella connessione alla base dati")
            Return False
        End Try
    End Function

    Private Sub CMD_ListaAnagrafiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaAnagrafiche.Click
        Dim objFrmLista As New FRM_Lista()
        Dim objCAnagrafiche As New CLS_Anagrafiche

        ' Fills the list form with the registry entries before it is shown as a modal dialog.
        Call objCAnagrafiche.CaricaListaAnagrafiche(objFrmLista.ListView1, objFrmLista, False, False, False, False, False, False, False, False)
        objFrmLista.ShowDialog()

        If objFrmLista.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Anagrafiche.Text = objFrmLista.Descrizione_Selezionata
            TXT_CodAnagrafiche.Text = objFrmLista.Codice_Selezionato

            ' Per-user settings are loaded only after the user confirms a choice; a cancelled
            ' dialog leaves the fields untouched.
            If Not Connect() Then Exit Sub

            Try
            ObjSicurezzaRighe = New CLS_SicurezzaRighe(Conn)
            Call ObjSicurezzaRighe.CercaImpostazioni(objFrmLista.Codice_Selezionato)
            Call CaricaVariabiliSicurezzaRIghe()
            ObjSicurezzaRighe = Nothing
            Finally
                Conn.Close()
            End Try
        End If

        ' Runs whether or not an entry was chosen, so the list's connection is always released.
        Call objCAnagrafiche.ChiudiCOnnessione()
        objCAnagrafiche = Nothing
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Toolbar buttons are told apart by their Tag; any other tag does nothing.
        Select Case e.Button.Tag
            Case "Esc"
                Me.Close()

            Case "Salva"
                Call Salva()
        End Select
    End Sub

    Private Sub Salva()
        ' Controllo currently always returns True, so saving goes on to the connection step.
        If Not Controllo() Then Exit Sub

        If Not Connect() Then Exit Sub

        Try
        ObjSicurezza = New CLS_Sicurezza(Conn)
        ObjSicurezzaRighe = New CLS_SicurezzaRighe(Conn)

        ' The object's properties are filled from the checkboxes before the delete and insert
        ' calls use it.
        Call SalvaVariabiliSicurezza()

        Call ObjSicurezza.Cancella()
        Call ObjSicurezza.Inserisci()

        ' Per-user rows are written only when a user code is present, and they are deleted by that
        ' code before the insert.
        If TXT_CodAnagrafiche.Text <> "" Then
            Call SalvaVariabiliSicurezzaRighe()

            Call ObjSicurezzaRighe.Cancella(TXT_CodAnagrafiche.Text)
            Call ObjSicurezzaRighe.Inserisci()
        End If

        Finally
            Conn.Close()
        End Try
        ' Reached only when the block ends without an exception. If an exception is thrown, the
        ' Finally still closes the connection, but the exception propagates and the message is
        ' skipped.
        MsgBox("Impostazioni salvate Correttamente", MsgBoxStyle.Information, "Impostazioni")
    End Sub

    Private Sub SalvaVariabiliSicurezza()
        With ObjSicurezza
            .LoginSuAmministrazione = CHK_LoginAmministrazione.Checked
            .LoginSuAvvio = CHK_PassAvvioGesionale.Checked
        End With
    End Sub

    Private Sub SalvaVariabiliSicurezzaRighe()
        With ObjSicurezzaRighe
            .RcodUtente = TXT_CodAnagrafiche.Text
            .TipoUtente = CBB_TipoUtente.Text
            .NegaAvviaAnagrafiche = CHK_NegaAvviaAnagrafiche.Checked
            .NegaAvviaArticoli = CHK_NegaAvviaArticoli.Checked
        End With
    End Sub

    Private Sub CaricaVariabiliSicurezza()
        With ObjSicurezza
            CHK_LoginAmministrazione.Checked = .LoginSuAmministrazione
            CHK_PassAvvioGesionale.Checked = .LoginSuAvvio
        End With
    End Sub

    Private Sub CaricaVariabiliSicurezzaRIghe()
        With ObjSicurezzaRighe
            CBB_TipoUtente.Text = .TipoUtente
            CHK_NegaAvviaAnagrafiche.Checked = .NegaAvviaAnagrafiche
            CHK_NegaAvviaArticoli.Checked = .NegaAvviaArticoli
        End With
    End Sub

    Private Function Controllo() As Boolean
        Controllo = True
    End Function

    Private Sub FRM_Impostazioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' For any culture other than Italian, the UI culture of the current thread is switched
        ' before Traduci runs. The settings are loaded after that either way.
        If nameCult <> "it-IT" Then
            Dim MioCultureInfo As System.Globalization.CultureInfo = _
            New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture _
            = New System.Globalization.CultureInfo(nameCult)

            Call Traduci()
        End If

        Call CaricaImpostazioni()
    End Sub

    Private Sub CaricaImpostazioni()
        If Not Connect() Then Exit Sub

        Try
        ObjSicurezza = New CLS_Sicurezza(Conn)
        Call ObjSicurezza.CercaImpostazioni()

        ' Copies the stored values into the checkboxes while the object is still alive, before it
        ' is released below.
        Call CaricaVariabiliSicurezza()

        Finally
            Conn.Close()
        End Try
        ObjSicurezza = Nothing
    End Sub

    Private Sub Traduci()
    End Sub

End Class
