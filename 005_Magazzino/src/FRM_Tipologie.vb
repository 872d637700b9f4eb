' Creates, edits and deletes typology records from a form whose toolbar buttons pick the action by
' their Tag string. Each action makes its own CLS_Tipologie object, calls it, and closes its
' connection before dropping it. The code box sets the mode: when empty a save inserts, and when
' filled from the list dialog a save updates that record and Cancella can delete it. SettaToolbar
' switches the enabled buttons as the form moves between idle, new and loaded states.
Imports System.Globalization
Imports System.Threading
Public Class FRM_Tipologie
    ''' <summary>
    ''' A Tag matching none of these cases does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Select Case e.Button.Tag
            Case "Salva"
                Call Salva()
            Case "Lista"
                Call Lista()
            Case "Cancella"

                Call Cancella()
            Case "Esc"
                Me.Close()
            Case "Annulla"
                Call Annulla()
            Case "Nuovo"
                Call Nuovo()
        End Select
    End Sub
    Private Sub Nuovo()
        TXT_Tipologia.Enabled = True
        TXT_Tipologia.Focus()
        SettaToolbar(False, True, True, False, True, True, False)
    End Sub
    ''' <summary>
    ''' Returns the form to its idle state: both boxes cleared, description locked, Salva and
    ''' Cancella disabled.
    ''' </summary>
    Private Sub Annulla()
        TXT_Tipologia.Text = ""
        TXT_CodTipologia.Text = ""
        TXT_Tipologia.Enabled = False
        SettaToolbar(True, False, True, False, True, True, False)


    End Sub
    ''' <summary>
    ''' Deletes the record whose code is in the code box, then resets the form.
    ''' </summary>
    Private Sub Cancella()

        Dim [LIB] As New CLS_Tipologie

        [LIB].Cancella(TXT_CodTipologia.Text)
        [LIB].ChiudiConnessione()
        [LIB] = Nothing
        If Err.Number = 0 Then
            MsgBox("Cancellazione eseguita con Successo", MsgBoxStyle.Information, "Tipologie")
        End If

        Call Annulla()
    End Sub
    ''' <summary>
    ''' An empty code box inserts the description as a new record; otherwise the record with that
    ''' code is updated.
    ''' </summary>
    Private Sub Salva()

        Dim [Lib] As New CLS_Tipologie

        [Lib].DescTipologia = TXT_Tipologia.Text
        If TXT_CodTipologia.Text = "" Then
            [Lib].Inserisci()

        Else
            [Lib].Modifica(TXT_CodTipologia.Text)
        End If
        [Lib].ChiudiConnessione()
        [Lib] = Nothing

        MsgBox("salvataggio eseguito con Successo", MsgBoxStyle.Information, "Tipologie")
        ' Only an insert clears the form; after an update the loaded record stays on screen.
        If TXT_CodTipologia.Text = "" Then Call Annulla()
    End Sub
    ''' <summary>
    ''' Fills the dialog's ListView before showing it modally; on OK the chosen code is loaded, so
    ''' the next save updates it.
    ''' </summary>
    Private Sub Lista()

        Dim FRMDialogLista As New FRM_Lista
        Dim [LIB] As New CLS_Tipologie
        [LIB].Caricalista(FRMDialogLista.ListView1, Me)

        FRMDialogLista.ShowDialog()

        If FRMDialogLista.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Tipologia.Enabled = True
            TXT_Tipologia.Focus()

            TXT_Tipologia.Text = FRMDialogLista.Descrizione_Selezionata
            TXT_CodTipologia.Text = FRMDialogLista.Codice_Selezionato
            SettaToolbar(False, True, True, True, True, True, True)

        End If
        ' Runs whether the user confirmed or cancelled the dialog.
        [LIB].ChiudiConnessione()
        [LIB] = Nothing
        FRMDialogLista.Dispose()

    End Sub
    ''' <summary>
    ''' Each flag maps to a fixed button index; positions 2 and 7 are never changed here.
    ''' </summary>
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)

        Me.ToolBar1.Buttons.Item(0).Enabled = Nuovo
        Me.ToolBar1.Buttons.Item(1).Enabled = salva
        Me.ToolBar1.Buttons.Item(3).Enabled = lista
        Me.ToolBar1.Buttons.Item(4).Enabled = Modifica
        Me.ToolBar1.Buttons.Item(5).Enabled = stampa
        Me.ToolBar1.Buttons.Item(6).Enabled = annulla
        Me.ToolBar1.Buttons.Item(8).Enabled = cancella
    End Sub

    Private Sub FRM_CategoriaMerceologica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Texts are translated only for cultures other than it-IT.
        If nameCult <> "it-IT" Then


            Dim ci As New CultureInfo(nameCult)


            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)


            Call Traduci()
        End If
        Call SettaToolbar(True, False, True, False, True, True, False)
        TXT_Tipologia.Enabled = False

    End Sub

    Private Sub Traduci()
        LBL_Tipologia.Text = My.Resources._FRM_Supercategorie.Descrizione
        Me.ToolBarButton1.Text = My.Resources._FRM_Supercategorie.Nuovo
        Me.ToolBarButton2.Text = My.Resources._FRM_Supercategorie.Salva
        Me.ToolBarButton4.Text = My.Resources._FRM_Supercategorie.Lista
        Me.ToolBarButton9.Text = My.Resources._FRM_Supercategorie.Cancella
        Me.ToolBarButton10.Text = My.Resources._FRM_Supercategorie.Esc
        Me.Text = My.Resources._FRM_Supercategorie.Supercategorie
        ' Overrides the label text set at the start of the method.
        LBL_Tipologia.Text = My.Resources._FRM_Tipologie.Tipologia
    End Sub

End Class
