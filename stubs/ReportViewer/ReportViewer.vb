' Stand-in for Microsoft.Reporting.WinForms, the report renderer whose ReportViewer control FRM_StampaRD
' shows the document in. It reads no report layout: RefreshReport shows the report's parameters and, for
' each data source it is given (the header, the rows, the company's data), its name and its rows in a grid.
Namespace Global.Microsoft.Reporting.WinForms
    Public Enum ProcessingMode
        Local
        Remote
    End Enum

    Public Class ReportParameter
        Public Sub New(ByVal name As String, ByVal value As String)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Value As String
    End Class

    Public Class ReportDataSource
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportPath As String
        Public Property ReportEmbeddedResource As String
        Public Property EnableExternalImages As Boolean
        Friend ReadOnly Parametri As New Dictionary(Of String, String)
        Public Sub SetParameters(ByVal ParamArray parameters() As ReportParameter)
            For Each p As ReportParameter In parameters
                Parametri(p.Name) = p.Value
            Next
        End Sub
    End Class

    Public Class ReportViewer
        Inherits FlowLayoutPanel
        Public ReadOnly Property LocalReport As New LocalReport
        Public Property ProcessingMode As ProcessingMode

        Public Sub New()
            FlowDirection = FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
        End Sub

        Public Sub RefreshReport()
            Controls.Clear()
            Controls.Add(New Label With {.AutoSize = True, .Text = String.Join("   ", LocalReport.Parametri.Select(Function(p) p.Key & ": " & p.Value))})
            For Each sorgente As ReportDataSource In LocalReport.DataSources
                Dim righe As Integer = If(TypeOf sorgente.Value Is DataTable, sorgente.Value.Rows.Count, sorgente.Value.Count)
                Controls.Add(New Label With {.AutoSize = True, .Text = sorgente.Name, .Font = New Font(Font, FontStyle.Bold)})
                Controls.Add(New DataGridView With {.DataSource = sorgente.Value, .ReadOnly = True, .AllowUserToAddRows = False, .RowHeadersVisible = False,
                    .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells, .Width = ClientSize.Width - 30, .Height = 45 + 22 * righe})
            Next
        End Sub
    End Class
End Namespace
