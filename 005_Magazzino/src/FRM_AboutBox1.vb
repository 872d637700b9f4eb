''' <summary>
''' About box that fills its labels from the assembly's application info when it loads. If nameCult
''' is anything other than "it-IT", it switches the thread's UI culture and overwrites the title,
''' version and description with localized resource strings. The form closes on Escape or the OK
''' button, and clicking the picture opens a donation page.
''' </summary>
Public Class FRM_AboutBox1


    Private Sub FRM_AboutBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    End Sub

    Private Sub FRM_AboutBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub FRM_AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The UI culture must be set before Traduci runs so that the My.Resources lookups there
        ' resolve against nameCult.
        If nameCult <> "it-IT" Then
            Dim culture As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
        End If

        ' Set the title of the form. 
        Dim applicationTitle As String
        ' An empty Title falls back to the assembly name without its extension.
        If My.Application.Info.Title <> "" Then
            applicationTitle = My.Application.Info.Title
        Else
            applicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", applicationTitle)


        ' Initialize all of the text displayed on the About Box. 
        Me.LabelProductName.Text = My.Application.Info.ProductName
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString) & " Beta"
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName

        ' This runs last so the localized strings replace the defaults set above. Only this path
        ' fills TextBoxDescription.
        If nameCult <> "it-IT" Then
            Traduci(applicationTitle)
        End If

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub Traduci(ByVal applicationTitle As String)
        Me.Text = String.Format(My.Resources._FRM_AboutBox1.AboutZer, applicationTitle)
        Me.LabelVersion.Text = String.Format(My.Resources._FRM_AboutBox1.VersionZer, My.Application.Info.Version.ToString)
        TextBoxDescription.Text = My.Resources._FRM_AboutBox1.about

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

        ' Process.Start opens the address with the system's default handler for web links.
        System.Diagnostics.Process.Start("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=YOUR_PAYPAL_ID&lc=IE&item_name=example%2enet&currency_code=EUR&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHosted")
    End Sub
End Class
