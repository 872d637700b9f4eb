''' <summary>
''' A one-day picker dialog: clicking a calendar day stores it in in_DataSelezionata and closes with
''' OK, so the caller reads that field after ShowDialog returns OK.
''' </summary>
Public Class frm_Data
    Public in_DataSelezionata As Date
    Private Sub MonthCalendar1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MonthCalendar1.DateSelected
        ' Only the first day of the selected range is kept, with its time part dropped.
        in_DataSelezionata = e.Start.Date
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub frm_Data_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Italian texts are the form's built-in ones; any other nameCult switches the UI culture
        ' first, so the resource lookups in Traduci return that culture's strings.
        If nameCult <> "it-IT" Then
            'imposto la cultura di questa thread
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
    End Sub
    Private Sub Traduci()

        Me.HelpProvider1.SetHelpString( _
       Me.MonthCalendar1, My.Resources._FRM_Data.facendoClicksullagiornoperscegliereladataperspostarsidiqualchemeseb)
        Me.Font = New Drawing.Font(My.Resources._FRM_Data.MicrosoftSansSerif, 9.0!, Drawing.FontStyle.Regular, Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Text = My.Resources._FRM_Data.Data
    End Sub
End Class
