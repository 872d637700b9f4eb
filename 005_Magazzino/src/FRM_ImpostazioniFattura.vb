' Collects two settings for printing an invoice: a print progressive number and the code of the
' warehouse that goods are taken from. The caller reads them from the two public fields after the
' dialog closes with DialogResult OK. The progressive is checked as numeric while it is typed and
' again when the toolbar's Imposta button is pressed. The warehouse is chosen through a list
' dialog that fills a description box and a hidden code box. When the culture name in nameCult is
' not it-IT, Load swaps the control texts for translated resources.
Imports System.Globalization
Imports System.Threading
Public Class FRM_ImpostazioniFattura
    Public ProgressivoStampa As Long
    Public RcodMagazzinoScarico As Long

    Private Sub FRM_ImpostazioniFattura_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Dim culture As New CultureInfo(nameCult)
            ' Setting the UI culture before Traduci makes the My.Resources lookups return strings
            ' for that culture; under it-IT the designer texts stay as they are.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
    End Sub

    Private Sub TXT_ProgressivoStampa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_ProgressivoStampa.TextChanged
        ' An empty box is accepted so the user can clear it. Non-numeric text is fully selected so
        ' the next keystroke replaces it.
        If TXT_ProgressivoStampa.Text = "" Then
            Exit Sub
        End If
        If Not IsNumeric(TXT_ProgressivoStampa.Text) Then
            MsgBox(My.Resources._FRM_ImpostazioniFattura.attenzioneinserirevalorenumericoperProgressivo, vbOKOnly + vbCritical, "")
            TXT_ProgressivoStampa.Focus()
            TXT_ProgressivoStampa.SelectionStart = 0
            TXT_ProgressivoStampa.SelectionLength = Len(TXT_ProgressivoStampa.Text)
            Exit Sub
        End If
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Buttons are told apart by their Tag string, and any other Tag does nothing.
        Select Case e.Button.Tag
            Case "Esc"
                Me.Close()
            Case "Imposta"
                Imposta()
        End Select
    End Sub

    Private Sub Imposta()
        ' A blank box leaves the field at its previous value, zero unless the caller set it.
        ' Typing 42 sets ProgressivoStampa to 42.
        If TXT_ProgressivoStampa.Text <> "" Then
            If Not IsNumeric(TXT_ProgressivoStampa.Text) Then
                MsgBox(My.Resources._FRM_ImpostazioniFattura.attenzioneinserirevalorenumericoperProgressivo, vbOKOnly + vbCritical, "")
                TXT_ProgressivoStampa.Focus()
                Exit Sub
            End If
            ProgressivoStampa = CLng(TXT_ProgressivoStampa.Text)
        End If
        ' This box receives the code chosen in the warehouse picker.
        If TXT_CodMagazzino.Text <> "" Then
            RcodMagazzinoScarico = CLng(TXT_CodMagazzino.Text)
        End If
        ' Callers should read the public fields only on OK; Esc closes without setting it.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CMD_ListaMagazzini_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ListaMagazzini.Click
        Dim Mag As New CLS_Magazzino(True)
        Dim Vettori As New FRM_Lista
        ' The list is loaded and the connection closed before the picker is shown, so no
        ' connection stays open while the user chooses.
        Mag.CaricalistaMagazzino(Vettori.ListView1, Vettori, "")
        Mag.ChiudiConnessione()
        Mag = Nothing
        Vettori.ShowDialog()
        If Vettori.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_Magazzino.Text = Vettori.Descrizione_Selezionata
            TXT_CodMagazzino.Text = Vettori.Codice_Selezionato
        End If
        ' The selected code and description are copied out before Dispose releases the picker.
        Vettori.Dispose()
    End Sub
    '******************************************************************************
    'Procedura aggiunta per la traduzione della form in altre lingue
    '******************************************************************************
    Private Sub Traduci()
        Me.Label1.Text = My.Resources._FRM_ImpostazioniFattura.ImpostaProgressivoPerquestastampa
        Me.HelpProvider1.SetHelpString(Me.TXT_ProgressivoStampa, My.Resources._FRM_ImpostazioniFattura.AttenzioneilprogressivoperstamparimarrainvariatosesicambiailTipodis)
        Me.StatusBar1.Text = My.Resources._FRM_ImpostazioniFattura.StatusBarUno
        Me.ToolBarButton1.Text = My.Resources._FRM_ImpostazioniFattura.Imposta
        Me.ToolBarButton2.Text = My.Resources._FRM_ImpostazioniFattura.Esc
        Me.Label18.Text = My.Resources._FRM_ImpostazioniFattura.Magazzinoperloscarico
        Me.CMD_ListaMagazzini.Text = My.Resources._FRM_ImpostazioniFattura.PointPointPoint
        Me.Text = My.Resources._FRM_ImpostazioniFattura.ImpostazioniFattura
    End Sub
End Class
