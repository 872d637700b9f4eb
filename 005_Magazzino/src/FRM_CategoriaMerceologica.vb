' A Windows Forms editor for product categories. A toolbar sends each click to a handler. Those
' handlers fill a CLS_Categoriamerceologica object from the text boxes and insert, update or
' delete through it, or load an existing record picked in an FRM_Lista dialog. The form moves
' between an idle state, with fields cleared and locked, and an editing state, and SettaToolbar
' switches the buttons to match. Category images are stored as a bare file name, and the file
' itself is copied into a folder under the application startup path built from the ImgMenu
' resource.
Imports System.IO
Imports System.Globalization
Imports System.Threading

Public Class FRM_CategoriaMerceologica

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Dispatch goes by the button's Tag, so a button whose Tag matches no case does nothing.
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
    ''' Updates the record whose code is in TXT_CodCategoria with the current field values, then
    ''' always resets the form through Annulla.
    ''' </summary>
    Private Sub Modifica()
        Dim obj As New CLS_Categoriamerceologica
        obj.Descrizione_Categoria = TXT_CategoriaMerceologica.Text
        obj.NoteCategoria = TXT_NoteCategoria.Text
        obj.ImgCategoria = TXT_Immagine.Text
        obj.Modifica(TXT_CodCategoria.Text)
        obj = Nothing
        ' The success message appears only when Err.Number is 0 at this point.
        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_CategoriaMerceologica.ModificaeseguitaconSuccesso, MsgBoxStyle.Information, "Categoria Merceologica")
        End If
        Annulla()

    End Sub

    ''' <summary>
    ''' Salva picks insert or update by whether TXT_CodCategoria is empty, and this method leaves
    ''' that field as it is.
    ''' </summary>
    Private Sub Nuovo()
        TXT_CategoriaMerceologica.Enabled = True
        TXT_NoteCategoria.Enabled = True
        TXT_Immagine.Enabled = True
        TXT_CategoriaMerceologica.Focus()
        ' Editing state: Salva, Lista, Stampa and Annulla are enabled, while Nuovo, Modifica and
        ' Cancella are disabled.
        SettaToolbar(False, True, True, False, True, True, False)
        IMG_Categoria.ImageLocation = ""

    End Sub

    ''' <summary>
    ''' Returns the form to idle: every field cleared and locked, the preview removed, and only
    ''' Nuovo, Lista, Stampa and Annulla enabled.
    ''' </summary>
    Private Sub Annulla()
        TXT_CategoriaMerceologica.Text = ""
        TXT_CodCategoria.Text = ""
        TXT_NoteCategoria.Text = ""
        TXT_Immagine.Text = ""
        IMG_Categoria.ImageLocation = ""
        TXT_CategoriaMerceologica.Enabled = False
        TXT_NoteCategoria.Enabled = False
        TXT_Immagine.Enabled = False
        SettaToolbar(True, False, True, False, True, True, False)


    End Sub

    ''' <summary>
    ''' Deletes the record identified by the code field, then clears the form through Annulla.
    ''' </summary>
    Private Sub Cancella()
        Dim obj As New CLS_Categoriamerceologica
        obj.CancellaCategoriaMerceologica(TXT_CodCategoria.Text)
        obj = Nothing

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_CategoriaMerceologica.CancellazioneeseguitaconSuccesso, MsgBoxStyle.Information, "Categoria Merceologica")
        End If
        Annulla()

    End Sub

    ''' <summary>
    ''' A code loaded through Lista means update, and an empty code means insert. The same insertion
    ''' message is shown in both cases.
    ''' </summary>
    Private Sub Salva()
        Dim obj As New CLS_Categoriamerceologica
        obj.Descrizione_Categoria = TXT_CategoriaMerceologica.Text
        obj.NoteCategoria = TXT_NoteCategoria.Text
        obj.ImgCategoria = TXT_Immagine.Text
        If TXT_CodCategoria.Text <> "" Then
            obj.Modifica(TXT_CodCategoria.Text)
        Else
            obj.InserisciCategoriaMerceologica()
        End If
        obj = Nothing

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_CategoriaMerceologica.Inserimentoeffettuatoconsuccesso, MsgBoxStyle.Information, "Categoria Merceologica")
        End If
        Annulla()
    End Sub

    ''' <summary>
    ''' Fills FRM_Lista's ListView with the categories and shows it modally. On OK it copies the
    ''' chosen row into the fields: description, code, notes from DescrizioneSub1 and image file
    ''' name from DescrizioneSub2.
    ''' </summary>
    Private Sub Lista()
        Dim NewFrmLista As New FRM_Lista
        Dim obj As New CLS_Categoriamerceologica
        obj.CaricaListaCategoriaMerceologica(NewFrmLista.ListView1, Me, "")
        NewFrmLista.ShowDialog()
        If NewFrmLista.DialogResult = DialogResult.OK Then
            TXT_CategoriaMerceologica.Enabled = True
            TXT_NoteCategoria.Enabled = True
            TXT_CategoriaMerceologica.Focus()
            TXT_CategoriaMerceologica.Text = NewFrmLista.Descrizione_Selezionata
            TXT_CodCategoria.Text = NewFrmLista.Codice_Selezionato
            TXT_NoteCategoria.Text = NewFrmLista.DescrizioneSub1
            TXT_Immagine.Text = NewFrmLista.DescrizioneSub2
            If TXT_Immagine.Text <> "" Then
                ' The folder path is StartupPath joined directly to the ImgMenu resource, and the
                ' file name is appended the same way, so the resource has to supply the
                ' separators.
                If Not Directory.Exists(Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu) Then
                    Directory.CreateDirectory(Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu)
                End If

                ' The preview is set only if the file exists; otherwise IMG_Categoria keeps
                ' whatever ImageLocation it already had.
                If My.Computer.FileSystem.FileExists(Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu & TXT_Immagine.Text) Then
                    IMG_Categoria.ImageLocation = Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu & TXT_Immagine.Text
                End If
            End If
            ' Record-loaded state: every button except Nuovo is enabled.
            SettaToolbar(False, True, True, True, True, True, True)
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        NewFrmLista.Dispose()
    End Sub

    ''' <summary>
    ''' Each flag maps to a fixed button index, in parameter order 0, 1, 3, 4, 5, 6 and 8; indexes 2
    ''' and 7 are never touched. If the toolbar's button order changes, these indexes must change
    ''' with it.
    ''' </summary>
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal Modifica As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)
        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = salva
        ToolBar1.Buttons(3).Enabled = lista
        ToolBar1.Buttons(4).Enabled = Modifica
        ToolBar1.Buttons(5).Enabled = stampa
        ToolBar1.Buttons(6).Enabled = annulla
        ToolBar1.Buttons(8).Enabled = cancella
    End Sub

    Private Sub FRM_CategoriaMerceologica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Only a culture other than it-IT triggers translation; for it-IT the designer texts stay.
        If nameCult <> "it-IT" Then
            Dim newCulture As New CultureInfo(nameCult)
            ' The UI culture must be set before Traduci, because the My.Resources lookups there
            ' follow the thread's UI culture.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
        SettaToolbar(True, False, True, False, True, True, False)
        TXT_CategoriaMerceologica.Enabled = False
        TXT_NoteCategoria.Enabled = False
    End Sub

    Private Sub ScriviHandle()
        Dim sw As System.IO.StreamWriter
        sw = System.IO.File.CreateText(My.Resources._FRM_CategoriaMerceologica.logPointtxt)
        sw.WriteLine(Me.Handle.ToString)
        sw.Close()
    End Sub

    ''' <summary>
    ''' Lets the user pick an image and stores only its file name in TXT_Immagine. The file is
    ''' copied into the image folder, overwriting any file of the same name.
    ''' </summary>
    Private Sub CMD_ImgCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_ImgCategoria.Click
        Dim obj As New FRM_OpenFileDialogImg
        obj.ShowDialog()
        If obj.fileName <> "" Then
            TXT_Immagine.Text = My.Computer.FileSystem.GetName(obj.fileName)
            If Not Directory.Exists(Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu) Then
                Directory.CreateDirectory(Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu)
            End If
            ' When the picked file already is the destination (full paths compared
            ' case-insensitively), the copy is skipped, since File.Copy onto the same file throws.
            If Not String.Equals(Path.GetFullPath(obj.fileName), Path.GetFullPath(Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu & TXT_Immagine.Text), StringComparison.OrdinalIgnoreCase) Then
                File.Copy(obj.fileName, Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu & TXT_Immagine.Text, True)
            End If
            IMG_Categoria.ImageLocation = Application.StartupPath & My.Resources._FRM_CategoriaMerceologica.ImgMenu & TXT_Immagine.Text
        End If
        obj.Dispose()

    End Sub
    ''' <summary>
    ''' Reapplies captions from the resources of the current UI culture and rebuilds two fonts at 9
    ''' points, using the family name taken from the resources.
    ''' </summary>
    Private Sub Traduci()

        Label2.Text = My.Resources._FRM_CategoriaMerceologica.NoteCategoria
        Label1.Text = My.Resources._FRM_CategoriaMerceologica.Categoria
        ToolNuovo.Text = My.Resources._FRM_CategoriaMerceologica.Nuovo
        ToolSalva.Text = My.Resources._FRM_CategoriaMerceologica.Salva
        ToolLista.Text = My.Resources._FRM_CategoriaMerceologica.Lista
        ToolModifica.Text = My.Resources._FRM_CategoriaMerceologica.Modifica
        ToolBarButton6.Text = My.Resources._FRM_CategoriaMerceologica.Stampa
        ToolAnnulla.Text = My.Resources._FRM_CategoriaMerceologica.Annulla
        ToolBarButton9.Text = My.Resources._FRM_CategoriaMerceologica.Cancella
        ToolBarButton10.Text = My.Resources._FRM_CategoriaMerceologica.Esc
        TXT_Immagine.Font = New System.Drawing.Font(My.Resources._FRM_CategoriaMerceologica.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Font = New System.Drawing.Font(My.Resources._FRM_CategoriaMerceologica.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Text = My.Resources._FRM_CategoriaMerceologica.Immagine
        CMD_ImgCategoria.Text = My.Resources._FRM_CategoriaMerceologica.PointPointPoint
        Me.Text = My.Resources._FRM_CategoriaMerceologica.CategoriaMerceologica
    End Sub
End Class
