''' <summary>
''' A Windows Forms editor for merchandise subcategory records that holds a description and notes
''' and passes them to CLS_SottoCategoriaMerceologica for insert, update and delete. Toolbar clicks
''' are routed by button tag to one action per button. SettaToolbar switches the form between three
''' states: idle (after Load or Annulla), new entry (after Nuovo) and loaded record (after a Lista
''' selection). TXT_CodCategoria is filled only by Lista and cleared by Annulla, and both Modifica
''' and Cancella read it. Salva, Modifica and Cancella each end by calling Annulla, which puts the
''' form back in the idle state.
''' </summary>
Public Class FRM_SottoCategoriaMerceologica

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, _
ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) _
Handles ToolBar1.ButtonClick
        ' The routing uses each button's Tag rather than its caption, so the text Traduci sets
        ' does not affect it. A tag that matches no case does nothing.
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
    ''' <summary>
    ''' CLng throws if TXT_CodCategoria is empty or not numeric. The toolbar enables Modifica only
    ''' in the state Lista sets after it fills the code.
    ''' </summary>
    Private Sub Modifica()

        Dim cat_merc As New CLS_SottoCategoriaMerceologica(True)
        cat_merc.Descrizione_SottoCategoria = TXT_SottoCategoriaMerceologica.Text
        cat_merc.NoteSottoCategoria = TXT_NoteSottoCategoria.Text
        cat_merc.Modifica(CLng(TXT_CodCategoria.Text))
        cat_merc = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_SottoCategoriaMerceologica.ModificaeseguitaconSuccesso, MsgBoxStyle.Information, "SottoSottocategoria merceologica")
        End If
        Annulla()
    End Sub

    Private Sub Nuovo()
        TXT_SottoCategoriaMerceologica.Enabled = True
        TXT_NoteSottoCategoria.Enabled = True
        TXT_SottoCategoriaMerceologica.Focus()
        ' Arguments map by position to Nuovo, Salva, Lista, Modifica, Stampa, Annulla and
        ' Cancella. Here Salva is enabled while Modifica and Cancella are not, so a new entry can
        ' only be saved or abandoned.
        SettaToolbar(False, True, True, False, True, True, False)
    End Sub

    ''' <summary>
    ''' Clearing TXT_CodCategoria here keeps a code from an earlier selection from reaching a later
    ''' Modifica or Cancella.
    ''' </summary>
    Private Sub Annulla()
        TXT_SottoCategoriaMerceologica.Text = ""
        TXT_CodCategoria.Text = ""
        TXT_NoteSottoCategoria.Text = ""
        TXT_SottoCategoriaMerceologica.Enabled = False
        TXT_NoteSottoCategoria.Enabled = False
        SettaToolbar(True, False, True, False, True, True, False)
    End Sub

    Private Sub Cancella()


        Dim Categoria As New CLS_SottoCategoriaMerceologica(True)
        ' The code is passed as text, exactly as Lista put it in the box.
        Categoria.CancellaCategoriaMerceologica(TXT_CodCategoria.Text)
        Categoria = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_SottoCategoriaMerceologica.CancellazioneeseguitaconSuccesso, MsgBoxStyle.Information, "Sottocategoria merceologica")
        End If
        Annulla()
    End Sub

    Private Sub Salva()

        Dim cat_merc As New CLS_SottoCategoriaMerceologica(True)
        cat_merc.Descrizione_SottoCategoria = TXT_SottoCategoriaMerceologica.Text
        cat_merc.NoteSottoCategoria = TXT_NoteSottoCategoria.Text
        ' Only the description and notes are set before the insert. TXT_CodCategoria is not read
        ' here.
        cat_merc.InserisciSottoCategoriaMerceologica()
        cat_merc = Nothing
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_SottoCategoriaMerceologica.Inserimentoeffettuatoconsuccesso, MsgBoxStyle.Information, "Sottocategoria merceologica")
        End If
        Annulla()

    End Sub

    Private Sub Lista()

        Dim myForm As New FRM_Lista

        Dim myLista As New CLS_SottoCategoriaMerceologica(True)
        ' The list view is filled before ShowDialog so the dialog opens already populated.
        myLista.CaricaListaSottoCategoriaMerceologica(myForm.ListView1, Me, "")
        myForm.ShowDialog()
        If myForm.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_SottoCategoriaMerceologica.Enabled = True
            TXT_NoteSottoCategoria.Enabled = True
            TXT_SottoCategoriaMerceologica.Focus()
            ' On OK, the dialog's description, code and DescrizioneSub1 go into the description,
            ' code and notes boxes. The toolbar then enables Modifica and Cancella and disables
            ' Nuovo and Salva.
            TXT_SottoCategoriaMerceologica.Text = myForm.Descrizione_Selezionata
            TXT_CodCategoria.Text = myForm.Codice_Selezionato
            TXT_NoteSottoCategoria.Text = myForm.DescrizioneSub1
            SettaToolbar(False, False, True, True, True, True, True)
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after its properties have been read.
        myForm.Dispose()
    End Sub

    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, _
     ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)

        ' Indices 2 and 7 are never set. These index numbers must be kept in line with the
        ' toolbar's layout if buttons are added or moved.
        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = salva
        ToolBar1.Buttons(3).Enabled = lista
        ToolBar1.Buttons(4).Enabled = Modifica
        ToolBar1.Buttons(5).Enabled = stampa
        ToolBar1.Buttons(6).Enabled = annulla
        ToolBar1.Buttons(8).Enabled = cancella

    End Sub

    Private Sub FRM_CategoriaMerceologica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only a culture other than it-IT changes the UI culture and runs Traduci. Otherwise the
        ' designer texts stay.
        If nameCult <> "it-IT" Then
            Dim mycult As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Call Traduci()
        End If
        SettaToolbar(True, False, True, False, True, True, False)
        TXT_SottoCategoriaMerceologica.Enabled = False
        TXT_NoteSottoCategoria.Enabled = False
        ' File.CreateText overwrites the file, so the file holds only the handle from the most
        ' recent load.
        ScriviHandle()
    End Sub

    Private Sub ScriviHandle()
        Dim s As System.IO.StreamWriter
        s = System.IO.File.CreateText(My.Resources._FRM_SottoCategoriaMerceologica.logPointtxt)
        s.WriteLine(Me.Handle.ToString())
        s.Close()
    End Sub
    Private Sub Traduci()
        ' Traduci runs after CurrentUICulture is set, so My.Resources returns strings for that
        ' culture.
        Label2.Text = My.Resources._FRM_SottoCategoriaMerceologica.NoteSottoCategoria
        Label1.Text = My.Resources._FRM_SottoCategoriaMerceologica.SottoCategoria
        ToolBarButton1.Text = My.Resources._FRM_SottoCategoriaMerceologica.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_SottoCategoriaMerceologica.Salva
        ToolBarButton4.Text = My.Resources._FRM_SottoCategoriaMerceologica.Lista
        ToolBarButton5.Text = My.Resources._FRM_SottoCategoriaMerceologica.Modifica
        ToolBarButton6.Text = My.Resources._FRM_SottoCategoriaMerceologica.Stampa
        ToolBarButton7.Text = My.Resources._FRM_SottoCategoriaMerceologica.Annulla
        ToolBarButton9.Text = My.Resources._FRM_SottoCategoriaMerceologica.Cancella
        ToolBarButton10.Text = My.Resources._FRM_SottoCategoriaMerceologica.Esc
        Me.Text = My.Resources._FRM_SottoCategoriaMerceologica.SottoSottocategoriamerceologica
    End Sub


End Class
