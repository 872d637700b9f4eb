Public Class FRM_Supercategorie


    ''' <summary>
    ''' Code of the supercategory shown on the form; 0 means none is loaded, so Aggiorna inserts a
    ''' new one instead of modifying an existing one.
    ''' </summary>
    Public COdSUpercategoria As Long

    ''' <summary>
    ''' Shared with CaricaVariabiliOggetto and ValorizzaVariabiliOggetto; it is created at the start
    ''' of each operation and set back to Nothing afterwards.
    ''' </summary>
    Private ObjSupercateg As CLS_Supercategorie

    Private Sub FRM_Supercategorie_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' For any culture other than Italian, the UI culture is switched first, because the
        ' resource lookups in Traduci pass a culture of Nothing and so follow CurrentUICulture.
        If Not nameCult = "it-IT" Then
            Dim culture As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()

        End If

        ' With a code of 0 the form stays blank, ready for a new record.
        If COdSUpercategoria <> 0 Then
            'mentre se sono dentro con una supercategoria già selezionata 

            ObjSupercateg = New CLS_Supercategorie
            'carica la lista delle categorie associate a questa supercategoria
            ObjSupercateg.CaricaListaCategorie(LST_Categorie, COdSUpercategoria)

            ' carica la descrizione della Supercategoria Selezionata
            ObjSupercateg.CercaSupercategoria(COdSUpercategoria)
            ' Must come after CercaSupercategoria and before the object is released, because it
            ' reads the properties that call filled.
            CaricaVariabiliOggetto()
            ObjSupercateg = Nothing

        End If

    End Sub

    Private Sub CaricaVariabiliOggetto()

        ' TXT_CodSUpercategoria is filled before the path is built, because the path uses it: code
        ' 12 with image "a.jpg" gives DirectoryImmaginiCateg\12\a.jpg.
        With ObjSupercateg

            TXT_Immagine.Text = .img
            TXT_Supercategoria.Text = .Supercategoria
            TXT_CodSUpercategoria.Text = .CodSupercategoria

            ' If the file is missing, only the preview is cleared; TXT_Immagine keeps the name, so
            ' a later save keeps it in the record.
            If My.Computer.FileSystem.FileExists(DirectoryImmaginiCateg & "\" & _
            TXT_CodSUpercategoria.Text & "\" & .img) Then
                IMG_Immagine.ImageLocation = DirectoryImmaginiCateg & "\" & _
                                             TXT_CodSUpercategoria.Text & "\" & .img
            Else
                'ELIMINO IL LINK DELL'IMMAGINE

                IMG_Immagine.ImageLocation = ""
            End If

        End With


    End Sub

    ''' <summary>
    ''' Copies only the description and the image name; the code goes to Modifica as an argument and
    ''' is not copied from the text box.
    ''' </summary>
    Private Sub ValorizzaVariabiliOggetto()

        With ObjSupercateg
            .img = TXT_Immagine.Text
            .Supercategoria = TXT_Supercategoria.Text
        End With

    End Sub


    ''' <summary>
    ''' Fills the code and description boxes and reloads the categories for the chosen code, but
    ''' leaves COdSUpercategoria as it was, unlike Lista.
    ''' </summary>
    Private Sub CMD_ListaSUperCategorie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Frm As New FRM_Lista
        Dim LoSupercateg As New CLS_Supercategorie
        LoSupercateg.CaricaListaSupercategorie(Frm.ListView1, Frm)
        Frm.ShowDialog()
        
        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then
            LST_Categorie.Items.Clear()
            LoSupercateg.CaricaListaCategorie(LST_Categorie, Frm.Codice_Selezionato)
            TXT_CodSUpercategoria.Text = Frm.Codice_Selezionato
            TXT_Supercategoria.Text = Frm.Descrizione_Selezionata
        End If
        LoSupercateg = Nothing
        
        
    End Sub

    Private Sub CMD_AggiungiCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_AggiungiCategoria.Click

        ' An empty code box means the record has not been saved yet, so there is no code to link
        ' categories to.
        If TXT_CodSUpercategoria.Text = "" Then

            MsgBox(My.Resources._FRM_Supercategorie.Attenzionesalvarelasupercategoriaperaggiungeredellecategorie, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Supercategorie")

        Else

            Dim Frm As New FRM_Lista
            Dim Objcategoria As New CLS_RigheCategorie
            ' The picker is filled against the current code; the help text set in Traduci says
            ' categories already in this supercategory show in red.
            Objcategoria.CaricaListaCategorieConControlloCateg(Frm.ListView1, TXT_CodSUpercategoria.Text)
            Frm.ShowDialog()

            ' An empty selection and a cancelled dialog both skip the add. On OK the list row goes
            ' in first, with the code in the first column and the description as a subitem, then
            ' the link is written.
            If Not Frm.Codice_Selezionato = "" Then

                If Frm.DialogResult = Windows.Forms.DialogResult.OK Then

                    LST_Categorie.Items.Add(Frm.Codice_Selezionato)
                    LST_Categorie.Items(LST_Categorie.Items.Count - 1).SubItems.Add(Frm.Descrizione_Selezionata)

                    ' The link is written with the COdSUpercategoria field, not the text box, and
                    ' the connection is closed before the object is dropped.
                    ObjSupercateg = New CLS_Supercategorie
                    ObjSupercateg.InserisciRIgaSupercategoria(COdSUpercategoria, Frm.Codice_Selezionato)
                    ObjSupercateg.ChiudiConnessione()
                    ObjSupercateg = Nothing

                End If

            End If
        End If
    End Sub

    Private Sub CMD_RimuoviCategoria_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_RimuoviCategoria.Click

        ' With nothing selected, the method returns without touching the database.
        If LST_Categorie.SelectedItems.Count = 0 Then Exit Sub
        If LST_Categorie.Items.Count = 0 Then Exit Sub

        ObjSupercateg = New CLS_Supercategorie
        ' The category code is taken from the first column of the first selected row; only that
        ' one row is handled even when several are selected.
        ObjSupercateg.RimuoviRigaSupercategoria(COdSUpercategoria, LST_Categorie.SelectedItems(0).Text)
        ObjSupercateg.ChiudiConnessione()
        ObjSupercateg = Nothing

        ' INTENZIONALMENTE CONTROLLO DI NUOVO SUCCESSIVAMENTE CON LA LISTA SELECTED
        ' PER EVITARE DI RIMUOVERE UN ELEMENTO NELLA LISTA CARICATA TRA PRIMA E DOPO

        If LST_Categorie.SelectedItems.Count = 0 Then Exit Sub
        LST_Categorie.SelectedItems(0).Remove()

    End Sub

    ''' <summary>
    ''' Shows a message and returns False when the description is empty; a description of only
    ''' spaces passes, because the test is against "" alone.
    ''' </summary>
    Private Function controllo() As Boolean

        controllo = False

        If TXT_Supercategoria.Text = "" Then
            MsgBox(My.Resources._FRM_Supercategorie.Attenzioneinserirenomesupercategoria, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "SUpercategoria")
            Exit Function
        End If

        Return True

    End Function

    ''' <summary>
    ''' Dispatch goes by each button's Tag string; a Tag not listed here does nothing.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Select Case e.Button.Tag


            Case "Esc"

                Close()

            Case "Salva"

                Aggiorna()

            Case "Cancella"

                Cancella()

            Case "Nuovo"

                Nuovo()

            Case "Lista"

                Lista()

        End Select

    End Sub

    ''' <summary>
    ''' The helper object is released before ShowDialog because it is only needed to fill the picker
    ''' list.
    ''' </summary>
    Private Sub Lista()

        Dim Frm As New FRM_Lista
        Dim LoSupercateg As New CLS_Supercategorie
        LoSupercateg.CaricaListaSupercategorie(Frm.ListView1, Frm)
        LoSupercateg = Nothing
        Frm.ShowDialog()


        If Frm.DialogResult = Windows.Forms.DialogResult.OK Then

            TXT_CodSUpercategoria.Text = Frm.Codice_Selezionato
            ' Setting the field as well as the text box means later saves, adds and removes apply
            ' to the picked record.
            COdSUpercategoria = Frm.Codice_Selezionato

            ObjSupercateg = New CLS_Supercategorie

            ' carica la lista delle categorie delgli articoli selezionato
            ObjSupercateg.CaricaListaCategorie(LST_Categorie, COdSUpercategoria)

            ' carica la descrizione della Supercategoria Selezionata
            ObjSupercateg.CercaSupercategoria(COdSUpercategoria)
            CaricaVariabiliOggetto()

            ObjSupercateg = Nothing

        End If

    End Sub

    ''' <summary>
    ''' Clearing the form resets the code to 0, so the next Salva inserts.
    ''' </summary>
    Private Sub Nuovo()
        Pulisci()
    End Sub

    Private Sub Cancella()

        ' The question comes before the code check, so with nothing loaded the user answers Yes
        ' and nothing happens.
        If MsgBox(My.Resources._FRM_Supercategorie.Cancellaresupercategoria, MsgBoxStyle.Information + _
        MsgBoxStyle.YesNo, My.Resources._FRM_Supercategorie.Supercategoria) = MsgBoxResult.No Then Exit Sub

        If COdSUpercategoria = 0 Then Exit Sub


        ObjSupercateg = New CLS_Supercategorie
        ' The code for the delete is read from the text box and converted with CLng; Pulisci then
        ' returns the form to the blank new-record state.
        ObjSupercateg.CancellaSupercategoria(CLng(TXT_CodSUpercategoria.Text))
        ObjSupercateg = Nothing

        MsgBox(My.Resources._FRM_Supercategorie.Cancellazioneeffettuataconsucesso, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Supercategorie")
        Pulisci()
    End Sub

    ''' <summary>
    ''' Validates, checks for duplicates when inserting, copies the form into the object, then
    ''' either modifies the record by its code or inserts it and takes the new code.
    ''' </summary>
    Private Sub Aggiorna()

        If controllo() = False Then Exit Sub

        ObjSupercateg = New CLS_Supercategorie

        If COdSUpercategoria = 0 Then
            ' Only new records are checked for a duplicate description, with 0 passed as the code.
            If ObjSupercateg.CercaDuplicatiSupercategoria(0, TXT_Supercategoria.Text) Then
                MsgBox(My.Resources._FRM_Supercategorie.Attenzionesupercategoriagiaesistente, MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        End If

        ValorizzaVariabiliOggetto()

        If Not COdSUpercategoria = 0 Then
            'Nel Procedimento di modifica devo prendere la 
            'variabile statica Id perchè ci potrebbero essere 
            'degli spazi, inoltre utilizzando splitcontainer
            'come faccio a sapere quale listitem devo aggiornare?
            ObjSupercateg.Modifica(COdSUpercategoria)
        Else
            TXT_CodSUpercategoria.Text = ObjSupercateg.InserisciSupercategoria
            ' Val turns a non-numeric return into 0, which skips the image move below; a return of
            ' "57" gives 57.
            COdSUpercategoria = CLng(Val(TXT_CodSUpercategoria.Text))
            ' An image chosen before the first save sits in the root folder; it goes under the new code.
            If Not COdSUpercategoria = 0 AndAlso Not TXT_Immagine.Text = "" AndAlso _
            My.Computer.FileSystem.FileExists(DirectoryImmaginiCateg & "\" & TXT_Immagine.Text) Then
                ' The code folder may not exist yet, and MoveFile needs its target folder; the
                ' True argument overwrites a file of the same name already there.
                If Not My.Computer.FileSystem.DirectoryExists(DirectoryImmaginiCateg & "\" & TXT_CodSUpercategoria.Text) Then
                    My.Computer.FileSystem.CreateDirectory(DirectoryImmaginiCateg & "\" & TXT_CodSUpercategoria.Text)
                End If
                My.Computer.FileSystem.MoveFile(DirectoryImmaginiCateg & "\" & TXT_Immagine.Text, DirectoryImmaginiCateg & "\" & _
                    TXT_CodSUpercategoria.Text & "\" & TXT_Immagine.Text, True)
                IMG_Immagine.ImageLocation = DirectoryImmaginiCateg & "\" & _
                    TXT_CodSUpercategoria.Text & "\" & TXT_Immagine.Text
            End If
        End If
        ObjSupercateg.ChiudiConnessione()

        MsgBox(My.Resources._FRM_Supercategorie.Aggiornamentoeseguitoconsuccesso, MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
    End Sub

    ''' <summary>
    ''' Resets every field, the preview and the code to 0; image files already copied to disk are
    ''' left in place.
    ''' </summary>
    Private Sub Pulisci()
        LST_Categorie.Items.Clear()
        TXT_Supercategoria.Text = ""
        TXT_Immagine.Text = ""
        TXT_CodSUpercategoria.Text = ""
        IMG_Immagine.ImageLocation = ""
        COdSUpercategoria = 0
    End Sub


    Private Sub CMD_CalcolaCOdice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The chosen file is copied into the image folder for the current code, and TXT_Immagine ends
    ''' up holding only the file name, which is what CaricaVariabiliOggetto expects when it rebuilds
    ''' the path.
    ''' </summary>
    Private Sub CMD_Immagine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Immagine.Click

        Dim Frm As New FRM_OpenFileDialogImg
        ' faccio vedere alla partenza la cartella che contiene
        ' l'applicazione anche se solitamente ci andrò a mettere
        ' degli screenshot quindi penso sia inutile.
        Frm.filePath = Application.StartupPath
        ' fileName stays empty when nothing is picked, and the block below is then skipped.
        Frm.ShowDialog()

        If Not Frm.fileName = "" Then
            ' assegno il link dell'immagine al Txt Immagine
            ' e carico la Picture box usando un altro metodo
            ' e gli passo il nome dell'immagine.-

            TXT_Immagine.Text = Frm.fileName

            ' devo sapere quale è il nome di file senza la directory
            ' quindi lo ricavo dopo esser rientrato qua.-

            Dim appo As String = My.Computer.FileSystem.GetName(Frm.fileName)

            ' ora copio l'immagine nella cartella resources in alla cartella
            ' del corrente articolo./tbmt_immaginiart/XXXX/nomeimmagine.jpg
            If Not My.Computer.FileSystem.DirectoryExists(DirectoryImmaginiCateg) Then

                ' The root folder is created first so that the code subfolder, or the root itself
                ' when the code box is empty, can be created or used below.
                My.Computer.FileSystem.CreateDirectory(DirectoryImmaginiCateg)

            End If

            ' se non esiste la dir associata allo specifico articolo
            ' la creo

            If Not My.Computer.FileSystem.DirectoryExists(DirectoryImmaginiCateg & "\" & TXT_CodSUpercategoria.Text) Then
                ' When the code box is empty the folder part is empty, so the file lands directly
                ' in the root image folder.
                My.Computer.FileSystem.CreateDirectory(DirectoryImmaginiCateg & "\" & TXT_CodSUpercategoria.Text)
            End If

            ' ora controllo che esista già l'immagine con quel numeto se esite 
            ' sicuramente è stata sovrascritta questa nuova.-

            If Not String.Equals(System.IO.Path.GetFullPath(Frm.fileName), System.IO.Path.GetFullPath(DirectoryImmaginiCateg & "\" & _
            TXT_CodSUpercategoria.Text & "\" & appo), StringComparison.OrdinalIgnoreCase) Then
            ' A file with the same name is deleted first, because CopyFile without the overwrite
            ' flag fails when the target exists.
            If My.Computer.FileSystem.FileExists(DirectoryImmaginiCateg & "\" & _
            TXT_CodSUpercategoria.Text & "\" & appo) Then
                My.Computer.FileSystem.DeleteFile(DirectoryImmaginiCateg & "\" & _
                TXT_CodSUpercategoria.Text & "\" & appo)
            End If

            ' ora copio la nuova immagine nella cartella immagini con il
            ' nome che viene fuori dall'immagine.-

            My.Computer.FileSystem.CopyFile(Frm.fileName, DirectoryImmaginiCateg & "\" & _
                TXT_CodSUpercategoria.Text & "\" & appo)
            End If

            'Valorizzo il TXT_Immagine
            TXT_Immagine.Text = appo

            ' carico l'immagine sulla parte visiva
            IMG_Immagine.ImageLocation = DirectoryImmaginiCateg & "\" & _
                TXT_CodSUpercategoria.Text & "\" & appo


        End If


    End Sub

    ''' <summary>
    ''' Replaces each caption, help string and column header with the resource text for the current
    ''' UI culture, and sets the fonts to 9-point regular using a family name also read from
    ''' resources.
    ''' </summary>
    Private Sub Traduci()

        LST_Categorie.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(LST_Categorie, My.Resources._FRM_Supercategorie.Listadellecategorieriferiteallasupercategoriaselezionata)
        ColumnHeader1.Text = My.Resources._FRM_Supercategorie.Codice
        ColumnHeader2.Text = My.Resources._FRM_Supercategorie.Categoria
        Label1.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.Text = My.Resources._FRM_Supercategorie.Descrizione
        Label2.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label2.Text = My.Resources._FRM_Supercategorie.Immagine
        TXT_Supercategoria.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(TXT_Supercategoria, My.Resources._FRM_Supercategorie.SupercategoriadiriferimentosenonEstataselezionatadallalistaalsalvatag)
        TXT_Immagine.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ToolBarButton5.Text = My.Resources._FRM_Supercategorie.Nuovo
        ToolBarButton1.Text = My.Resources._FRM_Supercategorie.Salva
        ToolBarButton6.Text = My.Resources._FRM_Supercategorie.Lista
        ToolBarButton3.Text = My.Resources._FRM_Supercategorie.Cancella
        ToolBarButton4.Text = My.Resources._FRM_Supercategorie.Esc
        TXT_CodSUpercategoria.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CMD_AggiungiCategoria.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(CMD_AggiungiCategoria, My.Resources._FRM_Supercategorie.listacategoriequelleconcolorerossonellalistafannogiapartediquestasu)
        CMD_AggiungiCategoria.Text = My.Resources._FRM_Supercategorie.Ins
        CMD_RimuoviCategoria.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        HelpProvider1.SetHelpString(CMD_RimuoviCategoria, My.Resources._FRM_Supercategorie.rimuovelaCategoriaselezionataperquestasupercategoria)
        CMD_RimuoviCategoria.Text = My.Resources._FRM_Supercategorie.Canc
        Label3.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label3.Text = My.Resources._FRM_Supercategorie.CodPoint
        CMD_Immagine.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        CMD_Immagine.Text = My.Resources._FRM_Supercategorie.PointPointPoint
        Label4.Font = New System.Drawing.Font(My.Resources._FRM_Supercategorie.MicrosoftSansSerif, 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Text = My.Resources._FRM_Supercategorie.ElencoCategoriedellaSupercategoria
        Text = My.Resources._FRM_Supercategorie.Supercategorie
    End Sub

End Class
