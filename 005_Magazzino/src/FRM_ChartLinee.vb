''' <summary>
''' Line chart of the sales per month. The caller fills Sales and Months (same index) before
''' ShowDialog; entries with no month are not drawn.
''' </summary>
Public Class FRM_ChartLinee
    Public Sales(11) As Integer
    Public Months(11) As String

    Private Sub FRM_ChartLinee_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Dim punti As New List(Of Integer)
        Dim massimo As Integer = 1
        Dim minimo As Integer = 0
        For i As Integer = 0 To Math.Min(Months.Length, Sales.Length) - 1
            If Months(i) <> "" Then
                punti.Add(i)
                massimo = Math.Max(massimo, Sales(i))
                minimo = Math.Min(minimo, Sales(i))
            End If
        Next
        If punti.Count = 0 Then Exit Sub

        Dim area As New Rectangle(60, 30, ClientSize.Width - 130, ClientSize.Height - 80)
        Dim passo As Single = area.Width / Math.Max(punti.Count - 1, 1)
        Dim zero As Single = area.Bottom + minimo * area.Height / (massimo - minimo)
        e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        e.Graphics.DrawLine(Pens.Black, area.Left, area.Top, area.Left, area.Bottom)
        e.Graphics.DrawLine(Pens.Black, area.Left, zero, area.Right, zero)
        e.Graphics.DrawString(CStr(massimo), Font, Brushes.Black, 5, area.Top - 7)
        e.Graphics.DrawString("0", Font, Brushes.Black, 5, zero - 7)

        Dim Linea As New Pen(Color.Blue, 2)
        Dim precedente As PointF
        For n As Integer = 0 To punti.Count - 1
            Dim i As Integer = punti(n)
            Dim p As New PointF(area.Left + n * passo, zero - Sales(i) * area.Height / (massimo - minimo))
            If n > 0 Then e.Graphics.DrawLine(Linea, precedente, p)
            e.Graphics.FillEllipse(Brushes.Blue, p.X - 3, p.Y - 3, 6, 6)
            e.Graphics.DrawString(CStr(Sales(i)), Font, Brushes.Blue, p.X + 4, p.Y - 16)
            e.Graphics.DrawString(Months(i), Font, Brushes.Black, p.X - e.Graphics.MeasureString(Months(i), Font).Width / 2, area.Bottom + 8)
            precedente = p
        Next
    End Sub

    Private Sub FRM_ChartLinee_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Invalidate()
    End Sub
End Class
