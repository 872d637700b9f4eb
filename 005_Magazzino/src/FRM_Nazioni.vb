' On load, unless the culture name is it-IT, switches the thread's UI culture and retitles the
' form from localized resources.
Imports System.Globalization
Imports System.Threading

Public Class FRM_Nazioni

    Private Sub Traduci()

        Me.Text = My.Resources._FRM_Nazioni.Nazioni

    End Sub

    Private Sub FRM_Nazioni_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If nameCult <> "it-IT" Then
            Dim ci As New CultureInfo(nameCult)
            ' Must run before Traduci so the resource lookup uses the new UI culture.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If
    End Sub
End Class
