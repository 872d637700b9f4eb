' Maintains warehouse positions (a description plus notes) through a toolbar form. The
' ToolBar1.ButtonClick handler routes each button by its Tag to Nuovo, Salva, Lista, Modifica,
' Cancella, Annulla, Stampa or closing the form. Each operation creates its own
' CLS_PosizioneMagazzino for data access. The form keeps state only in its text boxes and the
' public CodPosizione field. Salva inserts or updates depending on whether TXT_CodPosizione is
' empty, which Lista and Cerca fill and Annulla clears.
Imports System.data
Imports System.Data.OleDb
Public Class FRM_PosizioneMagazzino
    ''' <summary>
    ''' Set by the caller before the form loads. A value other than 0 makes the Load handler call
    ''' Cerca to show that position. A Long of 0 compares equal to Nothing, so 0 means no search.
    ''' </summary>
    Public CodPosizione As Long
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)


    End Sub
    Private Sub Stampa()
    End Sub
    Private Sub Modifica()
        ' An empty code means no record is loaded, so there is nothing to update, and CLng would
        ' fail on empty text.
        If Me.TXT_CodPosizione.Text = "" Then Exit Sub

        Dim objPosizione As New CLS_PosizioneMagazzino(True)
        objPosizione.Descrizione = Me.TXT_PosizioneMagazzino.Text
        objPosizione.NotePosizione = Me.TXT_NotePosizione.Text
        ' The code box is converted with CLng and used as the key, while the two properties set
        ' above carry the new values.
        objPosizione.Modifica(CLng(Me.TXT_CodPosizione.Text))
        objPosizione = Nothing
        ' The success message is shown only when Err.Number is 0.
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_PosizioneMagazzino.ModificaeseguitaconSuccesso, vbInformation, "Posiizoni Magazzino")
        End If
        ' Annulla empties all three boxes, so after an update the form is back in its blank state.
        Annulla()
        DisabilitaCampi()
        SettaToolbar(True, False, True, True, False, False, False)

    End Sub

    ''' <summary>
    ''' The text boxes are left as they are. If TXT_CodPosizione still holds a code, the next Salva
    ''' updates that record instead of inserting.
    ''' </summary>
    Private Sub Nuovo()
        AbilitaCampi()
        Me.TXT_PosizioneMagazzino.Focus()
        SettaToolbar(False, True, True, False, True, True, False)


    End Sub
    ''' <summary>
    ''' With TXT_CodPosizione emptied, the next Salva takes the insert branch.
    ''' </summary>
    Private Sub Annulla()
        Me.TXT_PosizioneMagazzino.Text = ""
        Me.TXT_CodPosizione.Text = ""
        Me.TXT_NotePosizione.Text = ""
        DisabilitaCampi()
        SettaToolbar(True, False, True, False, True, True, False)


    End Sub
    Private Sub Cancella()

        ' Same guard as Modifica: without a loaded code there is no record to delete.
        If Me.TXT_CodPosizione.Text = "" Then Exit Sub

        Dim objPosizione As New CLS_PosizioneMagazzino(True)
        objPosizione.Cancellaposizione(CLng(Me.TXT_CodPosizione.Text))
        objPosizione = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_PosizioneMagazzino.CancellazioneeseguitaconSuccesso, vbInformation, "Posiizoni Magazzino")

        End If
        ' Annulla, called next, sets the toolbar again with its own flags, so those flags are the
        ' ones left in place.
        SettaToolbar(True, False, True, True, False, False, False)
        Annulla()
        DisabilitaCampi()

    End Sub
    Private Sub Salva()

        ' Validation runs first, so an empty description blocks both insert and update.
        If controllo() = False Then Exit Sub
        ' A filled code box means a record was loaded by Lista or Cerca, so Modifica performs an
        ' update with its own object.
        If Me.TXT_CodPosizione.Text <> "" Then
            Modifica()
        Else
            Dim objPosizione As New CLS_PosizioneMagazzino(True)
            objPosizione.Descrizione = Me.TXT_PosizioneMagazzino.Text
            objPosizione.NotePosizione = Me.TXT_NotePosizione.Text
            ' The insert takes no key, and the new code is not read back, because the form is
            ' cleared right after.
            objPosizione.InserisciPosizionea()
            objPosizione = Nothing
            If Err.Number = 0 Then
                MsgBox(My.Resources._FRM_PosizioneMagazzino.Inserimentoeffettuatoconsuccesso, MsgBoxStyle.Information, "Posizioni" & _
                " Magazzino")
            End If
            Annulla()
            ' This replaces the flags just set by Annulla.
            SettaToolbar(True, False, True, False, False, False, False)


            DisabilitaCampi()
        End If

    End Sub
    Private Function controllo() As Boolean
        Dim descrizione As String


        ' Trim makes a description of only spaces count as empty: "   " becomes "", which shows
        ' the message, moves focus back and returns False.
        descrizione = Trim(Me.TXT_PosizioneMagazzino.Text)
        If descrizione = "" Then
            MsgBox(My.Resources._FRM_PosizioneMagazzino.AttenzioneInserireDescrizionePosizione, MsgBoxStyle.Critical, "Posisioni Magazzino")
            Me.TXT_PosizioneMagazzino.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub Lista()

        Dim objListaFRM As New FRM_Lista
        Dim objListaposizionimagazzino As New CLS_PosizioneMagazzino(True)
        ' The list view is filled before ShowDialog so that the dialog opens already populated.
        objListaposizionimagazzino.CaricaListaPosizioniMagazzino(objListaFRM.ListView1, Me, "")
        objListaFRM.ShowDialog()

        ' Only an OK result copies the selection, so cancelling the dialog leaves the current
        ' fields untouched.
        If objListaFRM.DialogResult = DialogResult.OK Then
            Me.TXT_PosizioneMagazzino.Enabled = True
            Me.TXT_PosizioneMagazzino.Focus()

            Me.TXT_PosizioneMagazzino.Text = objListaFRM.Descrizione_Selezionata
            Me.TXT_CodPosizione.Text = objListaFRM.Codice_Selezionato
            ' The notes come from the list form's DescrizioneSub1.
            Me.TXT_NotePosizione.Text = objListaFRM.DescrizioneSub1
            SettaToolbar(False, False, True, True, True, True, True)

            DisabilitaCampi()

        End If
        ' Dispose is called after the selected values have been read, because a form shown with
        ' ShowDialog is not disposed when it closes.
        objListaFRM.Dispose()

    End Sub
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)


    End Sub

    Private Sub FRM_PosizioneMagazzino_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' For it-IT the texts set in the designer are kept. Any other culture first sets the
        ' thread's UI culture, so that Traduci reads the resources for that culture.
        If nameCult <> "it-IT" Then
            Dim _nameCult As New Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        SettaToolbar(True, False, True, False, True, True, False)
        DisabilitaCampi()
        ' A CodPosizione of 0 equals Nothing here, so only a nonzero code loads a record.
        If CodPosizione <> Nothing Then
            Cerca()
        End If
    End Sub
    Private Sub DisabilitaCampi()

    End Sub
    Private Sub AbilitaCampi()

    End Sub
    Private Sub Cerca()


        Dim posMag As CLS_PosizioneMagazzino = New CLS_PosizioneMagazzino(True)
        ' CercaPosizione fills the Descrizione and NotePosizione properties that are read below.
        posMag.CercaPosizione(CodPosizione)

        With posMag
            ' The code box is filled from CodPosizione, so a later Salva updates this record.
            Me.TXT_CodPosizione.Text = CodPosizione
            Me.TXT_NotePosizione.Text = .NotePosizione
            Me.TXT_PosizioneMagazzino.Text = .Descrizione
        End With
        posMag = Nothing


    End Sub
    Private Sub ToolBar1_ButtonClick_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs)

    End Sub
    ''' <summary>
    ''' Resources are resolved through the current UI culture, so this must run after Load sets that
    ''' culture.
    ''' </summary>
    Private Sub Traduci()
        Me.StatusBar1.Font = New System.Drawing.Font(My.Resources._FRM_PosizioneMagazzino.MicrosoftSansSerif, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Text = My.Resources._FRM_PosizioneMagazzino.Posizione
        Me.Label2.Text = My.Resources._FRM_PosizioneMagazzino.NotePosizione
        Me.ToolBarButton1.Text = My.Resources._FRM_PosizioneMagazzino.Nuovo
        Me.ToolBarButton2.Text = My.Resources._FRM_PosizioneMagazzino.Salva
        Me.ToolBarButton4.Text = My.Resources._FRM_PosizioneMagazzino.Lista
        Me.ToolBarButton5.Text = My.Resources._FRM_PosizioneMagazzino.Modifica
        Me.ToolBarButton6.Text = My.Resources._FRM_PosizioneMagazzino.Stampa
        Me.ToolBarButton7.Text = My.Resources._FRM_PosizioneMagazzino.Annulla
        Me.ToolBarButton9.Text = My.Resources._FRM_PosizioneMagazzino.Cancella
        Me.ToolBarButton10.Text = My.Resources._FRM_PosizioneMagazzino.Esci
        Me.Text = My.Resources._FRM_PosizioneMagazzino.PosizioneMagazzino
    End Sub
    Private Sub ToolBar1_ButtonClick_2(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        ' The Tag is compared with fixed strings; a button whose Tag matches none of them does
        ' nothing, and "Esc" closes the form.
        Dim strButtonTag As Object = e.Button.Tag

        If strButtonTag = "Salva" Then
            Salva()
        Else
            If strButtonTag = "Lista" Then
                Lista()
            Else
                If strButtonTag = "Cancella" Then
                    Cancella()
                Else
                    If strButtonTag = "Esc" Then
                        Me.Close()
                    Else
                        If strButtonTag = "Annulla" Then
                            Annulla()
                        Else
                            If strButtonTag = "Nuovo" Then
                                Nuovo()
                            Else
                                If strButtonTag = "Modifica" Then
                                    Modifica()
                                Else
                                    If strButtonTag = "Stampa" Then
                                        Stampa()
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If


    End Sub

End Class
