''' <summary>
''' Article picker. A click on a row fills Codice_Selezionato (column 0) and Descrizione_Selezionata
''' (column 1) and closes with DialogResult OK.
''' </summary>
Public Class FRM_ListaArticoli

    Public Codice_Selezionato As String
    Public Descrizione_Selezionata As String

    Private Sub FRM_ListaArticoli_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Form1 and FRM_ProdottiCorrelati fill the list before showing it; FRM_Carico and FRM_Fattura do not.
        If ListView1.Columns.Count = 0 Then
            Dim ObjArticoli As New CLS_Articoli
            ObjArticoli.CaricaListaArticoli(ListView1, Me, "")
            ObjArticoli.ChiudiCOnnessione()
        End If
    End Sub

    Private Sub SelezionaVoce()
        If ListView1.SelectedItems.Count = 0 Then Exit Sub
        Codice_Selezionato = ListView1.SelectedItems(0).Text
        Descrizione_Selezionata = ListView1.SelectedItems(0).SubItems(1).Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub ListView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.Click
        SelezionaVoce()
    End Sub

    ' Each click on a header sorts by that column, flipping the order.
    Private Sub ListView1_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListView1.ColumnClick
        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If
        ListView1.ListViewItemSorter = New ListViewItemComparer(e.Column)
        ListView1.Sort()
    End Sub

    ' The first article whose description starts with the typed text (any case) is selected.
    Private Sub TXT_Ricerca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_Ricerca.TextChanged
        If Trim(TXT_Ricerca.Text) = "" Then Exit Sub
        For Each voce As ListViewItem In ListView1.Items
            If voce.SubItems(1).Text.StartsWith(TXT_Ricerca.Text, StringComparison.CurrentCultureIgnoreCase) Then
                voce.Selected = True
                voce.EnsureVisible()
                Exit For
            End If
        Next
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Seleziona"
                SelezionaVoce()
            Case "Esc"
                Me.Close()
        End Select
    End Sub
End Class
