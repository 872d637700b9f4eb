' Creates the database for a new accounting year by copying the current database file to a new
' path, pointing the connection at the copy and emptying it. The user picks the current file with
' an open dialog and the target with a save dialog whose default name contains the year. The
' toolbar's start button then validates the year and runs copy, reconnect and empty in that order.
' On load the form translates its texts when the culture is not Italian and writes its window
' handle to a text file.
Imports System.IO
Imports Magazzino.Modulo1
Imports System.Globalization
Imports System.Threading
Public Class FRM_AnnoCOntabile
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Dispatches on the button's Tag string; a tag without a matching case, such as the help
        ' button's, does nothing here.
        Select Case (e.Button.Tag)


            Case "Avvia" : Avvia()
            Case "Esc" : Me.Close()
        End Select

    End Sub
    Private Sub Avvia()

        ' The year is checked again here because it can be changed after the save path was chosen.
        If Controllo() = False Then
            Exit Sub
        End If
        ' Both paths must be filled in; otherwise the procedure returns without any message.
        If TXT_DatabaseInCorso.Text = "" Or TXT_DatabaseNuovo.Text = "" Then Exit Sub
        ' The copy must finish before the connection is switched, so that SvuotaDatabase empties
        ' the new file and not the one in use.
        FileCopy(TXT_DatabaseInCorso.Text, TXT_DatabaseNuovo.Text)
        ' Fixed three-second pause, which blocks the form's thread.
        Thread.Sleep(3000)
        ImpostaVariabileConnessione(TXT_DatabaseNuovo.Text)
        SvuotaDatabase()

        ' Avvia has no error handler of its own, so the success message depends only on Err.Number
        ' still being zero after the calls above.
        If Err.Number = 0 Then MsgBox(My.Resources._FRM_AnnoContabile.CreazioneNuovoannoriuscitaCorrettamentereimpostareilDSNversoilnuovoDatabase, MsgBoxStyle.Information, "")

    End Sub
    ''' <summary>
    ''' Returns True only for a non-empty, numeric, exactly four-character year: "2024" passes, "24"
    ''' fails the length check and "20a4" fails IsNumeric. On failure it shows a message and puts
    ''' the focus back on the field.
    ''' </summary>
    Private Function Controllo() As Boolean
        If TXT_AnnoContabile.Text = "" Then
            MsgBox(My.Resources._FRM_AnnoContabile.Attenzioneinserirenuovoannocontabile, MsgBoxStyle.Critical, "")
            TXT_AnnoContabile.Focus()
            Controllo = False
            Exit Function
        End If
        If Not IsNumeric(TXT_AnnoContabile.Text) Then
            MsgBox(My.Resources._FRM_AnnoContabile.AttenzioneinserireNumerovalidoperannocontabile, MsgBoxStyle.Critical, "")
            TXT_AnnoContabile.Focus()
            ' Selects the whole text so the user can retype the year directly.
            TXT_AnnoContabile.SelectionStart = 0
            TXT_AnnoContabile.SelectionLength = Len(TXT_AnnoContabile.Text)
            Controllo = False
            Exit Function
        End If
        If Len(TXT_AnnoContabile.Text) <> 4 Then
            MsgBox(My.Resources._FRM_AnnoContabile.AttenzioneinserireNumerovalidoperannocontabile, MsgBoxStyle.Critical, "")
            TXT_AnnoContabile.Focus()
            TXT_AnnoContabile.SelectionStart = 0
            TXT_AnnoContabile.SelectionLength = Len(TXT_AnnoContabile.Text)
            Controllo = False
            Exit Function
        End If
        Controllo = True

    End Function

    Private Sub CMD_Database_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Database.Click
        On Error Resume Next
        OpenFileDialog1.InitialDirectory = Application.StartupPath
        ' The dialog result is not checked, so the box takes whatever FileName holds after the
        ' dialog closes, even on cancel.
        OpenFileDialog1.ShowDialog()
        TXT_DatabaseInCorso.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub CMD_Salvataggio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Salvataggio.Click
        ' The year must be valid first because the proposed file name embeds it, for example
        ' prefix + "2024" + extension from the resources.
        If Controllo() = False Then Exit Sub
        On Error Resume Next
        SaveFileDialog1.FileName = My.Resources._FRM_AnnoContabile.Magazzino & TXT_AnnoContabile.Text & My.Resources._FRM_AnnoContabile.Pointaccdb
        SaveFileDialog1.InitialDirectory = Application.StartupPath
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            TXT_DatabaseNuovo.Text = SaveFileDialog1.FileName
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For "it-IT" the controls keep their initial texts. For any other culture the UI culture
        ' is set first, so that Traduci reads resources in that culture.
        If nameCult <> "it-IT" Then
            Dim myCultureInfo As New CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        ScriviHandle()

    End Sub
    Private Sub ScriviHandle()
        Dim mySW As StreamWriter
        ' CreateText overwrites any existing file and writes the handle as a decimal number on one
        ' line.
        mySW = File.CreateText(My.Resources._FRM_AnnoContabile.logPointtxt)
        mySW.WriteLine(Me.Handle.ToString)
        mySW.Close()


    End Sub

    ''' <summary>
    ''' Reassigns texts, tooltips, help strings and fonts from the form's resources.
    ''' </summary>
    Private Sub Traduci()

        Me.HelpProvider1.SetHelpString(Me.TXT_AnnoContabile, My.Resources._FRM_AnnoContabile.immettereilnuovoannocontabile)
        Me.Label1.Text = My.Resources._FRM_AnnoContabile.NuovoAnnoContabile
        Me.ToolBarButton1.Text = My.Resources._FRM_AnnoContabile.Avvia
        Me.ToolBarButton1.ToolTipText = My.Resources._FRM_AnnoContabile.AvvialaProceduradicreazionenuovoanno
        Me.ToolBarButton2.Text = My.Resources._FRM_AnnoContabile.Help
        Me.ToolBarButton3.Text = My.Resources._FRM_AnnoContabile.Esc
        Me.TXT_DatabaseInCorso.Font = New System.Drawing.Font(My.Resources._FRM_AnnoContabile.Arial, 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.TXT_DatabaseInCorso, My.Resources._FRM_AnnoContabile.selezionareildatabaseconcuisistalavorando)
        Me.TXT_DatabaseNuovo.Font = New System.Drawing.Font(My.Resources._FRM_AnnoContabile.Arial, 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.TXT_DatabaseNuovo, My.Resources._FRM_AnnoContabile.specificareladirectoryincuicreareildatabaseperilnuovoannoContabile)
        ' This default name has no year; CMD_Salvataggio_Click replaces it with a name built from
        ' the year.
        Me.SaveFileDialog1.FileName = My.Resources._FRM_AnnoContabile.MagazzinoPointaccdb
        Me.OpenFileDialog1.Filter = My.Resources._FRM_AnnoContabile.databasePointaccdb
        Me.Frame4.Font = New System.Drawing.Font(My.Resources._FRM_AnnoContabile.Arial, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.Text = My.Resources._FRM_AnnoContabile.DatabaseinCorso
        Me.CMD_Database.Font = New System.Drawing.Font(My.Resources._FRM_AnnoContabile.Arial, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))


        Me.HelpProvider1.SetHelpString(Me.CMD_Database, My.Resources._FRM_AnnoContabile.selezionareildatabaseconcuisistalavorando)
        Me.CMD_Database.Text = My.Resources._FRM_AnnoContabile.PointPointPoint
        Me.GroupBox1.Font = New System.Drawing.Font(My.Resources._FRM_AnnoContabile.Arial, 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Text = My.Resources._FRM_AnnoContabile.DatabaseNuovoAnno
        Me.CMD_Salvataggio.Font = New System.Drawing.Font(My.Resources._FRM_AnnoContabile.Arial, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))


        HelpProvider1.SetHelpString(Me.CMD_Salvataggio, My.Resources._FRM_AnnoContabile.specificareladirectoryincuicreareildatabaseperilnuovoannoContabile)
        Me.CMD_Salvataggio.Text = My.Resources._FRM_AnnoContabile.PointPointPoint

        Me.Text = My.Resources._FRM_AnnoContabile.ChiusuraAnnoContabile


    End Sub
End Class
