' Edits a survey header (date, description, vote count) and its option rows, storing them through
' CLS_Sondaggi and CLS_SondaggiRighe over MySQL. Toolbar clicks go to Nuovo, Salva, Lista,
' Cancella or Annulla. Each of these opens the shared ConMysql through Connect, builds a data
' object on it, and closes the connection at the end. The header is saved only from the toolbar,
' but each grid row is written as soon as one of its cells changes, so a survey code must already
' be loaded before options can be stored. The InScrittura flag mutes the cell handler while the
' form itself writes into the grid.
Imports MySql.Data.MySqlClient
Public Class FRM_Sondaggi
    ''' <summary>
    ''' One connection object is shared by every operation. Connect reopens it each time, and each
    ''' caller must close it before the next Connect.
    ''' </summary>
    Dim ConMysql As New MySqlConnection
    Dim ObjSondaggi As CLS_Sondaggi
    Dim ObjSondaggiRighe As CLS_SondaggiRighe
    ''' <summary>
    ''' While True, DataGridView1_CellValueChanged returns at once, so values the code writes into
    ''' the grid are not saved back to the database.
    ''' </summary>
    Dim InScrittura As Boolean = False
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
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
    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If InScrittura = True Then Exit Sub
        ' Mono raises the change of the entry row before it joins the rows: handled again once it has joined
        If DataGridView1.Rows(e.RowIndex).IsNewRow Then BeginInvoke(New DataGridViewCellEventHandler(AddressOf DataGridView1_CellValueChanged), sender, e) : Exit Sub
        ' A count of one means the grid holds only the entry row, so no committed row exists to
        ' save.
        If DataGridView1.RowCount = 1 Then Exit Sub
        ' Rows are tied to the survey through its code. If the code is blank, the header was never
        ' saved or loaded, and the row is not stored.
        If TXT_CodSondaggio.Text = "" Then
            MsgBox(My.Resources._FRM_Sondaggi.Attenzionesalvareprimadiinserireleopzioni)
            Exit Sub
        End If
        If Connect() = False Then Exit Sub
        'Salvo i dati delle righe della griglia
        Dim ColIndex As Integer = e.ColumnIndex
        Dim RowIndex As Integer = e.RowIndex
        ObjSondaggiRighe = New CLS_SondaggiRighe(ConMysql)
        With ObjSondaggiRighe
            .DescOpzione = DataGridView1.Rows(RowIndex).Cells("COL_DescOpzione").Value
            ' Val turns an empty or non-numeric cell into 0.
            .Voti = Val(DataGridView1.Rows(RowIndex).Cells("COL_Voti").Value)
            .RcodSondaggio = TXT_CodSondaggio.Text
            ' Appending "" turns a Nothing cell into an empty string. A blank key therefore marks
            ' a row that has no database record yet.
            If DataGridView1.Rows(RowIndex).Cells("COL_codRigaSondaggio").Value & "" = "" Then
                ' Writing the new key into the cell raises CellValueChanged again. The flag stops
                ' that second event from running another update.
                InScrittura = True
                DataGridView1.Rows(RowIndex).Cells("COL_codRigaSondaggio").Value = .Inserisci(TXT_CodSondaggio.Text)
                InScrittura = False
            Else
                ' A row that already has a key is updated in place rather than inserted again.
                .Modifica(DataGridView1.Rows(RowIndex).Cells("COL_codRigaSondaggio").Value)
            End If
        End With
        ConMysql.Close()
    End Sub
    Private Sub DataGridView1_UserDeletingRow(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowCancelEventArgs) Handles DataGridView1.UserDeletingRow
        If Connect() = False Then Exit Sub
        ObjSondaggiRighe = New CLS_SondaggiRighe(ConMysql)

        ' The record is deleted by the key of the row the user is removing, before the grid drops
        ' the row.
        Dim IndRiga As Integer = e.Row.Index
        ObjSondaggiRighe.Cancella(DataGridView1.Rows(IndRiga).Cells("COL_codRigaSondaggio").Value)
        ObjSondaggiRighe = Nothing
        ConMysql.Close()
    End Sub
    ''' <summary>
    ''' Reads the connection string from CLS_Connessioni on every call. If opening fails, it shows a
    ''' message and returns False, and every caller then exits without using the database.
    ''' </summary>
    Private Function Connect() As Boolean
        Dim stringheConn As String
        Dim StringaConnessione As New CLS_Connessioni
        stringheConn = StringaConnessione.ConnMysql
        StringaConnessione = Nothing
        Try
            ConMysql.ConnectionString = stringheConn
            ConMysql.Open()
            Return True
        Catch ex As Exception
            MsgBox(My.Resources._FRM_Sondaggi.Errorenellaconnessionealserver)
            Return False
        End Try
    End Function
    Private Sub Nuovo()
        Annulla()
        ' The flags follow the order Nuovo, Salva, Lista, Stampa, Annulla, Cancella, so here
        ' Salva, Lista and Annulla are enabled.
        SettaToolbar(False, True, True, False, True, False)
    End Sub
    Private Sub Annulla()
        TXT_Data.Text = ""
        TXT_CodSondaggio.Text = ""
        TXT_Descrizione.Text = ""
        DataGridView1.Rows.Clear()
        ' This is the idle state: nothing is loaded, so Salva and Cancella are disabled.
        SettaToolbar(True, False, True, False, True, True)
    End Sub
    Private Sub Cancella()
        ' Only a loaded survey, one with a code, can be deleted. The user must then confirm before
        ' anything is removed.
        If TXT_CodSondaggio.Text = "" Then Exit Sub
        Dim risposta As DialogResult
        risposta = MsgBox(My.Resources._FRM_Sondaggi.Seisicurodicancellareilsondaggio, MsgBoxStyle.Information + MsgBoxStyle.YesNo, My.Resources._FRM_Sondaggi.Sondaggio)
        If risposta = MsgBoxResult.No Then Exit Sub
        If Connect() = False Then Exit Sub
        ObjSondaggi = New CLS_Sondaggi(ConMysql)
        ObjSondaggi.Cancella(TXT_CodSondaggio.Text)
        ObjSondaggi = Nothing
        'cancello i dati della griglia
        ObjSondaggiRighe = New CLS_SondaggiRighe(ConMysql)
        For Each Riga As DataGridViewRow In DataGridView1.Rows
            ' Rows with no key are skipped, such as the entry row or rows never saved.
            If Riga.Cells("COL_codRigaSondaggio").Value & "" <> "" Then ObjSondaggiRighe.Cancella(Riga.Cells("COL_codRigaSondaggio").Value)
        Next
        ObjSondaggiRighe = Nothing
        ConMysql.Close()
        If Err.Number = 0 Then MsgBox(My.Resources._FRM_Sondaggi.CancellazioneeseguitaconSuccesso, MsgBoxStyle.Information, My.Resources._FRM_Sondaggi.Sondaggio)
        ' The form is cleared even when nothing reported an error, so no deleted survey remains on
        ' screen.
        Annulla()
    End Sub
    Private Sub ImpostavariabiliOggetto()
        ' Copies the form fields into ObjSondaggi, which must already be built on an open
        ' connection. A non-numeric vote count becomes 0.
        With ObjSondaggi
            .DataInserimento = TXT_Data.Text
            .Descrizione = TXT_Descrizione.Text
            .Numvoti = Val(TXT_NumVoti.Text)
        End With
    End Sub
    Private Sub CaricaVariabiliOggetto()
        ' Reverses ImpostavariabiliOggetto after cerca has filled ObjSondaggi.
        With ObjSondaggi
            TXT_Data.Text = .DataInserimento
            TXT_Descrizione.Text = .Descrizione
            TXT_NumVoti.Text = .Numvoti
        End With
    End Sub
    ''' <summary>
    ''' Checks run in order: description, then date present, then date parsable. The first failure
    ''' shows its message and returns False.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_Descrizione.Text = "" Then
            MsgBox(My.Resources._FRM_Sondaggi.Attenzioneinserireiltitolodelsondaggio, MsgBoxStyle.Critical, My.Resources._FRM_Sondaggi.Sondaggio)
            Return False
        End If
        If TXT_Data.Text = "" Then
            MsgBox(My.Resources._FRM_Sondaggi.Attenzioneinserireladatadelsondaggio, MsgBoxStyle.Critical, My.Resources._FRM_Sondaggi.Sondaggio)
            Return False
        End If
        If IsDate(TXT_Data.Text) = False Then
            MsgBox(My.Resources._FRM_Sondaggi.Attenzioneinserireunvaloredatavalido, MsgBoxStyle.Critical, My.Resources._FRM_Sondaggi.Sondaggio)
            Return False
        End If
        Return True
    End Function
    Private Sub Salva()
        If Controllo() = False Then Exit Sub
        If Connect() = False Then Exit Sub
        ObjSondaggi = New CLS_Sondaggi(ConMysql)
        ImpostavariabiliOggetto()

        ' A present code means an existing survey, which is updated. An empty code means a new
        ' one, which is inserted.
        If TXT_CodSondaggio.Text <> "" Then
            ObjSondaggi.Modifica(TXT_CodSondaggio.Text)
        Else
            ObjSondaggi.Inserisci()
        End If

        ObjSondaggi = Nothing
        ConMysql.Close()

        If Err.Number = 0 Then
            MsgBox(My.Resources._FRM_Sondaggi.Salvataggioeffettuatoconsuccesso, MsgBoxStyle.Information, "Link")
        End If
        ' The form is cleared after saving, so a newly inserted survey must be reopened through
        ' Lista to edit its options.
        Annulla()

    End Sub
    Private Sub Lista()
        Dim F_Lista As New FRM_Lista
        If Connect() = False Then Exit Sub
        ObjSondaggi = New CLS_Sondaggi(ConMysql)
        ' The list dialog is filled before it is shown. Its selected code comes back through
        ' Codice_Selezionato when the user confirms with OK.
        ObjSondaggi.CaricaLista(F_Lista.ListView1)
        F_Lista.ShowDialog()
        If F_Lista.DialogResult = Windows.Forms.DialogResult.OK Then
            TXT_CodSondaggio.Text = F_Lista.Codice_Selezionato
            ObjSondaggi.cerca(TXT_CodSondaggio.Text)
            CaricaVariabiliOggetto()
            ' With a survey loaded, every button except Nuovo is enabled.
            SettaToolbar(False, True, True, True, True, True)
            ' CaricaGriglia uses ConMysql while it is still open, which is why the connection is
            ' closed only after this block.
            CaricaGriglia()
        End If
        ObjSondaggi = Nothing
        ConMysql.Close()
    End Sub
    Private Sub CaricaGriglia()
        ' The flag stays on while CaricaDatagridRighe fills the grid, so loading the rows does not
        ' write them back as updates.
        InScrittura = True
        ObjSondaggiRighe = New CLS_SondaggiRighe(ConMysql)
        ObjSondaggiRighe.CaricaDatagridRighe(TXT_CodSondaggio.Text, DataGridView1)
        ObjSondaggiRighe = Nothing
        InScrittura = False
    End Sub
    Private Sub SettaToolbar(ByVal Nuovo As Boolean, ByVal salva As Boolean, ByVal lista As Boolean, ByVal stampa As Boolean, ByVal annulla As Boolean, ByVal cancella As Boolean)
        ' The flags map to button indices 0, 1, 3, 4, 5 and 7. Indices 2 and 6 are not touched
        ' here.
        ToolBar1.Buttons(0).Enabled = Nuovo
        ToolBar1.Buttons(1).Enabled = salva
        ToolBar1.Buttons(3).Enabled = lista
        ToolBar1.Buttons(4).Enabled = stampa
        ToolBar1.Buttons(5).Enabled = annulla
        ToolBar1.Buttons(7).Enabled = cancella
    End Sub
    Private Sub FRM_CategoriaMerceologica_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For any culture other than it-IT, the UI culture is switched so that the My.Resources
        ' lookups in Traduci resolve in that language.
        If nameCult <> "it-IT" Then
            Dim myCI As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        SettaToolbar(True, False, True, False, True, False)
        ' The grid's key presses are wired in code to CancellaRigheSelezionate rather than through
        ' a Handles clause.
        AddHandler DataGridView1.KeyDown, AddressOf CancellaRigheSelezionate
    End Sub
    Private Sub Traduci()
        LBL_Descrizione.Text = My.Resources._FRM_Sondaggi.COL_DescOpzione
        COL_DescOpzione.HeaderText = My.Resources._FRM_Sondaggi.COL_DescOpzione
        COL_Voti.HeaderText = My.Resources._FRM_Sondaggi.COL_Voti
        ToolBarButton1.Text = My.Resources._FRM_Sondaggi.Nuovo
        ToolBarButton2.Text = My.Resources._FRM_Sondaggi.Salva
        ToolBarButton4.Text = My.Resources._FRM_Sondaggi.Lista
        ' The print caption comes from the _FRM_Lista resources, not from _FRM_Sondaggi.
        ToolBarButton6.Text = My.Resources._FRM_Lista.Stampa
        ToolBarButton7.Text = My.Resources._FRM_Sondaggi.Annulla
        ToolBarButton9.Text = My.Resources._FRM_Sondaggi.Cancella
        ToolBarButton10.Text = My.Resources._FRM_Sondaggi.Esc
    End Sub
End Class
