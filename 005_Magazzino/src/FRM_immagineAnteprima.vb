''' <summary>
''' Form that closes when its toolbar button tagged Esc is pressed and, on load, sets the thread's
''' UI culture from NameCult and calls Traduci unless NameCult is it-IT.
''' </summary>
Public Class FRM_immagineAnteprima

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Buttons are told apart by Tag, and any other tag does nothing.
        Select Case e.Button.Tag
            Case "Esc"
                Me.Close()

        End Select
    End Sub

    Private Sub FRM_immagineAnteprima_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' it-IT skips both steps; any other NameCult must be a culture name that CultureInfo
        ' accepts.
        If NameCult <> "it-IT" Then
            Dim lang As New System.Globalization.CultureInfo(NameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(NameCult)

            Traduci()
        End If
    End Sub


    Private Sub Traduci()

    End Sub
End Class
