''' <summary>
''' Form whose button runs the stock restore of CLS_RipristinoGiacenze, showing progress on
''' ProgressBar1, then closes its connection and, when Err is clear, confirms and closes itself; on
''' load it retranslates captions for a non-Italian culture.
''' </summary>
Public Class FRM_RIpristinoGiacenze


    Private Sub CMD_Sblocca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CMD_Sblocca.Click
        RipristinaGiacenze()
    End Sub
    ''' <summary>
    ''' Creates or overwrites the file named by the resource and writes this form's window handle
    ''' into it as text.
    ''' </summary>
    Private Sub ScriviHandle()
        Dim sWriter As IO.StreamWriter

        sWriter = IO.File.CreateText(My.Resources._FRM_RIpristinoGiacenze.logPointtxt)
        sWriter.WriteLine(Me.Handle.ToString)
        sWriter.Close()
    End Sub

    Private Sub FRM_SbloccaStampa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The UI culture is set before Traduci so that its My.Resources lookups resolve for
        ' nameCult.
        If Not nameCult = "it-IT" Then
            Dim ci As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
    End Sub
    Private Sub RipristinaGiacenze()
        Dim ap As New CLS_RipristinoGiacenze

        ap.RipristinaGiacenze(ProgressBar1)
        ap.ChiudiConnessione()
        ap = Nothing
        ' The bar is forced to full however far the restore routine moved it.
        ProgressBar1.Value = 100
        ' The message and the closing happen only when Err holds no error number.
        If Err.Number = 0 Then

            MsgBox(My.Resources._FRM_RIpristinoGiacenze.Giacenzeripristinate, MsgBoxStyle.Information, My.Resources._FRM_RIpristinoGiacenze.Giacenze)
            Me.Close()
        End If
    End Sub
    Private Sub Traduci()
        HelpProvider1.SetHelpString(CMD_Sblocca, My.Resources._FRM_RIpristinoGiacenze.Ripristinalegiacenzeinbaseaicarichieffettuatieallevendite)
        CMD_Sblocca.Text = My.Resources._FRM_RIpristinoGiacenze.Ripristina
        Me.Text = My.Resources._FRM_RIpristinoGiacenze.RipristinoGiacenze
    End Sub
End Class
