''' <summary>
''' Edits one payment-mode record: a description, a code and a number of delay days. Toolbar clicks
''' are dispatched to private actions. Each action creates its own CLS_ModalitaPagamento with True,
''' calls one data method and closes the connection, so no data object outlives a call. The text
''' boxes carry the record between actions: an empty code box makes Salva insert, a filled one makes
''' it update that code. Setting CodPagamento before the form loads opens that record; leaving it at
''' zero starts a blank entry.
''' </summary>
Public Class FRM_ModalitaPagamento
    Public CodPagamento As Long
#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub
#End Region
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' The dispatch uses each button's Tag, not its position; a Tag that matches none of the
        ' cases does nothing.
        Select Case e.Button.Tag
            Case "Salva"
                Salva()
            Case "Lista"
                Lista()
            Case "Cancella"
                Cancella()
            Case "Esc"
                Me.Close()
            Case "Annulla"
                Annulla()
            Case "Nuovo"
                Nuovo()
        End Select
    End Sub
    Private Sub Nuovo()
        ' Annulla empties the code box, so the next Salva after Nuovo inserts rather than updates.
        Annulla()
        TXT_ModalitaPagamento.Enabled = True
        TXT_GiorniRitardo.Enabled = True
        TXT_ModalitaPagamento.Focus()
        SettaToolbar(False, True, True, False, True, True, False)
    End Sub
    Private Sub Annulla()
        TXT_ModalitaPagamento.Text = ""
        TXT_CodPagamento.Text = ""
        TXT_GiorniRitardo.Text = ""
        SettaToolbar(True, False, True, False, True, True, False)
    End Sub
    Private Sub Cancella()
        Dim ModalitaPagamento As CLS_ModalitaPagamento

        ' With no record loaded there is nothing to delete. After a delete the form is reset
        ' through Nuovo.
        If TXT_CodPagamento.Text = "" Then Exit Sub
        ModalitaPagamento = New CLS_ModalitaPagamento(True)
        ModalitaPagamento.Cancellaposizione(TXT_CodPagamento.Text)
        ModalitaPagamento.ChiudiConnessione()
        ModalitaPagamento = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_ModalitaPagamento.CancellazioneeseguitaconSuccesso, MsgBoxStyle.Information, "Posiizoni Magazzino")
        End If
        Nuovo()
    End Sub
    Private Sub Salva()
        Dim ModalitaPagamento As CLS_ModalitaPagamento

        ' Validation must pass before any connection is opened.
        If Not controllo() Then Exit Sub
        ModalitaPagamento = New CLS_ModalitaPagamento(True)
        ModalitaPagamento.ModalitaPagamento = TXT_ModalitaPagamento.Text
        ' A blank delay is stored as 0; otherwise the text is converted on assignment, e.g. "30"
        ' gives 30.
        If TXT_GiorniRitardo.Text = "" Then
            ModalitaPagamento.GiorniRitardo = 0
        Else
            ModalitaPagamento.GiorniRitardo = TXT_GiorniRitardo.Text
        End If
        ' An empty code means the record was never saved or was just cleared, so it is inserted;
        ' otherwise the row with that code is updated.
        If TXT_CodPagamento.Text = "" Then
            ModalitaPagamento.InserisciModalitaPagamentoa()
        Else
            ModalitaPagamento.Modifica(TXT_CodPagamento.Text)
        End If
        ModalitaPagamento.ChiudiConnessione()
        ModalitaPagamento = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_ModalitaPagamento.Salvataggioeffettuatoconsuccesso, MsgBoxStyle.Information, "Posizioni Magazzino")
        End If
        Nuovo()
    End Sub
    ''' <summary>
    ''' Trim makes a description of only spaces count as blank. On failure the offending box gets
    ''' focus; for the delay its whole text is selected, so typing replaces it.
    ''' </summary>
    Private Function controllo() As Boolean
        If Trim(TXT_ModalitaPagamento.Text) = "" Then
            MsgBox(My.Resources._FRM_ModalitaPagamento.AttenzioneInserireModalitaPagamentoModalitaPagamento, MsgBoxStyle.Critical, "Posisioni Magazzino")
            TXT_ModalitaPagamento.Focus()
            Return False
        End If
        ' The delay may be blank or numeric: "" and "12" pass, "abc" fails.
        If Not IsNumeric(TXT_GiorniRitardo.Text) And TXT_GiorniRitardo.Text <> "" Then
            MsgBox(My.Resources._FRM_ModalitaPagamento.AttenzioneinserirevalorenumericopergiorniRitardo, MsgBoxStyle.Critical, "ModalitaPagamento")
            TXT_GiorniRitardo.Focus()
            TXT_GiorniRitardo.SelectionStart = 0
            TXT_GiorniRitardo.SelectionLength = Len(TXT_GiorniRitardo.Text)

            Return False
        End If
        Return True
    End Function
    Private Sub Lista()
        Dim FRM As New FRM_Lista, ModalitaPagamento As CLS_ModalitaPagamento
        ' The list is filled and the connection closed before the modal dialog opens, so no
        ' connection is held while the user chooses.
        ModalitaPagamento = New CLS_ModalitaPagamento(True)
        ModalitaPagamento.CaricaListaModalitaPagamento(FRM.ListView1, Me, "")
        ModalitaPagamento.ChiudiConnessione()
        ModalitaPagamento = Nothing
        FRM.ShowDialog()
        If FRM.DialogResult = DialogResult.OK Then
            ' On OK the chosen description, code and DescrizioneSub1 fill the boxes; because the
            ' code box is now set, a later Salva updates this record.
            TXT_ModalitaPagamento.Enabled = True
            TXT_ModalitaPagamento.Focus()
            TXT_ModalitaPagamento.Text = FRM.Descrizione_Selezionata
            TXT_CodPagamento.Text = FRM.Codice_Selezionato
            TXT_GiorniRitardo.Text = FRM.DescrizioneSub1
            SettaToolbar(False, False, True, True, True, True, True)
        End If
        FRM.Dispose()
    End Sub
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)

    End Sub

    Private Sub FRM_ModalitaPagamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim nfoAreaCorrente As System.Globalization.CultureInfo
        ' CurrentUICulture must be set before Traduci, because My.Resources lookups use the
        ' thread's UI culture.
        If nameCult <> "it-IT" Then
            nfoAreaCorrente = New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        ' A nonzero CodPagamento loads that record; zero starts a new entry.
        If CodPagamento <> 0 Then
            Cerca()
        Else
            Nuovo()

        End If
    End Sub


    ''' <summary>
    ''' Writes the form's window handle as text to a file whose path comes from resources, replacing
    ''' any existing file.
    ''' </summary>
    Private Sub ScriviHandle()
        Dim Scrittore As System.IO.StreamWriter
        Scrittore = System.IO.File.CreateText(My.Resources._FRM_ModalitaPagamento.logPointtxt)

        Scrittore.WriteLine(Me.Handle.ToString)
        Scrittore.Close()
    End Sub
    Private Sub Cerca()
        Dim ModalitaPagamento As CLS_ModalitaPagamento
        ModalitaPagamento = New CLS_ModalitaPagamento(True)
        ModalitaPagamento.CercaModalitaPagamento(CodPagamento)
        With ModalitaPagamento
            ' The code box is filled from the public field, so a later Salva updates this same
            ' record.
            TXT_CodPagamento.Text = CodPagamento
            TXT_GiorniRitardo.Text = .GiorniRitardo
            TXT_ModalitaPagamento.Text = .ModalitaPagamento
        End With
        ModalitaPagamento.ChiudiConnessione()
        ModalitaPagamento = Nothing
    End Sub

    Private Sub TXT_GiorniRitardo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_GiorniRitardo.TextChanged
        ' This check runs on every text change, so a blank box is allowed. Non-numeric text brings
        ' up the message at once and selects all the text.
        If TXT_GiorniRitardo.Text = "" Then Exit Sub
        If Not IsNumeric(TXT_GiorniRitardo.Text) Then
            MsgBox(My.Resources._FRM_ModalitaPagamento.AttenzioneinserirevalorenumericopergiorniRitardo, MsgBoxStyle.Critical, "ModalitaPagamento")
            TXT_GiorniRitardo.Focus()
            TXT_GiorniRitardo.SelectionStart = 0
            TXT_GiorniRitardo.SelectionLength = Len(TXT_GiorniRitardo.Text)
        End If
    End Sub

    Private Sub Traduci()
        ToolBarButton1.Text = My.Resources._FRM_ModalitaPagamento.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_ModalitaPagamento.Salva
        ToolBarButton4.Text = My.Resources._FRM_ModalitaPagamento.Lista
        ToolBarButton5.Text = My.Resources._FRM_ModalitaPagamento.Modifica
        ToolBarButton6.Text = My.Resources._FRM_ModalitaPagamento.Stampa
        ToolBarButton7.Text = My.Resources._FRM_ModalitaPagamento.Annulla
        ToolBarButton9.Text = My.Resources._FRM_ModalitaPagamento.Cancella
        ToolBarButton10.Text = My.Resources._FRM_ModalitaPagamento.Esc
        ' The status bar font is rebuilt from a resource font name at 8.25 point bold, so the
        ' culture's resources can change the typeface.
        StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_ModalitaPagamento.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_ModalitaPagamento.ModalitaPagamento
        Label2.Text = My.Resources._FRM_ModalitaPagamento.GirniRitardo
        Me.Text = My.Resources._FRM_ModalitaPagamento.ModalitaPagamentoMagazzino
    End Sub
End Class
