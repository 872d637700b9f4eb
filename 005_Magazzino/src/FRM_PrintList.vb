Imports System.Drawing.Printing
''' <summary>
''' Print preview of a list. The caller sets LST (its ListView, shown as it is: filtered, sorted)
''' and tbHeader.Text (the title) before ShowDialog. Columns of width zero are hidden and not printed.
''' </summary>
Public Class FRM_PrintList
    Public LST As ListView
    Dim RigaArrivato As Integer
    Dim Pagina As Integer
    Dim PrintTitolo As New Font("Courier New", 12, FontStyle.Bold)

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As PrintEventArgs) Handles PrintDocument1.BeginPrint
        RigaArrivato = 0
        Pagina = 0
    End Sub

    ' Title, column headers, then as many rows as the page holds; the rest go on the next pages.
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim m As Rectangle = e.MarginBounds
        Dim FontIntestazione As New Font(LST.Font, FontStyle.Bold)
        Dim altezza As Single = LST.Font.GetHeight(e.Graphics) + 4
        Dim larghezza As Integer = 0
        For Each c As ColumnHeader In LST.Columns
            If c.Width > 0 Then larghezza += c.Width
        Next
        ' the columns keep their proportions, narrowed to the page width when wider
        Dim scala As Single = Math.Min(1, m.Width / Math.Max(larghezza, 1))
        Pagina += 1

        Dim y As Single = m.Top
        e.Graphics.DrawString(tbHeader.Text, PrintTitolo, Brushes.Black, m.Left, y)
        y += PrintTitolo.GetHeight(e.Graphics) + 10
        ScriviRiga(e, Nothing, FontIntestazione, y, scala, altezza)
        y += altezza
        e.Graphics.DrawLine(Pens.Black, m.Left, y, m.Right, y)

        Do While RigaArrivato < LST.Items.Count AndAlso y + altezza <= m.Bottom
            ScriviRiga(e, LST.Items(RigaArrivato), LST.Font, y, scala, altezza)
            y += altezza
            RigaArrivato += 1
        Loop

        e.Graphics.DrawString(Date.Today & "    Pagina: " & Pagina, LST.Font, Brushes.Black, m.Left, m.Bottom + 10)
        e.HasMorePages = RigaArrivato < LST.Items.Count
    End Sub

    ' Voce Nothing writes the column headers.
    Private Sub ScriviRiga(ByVal e As PrintPageEventArgs, ByVal Voce As ListViewItem, ByVal Carattere As Font, ByVal y As Single, ByVal scala As Single, ByVal altezza As Single)
        Dim x As Single = e.MarginBounds.Left
        Dim testo As String
        For Each c As ColumnHeader In LST.Columns
            If c.Width > 0 Then
                If Voce Is Nothing Then
                    testo = c.Text
                ElseIf c.Index < Voce.SubItems.Count Then
                    testo = Voce.SubItems(c.Index).Text
                Else
                    testo = ""
                End If
                Dim formato As New StringFormat(StringFormatFlags.NoWrap)
                formato.Trimming = StringTrimming.EllipsisCharacter
                If c.TextAlign = HorizontalAlignment.Right Then formato.Alignment = StringAlignment.Far
                If c.TextAlign = HorizontalAlignment.Center Then formato.Alignment = StringAlignment.Center
                e.Graphics.DrawString(testo, Carattere, Brushes.Black, New RectangleF(x, y, c.Width * scala - 4, altezza), formato)
                x += c.Width * scala
            End If
        Next
    End Sub

    ' Refreshed when the box is left, not at each key: the refresh takes the focus from the box.
    Private Sub tbHeader_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbHeader.Leave
        If Visible Then PrintPreviewControl1.InvalidatePreview()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "stampa"
                Try
                    StampaDocumento(PrintDocument1)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            Case "esci"
                Me.Close()
        End Select
    End Sub
End Class
