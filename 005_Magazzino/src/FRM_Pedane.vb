' Maintains pedana records through a form whose toolbar dispatches to actions by each button's Tag
' string. Lista fills FRM_Lista through CLS_Pedane, copies the chosen code into both CodPedana and
' TXT_CodPedana, and then Cerca reloads every field from that class. Salva validates with
' controllo, then inserts a new record when TXT_CodPedana is empty and otherwise delegates to
' Modifica. A caller may set CodPedana before showing the form so that Load fills the fields at
' once. Saving, editing or deleting sets DialogResult to OK, which ends a ShowDialog call and
' reports success to the caller.
Imports System.Globalization
Imports System.Threading


Public Class FRM_Pedane

    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set by the caller before Load to open on an existing record, and overwritten by Lista. Cerca
    ''' and Stampa read this field, while Salva, Modifica and Cancella read TXT_CodPedana instead.
    ''' </summary>
    Public CodPedana As Long

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Tag is compared with string literals, so a button whose Tag matches no case does
        ' nothing.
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
            Case "Modifica"
                Modifica()
            Case "Stampa"
                Stampa()
        End Select
    End Sub

    Private Sub Stampa()
        If CodPedana = 0 Then Exit Sub


    End Sub

    Private Sub Modifica()
        If TXT_CodPedana.Text = "" Then Exit Sub
        If controllo() = False Then Exit Sub
        Dim Cp As New CLS_Pedane(True)
        Cp.Descrizione = TXT_Descrizione.Text
        ' Empty Giacenza or Prezzo leaves the CLS_Pedane property at whatever value the class
        ' gives it. CDbl parses with the current culture, so under it-IT the text "12,5" becomes
        ' 12.5.
        If TXT_Giacenza.Text <> "" Then Cp.Giacenza = CDbl(TXT_Giacenza.Text)
        If TXT_Prezzo.Text <> "" Then Cp.Prezzo = CDbl(TXT_Prezzo.Text)
        Cp.NotePedana = TXT_NotePedana.Text
        Cp.Modifica(CLng(TXT_CodPedana.Text))
        Cp = Nothing
        MsgBox(My.Resources._FRM_Pedane.ModificaeseguitaconSuccesso, MsgBoxStyle.Information, "Gestione Pedane")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    ''' <summary>
    ''' Fields are enabled but not cleared, so a code left in TXT_CodPedana still sends the next
    ''' Salva to Modifica. Only Annulla empties it.
    ''' </summary>
    Private Sub Nuovo()
        Me.abilitaCampi()
        TXT_Descrizione.Focus()
        ' Flags follow the parameter order Nuovo, Salva, Lista, Modifica, Stampa, Annulla,
        ' Cancella.
        SettaToolbar(False, True, True, False, True, True, False)
    End Sub
    Private Sub abilitaCampi()
        TXT_Descrizione.Enabled = True
        TXT_Giacenza.Enabled = True
        TXT_NotePedana.Enabled = True
        TXT_Prezzo.Enabled = True
    End Sub
    Private Sub DisabilitaCampi()
        TXT_Descrizione.Enabled = False
        TXT_Giacenza.Enabled = False
        TXT_NotePedana.Enabled = False
        TXT_Prezzo.Enabled = False
    End Sub

    Private Sub Annulla()
        TXT_Descrizione.Text = ""
        ' Clearing the code is what makes the next Salva insert a record rather than update one.
        TXT_CodPedana.Text = ""
        TXT_Giacenza.Text = ""
        TXT_Prezzo.Text = ""
        TXT_NotePedana.Text = ""
        DisabilitaCampi()
        SettaToolbar(True, False, True, False, True, True, False)
    End Sub

    Private Sub Cancella()
        If TXT_CodPedana.Text = "" Then Exit Sub

        Dim CP As New CLS_Pedane(True)
        ' CLng throws if the code box holds non-numeric text.
        CP.CancellaPedana(CLng(TXT_CodPedana.Text))
        CP = Nothing
        ' The success message depends on Err.Number being 0, but DialogResult is set to OK in
        ' either case.
        If Err.Number = 0 Then MsgBox(My.Resources._FRM_Pedane.CancellazioneeseguitaconSuccesso, MsgBoxStyle.Information, "Gestione Pedane")
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Salva()
        If controllo() = False Then Exit Sub
        If TXT_CodPedana.Text <> "" Then
            ' Modifica runs controllo again before writing.
            Modifica()
        Else
            Dim CP As New CLS_Pedane(True)
            CP.Descrizione = TXT_Descrizione.Text
            If TXT_Giacenza.Text <> "" Then CP.Giacenza = CDbl(TXT_Giacenza.Text)
            If TXT_Prezzo.Text <> "" Then CP.Prezzo = CDbl(TXT_Prezzo.Text)
            CP.NotePedana = TXT_NotePedana.Text
            CP.InserisciPedana()
            CP = Nothing
            MsgBox(My.Resources._FRM_Pedane.Inserimentoeffettuatoconsuccesso, MsgBoxStyle.Information, "Gestione Pedane")
            Me.DialogResult = Windows.Forms.DialogResult.OK
        End If
    End Sub

    ''' <summary>
    ''' Checks run in a fixed order and stop at the first failure, focusing that box and selecting
    ''' its whole text. Empty Giacenza and Prezzo pass. A blank Descrizione fails even when it holds
    ''' only spaces, because it is trimmed first.
    ''' </summary>
    Private Function controllo() As Boolean
        If Trim(TXT_Descrizione.Text) = "" Then
            MsgBox(My.Resources._FRM_Pedane.AttenzioneInserireDescrizionePedana, MsgBoxStyle.Critical, "Gestione Pedane")
            TXT_Descrizione.Focus()
            Return False
        ElseIf Not IsNumeric(TXT_Giacenza.Text) And TXT_Giacenza.Text <> "" Then
            MsgBox(My.Resources._FRM_Pedane.Attenzioneinserirevalorenumericopergiacenza, MsgBoxStyle.Critical, "PEdane")
            TXT_Giacenza.Focus()
            TXT_Giacenza.SelectionStart = 0
            TXT_Giacenza.SelectionLength = Len(TXT_Giacenza.Text)
            Return False
        ElseIf Not IsNumeric(TXT_Prezzo.Text) And TXT_Prezzo.Text <> "" Then
            MsgBox(My.Resources._FRM_Pedane.AttenzioneinserirevalorenumericoperPrezzo, MsgBoxStyle.Critical, "PEdane")
            TXT_Prezzo.Focus()
            TXT_Prezzo.SelectionStart = 0
            TXT_Prezzo.SelectionLength = Len(TXT_Prezzo.Text)
            Return False
        End If
        Return True
    End Function

    Private Sub Lista()
        Dim frm As New FRM_Lista
        Dim CP As New CLS_Pedane(True)
        ' Only the list form's ListView1 is filled here. CP is used for nothing else.
        CP.CaricaListaPedane(frm.ListView1, Me, "")
        frm.ShowDialog()
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            abilitaCampi()
            TXT_Descrizione.Focus()
            ' The description is shown straight away, but Cerca below overwrites it with the
            ' stored value.
            TXT_Descrizione.Text = frm.Descrizione_Selezionata
            TXT_CodPedana.Text = frm.Codice_Selezionato
            CodPedana = CLng(frm.Codice_Selezionato)
            Cerca()
            SettaToolbar(False, False, True, True, True, True, True)
        End If
        ' Disposed only after its selected code and description have been read.
        frm.Dispose()

        CP = Nothing
    End Sub
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)
    End Sub

    Private Sub FRM_Pedane_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Italian text is built into the form. For any other culture name, the UI culture is
        ' switched before Traduci, so resource lookups resolve against that culture.
        If nameCult <> "it-IT" Then
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
        SettaToolbar(True, False, True, False, True, True, False)
        If CodPedana <> 0 Then
            Cerca()
        End If
    End Sub

    Private Sub Cerca()
        Dim Cp As New CLS_Pedane(True)
        ' The lookup uses the CodPedana field, so Lista must set it before calling here.
        Cp.CercaPedana(CodPedana)

        With Cp
            TXT_CodPedana.Text = CodPedana
            ' Numbers are turned into text with the current culture. This also raises the
            ' TextChanged handlers below, whose checks pass on that culture's own formatting.
            TXT_Giacenza.Text = .Giacenza
            TXT_Prezzo.Text = .Prezzo
            TXT_NotePedana.Text = .NotePedana
            TXT_Descrizione.Text = .Descrizione
        End With


        Cp = Nothing
    End Sub
    ''' <summary>
    ''' Runs on every keystroke, so typing "1a" shows the warning as soon as "a" is entered.
    ''' Clearing the box is always accepted.
    ''' </summary>
    Private Sub TXT_Giacenza_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Giacenza.TextChanged
        If TXT_Giacenza.Text = "" Then Exit Sub
        If Not IsNumeric(TXT_Giacenza.Text) Then
            MsgBox(My.Resources._FRM_Pedane.Attenzioneinserirevalorenumericopergiacenza, MsgBoxStyle.Critical, "PEdane")
            TXT_Giacenza.Focus()
            TXT_Giacenza.SelectionStart = 0
            TXT_Giacenza.SelectionLength = Len(TXT_Giacenza.Text)
        End If
    End Sub

    Private Sub TXT_Prezzo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Prezzo.TextChanged
        If TXT_Prezzo.Text = "" Then Exit Sub

        ' Same per-keystroke check as Giacenza. controllo repeats it at save time.
        If Not IsNumeric(TXT_Prezzo.Text) Then
            MsgBox(My.Resources._FRM_Pedane.AttenzioneinserirevalorenumericoperPrezzo, MsgBoxStyle.Critical, "PEdane")
            TXT_Prezzo.Focus()
            TXT_Prezzo.SelectionStart = 0
            TXT_Prezzo.SelectionLength = Len(TXT_Prezzo.Text)
        End If
    End Sub


    '*********************** traduzione**********************
    Private Sub Traduci()
        ' Captions come from the _FRM_Pedane resources under the UI culture set in Load.
        ToolBarButton1.Text = My.Resources._FRM_Pedane.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_Pedane.Salva
        ToolBarButton4.Text = My.Resources._FRM_Pedane.Lista
        ToolBarButton5.Text = My.Resources._FRM_Pedane.Modifica
        ToolBarButton6.Text = My.Resources._FRM_Pedane.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Pedane.Annulla
        ToolBarButton9.Text = My.Resources._FRM_Pedane.Cancella
        ToolBarButton10.Text = My.Resources._FRM_Pedane.Esc
        ' The font family name is read from resources, and the size and bold style stay fixed.
        StatusBar1.Font = New Font(My.Resources._FRM_Pedane.MicrosoftSansSerif, 8.25!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_Pedane.Descrizione
        Label2.Text = My.Resources._FRM_Pedane.NotePedana
        ' The Giacenza box is the only control given help text.
        HelpProvider1.SetHelpString(TXT_Giacenza, My.Resources._FRM_Pedane.Giacenzainizialedellapedanadaquivienesottratosuccessivamenteperilcalco)
        Label3.Text = My.Resources._FRM_Pedane.Giacenza
        Label4.Text = My.Resources._FRM_Pedane.Prezzo
        Me.Text = My.Resources._FRM_Pedane.Pedane
    End Sub

End Class
