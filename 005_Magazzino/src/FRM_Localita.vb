' Maintains locality records (name, postal code, province) through CLS_Comuni, with toolbar clicks
' routed by button Tag to one handler each. Salva, Modifica and Cancella each create a CLS_Comuni,
' pass it the text box values or the key, run one operation and close its connection. They then
' show a resource message when Err.Number is zero and call Annulla to clear the fields.
' SettaToolbar switches buttons between an idle state, a new-entry state and a selected-record
' state. The key in TXT_CodComune, used by Modifica and Cancella, is filled only by Lista.
Imports System.IO
Imports System.Threading
Imports System.Globalization

Public Class FRM_Localita

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' The match is on the Tag string, so a button whose Tag matches no case does nothing.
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

    End Sub

    Private Sub Modifica()
        Dim objComune As New CLS_Comuni(True)
        objComune.Comune = TXT_Localita.Text
        objComune.Cap = TXT_Cap.Text
        objComune.ProvinciaID = TXT_Provincia.Text
        ' The record to change is identified by TXT_CodComune, which stays empty unless a row was
        ' picked in Lista.
        objComune.Modifica(TXT_CodComune.Text)
        objComune.ChiudiConnessione()
        objComune = Nothing
        ' Err is the Visual Basic error object; the success message appears only while its number
        ' is zero.
        If (Err.Number = 0) Then
            MsgBox(My.Resources._FRM_Localita.ModificaeseguitaconSuccesso, vbInformation, "Categoria Merceologica")
        End If
        ' Resetting afterwards returns the toolbar to idle, so a further change needs a new pick
        ' from Lista.
        Me.Annulla()
    End Sub

    Private Sub Nuovo()
        TXT_Localita.Enabled = True
        TXT_Cap.Enabled = True
        TXT_Provincia.Enabled = True
        TXT_Localita.Focus()
        ' New-entry state: only Salva, Lista, Stampa and Annulla stay usable, so the entry can be
        ' saved or abandoned but not modified or deleted.
        SettaToolbar(False, True, True, False, True, True, False)
    End Sub

    Private Sub Annulla()
        TXT_Localita.Text = ""
        TXT_Cap.Text = ""
        TXT_Provincia.Text = ""
        TXT_Localita.Enabled = False
        TXT_Cap.Enabled = False
        TXT_Provincia.Enabled = False
        TXT_CodComune.Text = ""
        ' Idle state: Nuovo, Lista, Stampa and Annulla are enabled; Salva, Modifica and Cancella
        ' are off because no record is loaded.
        SettaToolbar(True, False, True, False, True, True, False)
    End Sub

    Private Sub Cancella()
        Dim objComune As New CLS_Comuni(True)
        objComune.CancellaComune(TXT_CodComune.Text)
        objComune.ChiudiConnessione()
        objComune = Nothing
        If (Err.Number = 0) Then
            MsgBox(My.Resources._FRM_Localita.CancellazioneeseguitaconSuccesso, vbInformation, "Categoria Merceologica")
        End If
        Me.Annulla()
    End Sub

    Private Sub Salva()
        Dim ObjComune As New CLS_Comuni(True)
        ObjComune.Comune = TXT_Localita.Text
        ObjComune.Cap = TXT_Cap.Text
        ObjComune.ProvinciaID = TXT_Provincia.Text
        ' Inserting sends no key, only the three text values.
        ObjComune.InserisciLocalita()
        ObjComune.ChiudiConnessione()
        ObjComune = Nothing
        If (Err.Number = 0) Then
            MsgBox(My.Resources._FRM_Localita.Inserimentoeffettuatoconsuccesso, vbInformation, "Categoria Merceologica")
        End If
        Me.Annulla()
    End Sub

    Private Sub Lista()
        Dim Frm As New FRM_Lista
        Dim objComune As New CLS_Comuni(True)
        ' The ListView is filled before the dialog is shown modally. The connection stays open
        ' until the dialog closes and is closed whether or not OK was chosen.
        objComune.CaricaListaLocalita(Frm.ListView1, Frm, "")
        Frm.ShowDialog()
        If (Frm.DialogResult = DialogResult.OK) Then
            TXT_Localita.Enabled = True
            TXT_Cap.Enabled = True
            TXT_Provincia.Enabled = True
            TXT_Localita.Focus()
            ' The selected code goes into both the locality box and the key box, the description
            ' into Cap and DescrizioneSub2 into Provincia.
            TXT_Localita.Text = Frm.Codice_Selezionato
            TXT_Cap.Text = Frm.Descrizione_Selezionata
            TXT_Provincia.Text = Frm.DescrizioneSub2
            TXT_CodComune.Text = Frm.Codice_Selezionato
            ' Selected-record state: Modifica and Cancella become available, while Nuovo and Salva
            ' are off.
            SettaToolbar(False, False, True, True, True, True, True)
        End If
        objComune.ChiudiConnessione()
        objComune = Nothing
    End Sub

    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)
        ' Arguments map by position to button indexes 0, 1, 3, 4, 5, 6 and 8; indexes 2 and 7 are
        ' never changed here.
        Me.ToolBar1.Buttons(0).Enabled = Nuovo
        Me.ToolBar1.Buttons(1).Enabled = salva
        Me.ToolBar1.Buttons(3).Enabled = lista
        Me.ToolBar1.Buttons(4).Enabled = Modifica
        Me.ToolBar1.Buttons(5).Enabled = stampa
        Me.ToolBar1.Buttons(6).Enabled = annulla
        Me.ToolBar1.Buttons(8).Enabled = cancella
    End Sub

    Private Sub FRM_Localita_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Labels are translated only for a culture other than it-IT; otherwise they keep their
        ' current text.
        If (nameCult <> "it-IT") Then
            Dim newCulture As New CultureInfo(nameCult)
            ' Setting CurrentUICulture makes the My.Resources lookups in Traduci resolve to that
            ' culture.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
        SettaToolbar(True, False, True, False, True, True, False)
        ScriviHandle()
    End Sub

    Private Sub ScriviHandle()

        Dim writer As System.IO.StreamWriter
        ' File.CreateText overwrites the file on each load, so it holds only the latest window
        ' handle, written as decimal text.
        writer = File.CreateText(My.Resources._FRM_Localita.logPointtxt)

        writer.WriteLine(Me.Handle.ToString())

        writer.Close()

    End Sub

    Private Sub CMD_Localita_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Localita.Click
        Dim objComune As New CLS_Comuni(True)
        Dim Frm As New FRM_Lista
        objComune.CaricaListaProvincie(Frm.ListView1, Frm, "")
        Frm.ShowDialog()
        If (Frm.DialogResult = DialogResult.OK) Then
            ' Only the province description is copied back from the picker.
            TXT_Provincia.Text = Frm.Descrizione_Selezionata
        End If
        objComune.ChiudiConnessione()
        objComune = Nothing

    End Sub

    Private Sub Traduci()
        Label2.Text = My.Resources._FRM_Localita.Provincia
        Label1.Text = My.Resources._FRM_Localita.Localita
        ToolBarButton1.Text = My.Resources._FRM_Localita.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_Localita.Salva
        ToolBarButton4.Text = My.Resources._FRM_Localita.Lista
        ToolBarButton5.Text = My.Resources._FRM_Localita.Modifica
        ToolBarButton6.Text = My.Resources._FRM_Localita.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Localita.Annulla
        ToolBarButton9.Text = My.Resources._FRM_Localita.Cancella
        ToolBarButton10.Text = My.Resources._FRM_Localita.Esc
        Label3.Text = My.Resources._FRM_Localita.CPointAPointPPoint
        CMD_Localita.Text = My.Resources._FRM_Localita.PointPointPoint

        Me.Text = My.Resources._FRM_Localita.Localita
    End Sub
End Class
