''' <summary>
''' Compacts a database file the user picks, replacing it in place, and shows the result in a
''' message box. The two browse buttons fill the database and folder text boxes, and the toolbar's
''' start button passes both texts to Compatta. Compatta has the JRO Jet engine write a compacted
''' copy into that folder, deletes the original, copies the compacted file over it and then removes
''' the copy. When the culture is not Italian, loading the form switches the UI culture and reloads
''' every caption from resources.
''' </summary>
Public Class FRM_CompattaDatabase

	Public Sub New()
		MyBase.New()

		'Chiamata richiesta da Windows Form Designer.
		InitializeComponent()

	End Sub

	Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
		' The UI culture is set before Traduci runs so that its resource lookups return texts for
		' the new culture.
		If nameCult <> "it-IT" Then
			Dim newCulture1 As New System.Globalization.CultureInfo(nameCult)
			System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
			Traduci()
        End If
    End Sub
    Private Sub ScriviHandle()
        Dim sw As IO.StreamWriter
        ' CreateText overwrites any earlier file, so the file holds only the latest window handle.
        sw = System.IO.File.CreateText(My.Resources._CompattaDatabase.logPointtxt)
        sw.WriteLine(Me.Handle.ToString)
        sw.Close()
    End Sub
    ''' <summary>
    ''' Dest is joined to the temporary file name by plain concatenation, so it has to end with a
    ''' path separator, as the default C:\ does; the folder dialog gives none, so one is added.
    ''' </summary>
    Private Sub Compatta(ByVal Sorg As String, ByVal Dest As String)
        Dim Engine As JRO.JetEngine
        Dim srcConn As String
        Dim DestConn As String

        Engine = New JRO.JetEngine
        If Not Dest.EndsWith(IO.Path.DirectorySeparatorChar) Then Dest &= IO.Path.DirectorySeparatorChar
        ' Source and destination are opened with the same password, so the compacted copy keeps
        ' it.
        srcConn = Get_ConnectionString(Sorg, PassDb)
        DestConn = Get_ConnectionString(Dest & My.Resources._CompattaDatabase.TempPointaccdb, PassDb)
        ' A leftover temporary file is only deleted here and no compaction runs, so the user has
        ' to start the command again.
        If System.IO.File.Exists(Dest & My.Resources._CompattaDatabase.TempPointaccdb) Then ' se il file esiste è perchè è avanzato
            My.Computer.FileSystem.DeleteFile(Dest & My.Resources._CompattaDatabase.TempPointaccdb)
            Exit Sub
        End If
        ' Only failures from the compaction onward reach the handler; a failed delete above is not
        ' caught here.
        On Error GoTo Err
        Engine.CompactDatabase(srcConn, DestConn)

        Engine = Nothing
        ' Sorg is deleted before the copy, so a failing copy reaches the handler with the original
        ' gone and the compacted file still in Dest.
        Kill(Sorg)
        FileCopy(Dest & My.Resources._CompattaDatabase.TempPointaccdb, Sorg)
        Kill(Dest & My.Resources._CompattaDatabase.TempPointaccdb)
        MsgBox(My.Resources._CompattaDatabase.CompattazionedeldatabaseterminataconsuccessoPoint, MsgBoxStyle.Information, "")
        Exit Sub
Err:
        MsgBox(My.Resources._CompattaDatabase.Erroreduranteiltentativodicompattazionedeldatabase & Err().Description & ".", MsgBoxStyle.Critical, "")

    End Sub

    Private Sub CMD_Database_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Database.Click
        On Error Resume Next
        ' Cancelling either dialog still copies its current value into the text box, and the
        ' resumed error handling hides any dialog failure.
        OpenFileDialog1.InitialDirectory = Application.ExecutablePath
        OpenFileDialog1.Filter = My.Resources._CompattaDatabase.Pointaccdb
        OpenFileDialog1.ShowDialog()
        TXT_Database.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub CMD_CartellaTemporanea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_CartellaTemporanea.Click
        On Error Resume Next
        FolderBrowserDialog1.ShowDialog()
        TXT_CartellaTemporanea.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Tags are compared with fixed Italian strings, while Traduci sets them from resources.
        Select Case e.Button.Tag
            Case "avvia"
                Compatta(TXT_Database.Text, TXT_CartellaTemporanea.Text)
            Case "esc"
                Me.Close()
        End Select
    End Sub

    Private Sub Traduci()
        ' Also resets the temporary folder box to the default path from resources.
        TXT_CartellaTemporanea.Text = My.Resources._CompattaDatabase.C
        Label1.Text = My.Resources._CompattaDatabase.DatabasedaCompattare
        Label2.Text = My.Resources._CompattaDatabase.DirectoryFileTemporaneo
        StatusBar1.Text = My.Resources._CompattaDatabase.StatusBarUno
        ToolBarButton1.Tag = My.Resources._CompattaDatabase.avvia
        ToolBarButton1.Text = My.Resources._CompattaDatabase.avvia
        ToolBarButton2.Tag = My.Resources._CompattaDatabase.esc
        ToolBarButton2.Text = My.Resources._CompattaDatabase.esc
        CMD_Database.Text = My.Resources._CompattaDatabase.PointPointPoint
        CMD_CartellaTemporanea.Text = My.Resources._CompattaDatabase.PointPointPoint
        OpenFileDialog1.Filter = My.Resources._CompattaDatabase.FilediDatabasePointaccdbPointaccdb
        Me.Text = My.Resources._CompattaDatabase.CompattaDatabase
    End Sub
End Class
