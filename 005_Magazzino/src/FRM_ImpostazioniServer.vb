' Windows form for viewing and saving server settings: database, host, user and password, website,
' image folder, and the FTP space for images. On load it can switch the UI culture and relabel the
' controls from resources, then reads the stored settings into the text boxes. Saving checks two
' required fields, reads the stored record again, and inserts when no host comes back, otherwise
' updates it. The settings object is shared by the methods but exists only during a load or a
' save: each creates it, uses it, closes its connection and sets it back to Nothing.
Imports System.Globalization
Imports System.Threading
Imports System.Resources

Public Class FRM_ImpostazioniServer

#Region " Codice generato da Progettazione Windows Form "

#End Region
    ''' <summary>
    ''' Nothing outside CaricaImpostazioniServer and Salva, so the two copy methods below may only
    ''' be called while one of those has it set.
    ''' </summary>
    Dim ObjImpostazioniServer As CLS_ImpostazioniServer

    Private Sub FRM_ImpostazioniServer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Inserire il codice dell'utente per inizializzare la pagina
        If nameCult <> "it-IT" Then
            ' set the thread's culture

            'SET LANGUAGE FOR THE USER INTERFACE
            Dim ci As New CultureInfo(nameCult)
            ' Only the UI culture changes, and it must be set before Traduci so the My.Resources
            ' lookups return strings for nameCult.
            Thread.CurrentThread.CurrentUICulture = New CultureInfo(nameCult)
            Traduci()
        End If

        CaricaImpostazioniServer()
    End Sub

    ''' <summary>
    ''' CercaImpostazione must run before the copy so the properties hold the stored values, and the
    ''' connection is closed only after the text boxes are filled.
    ''' </summary>
    Private Sub CaricaImpostazioniServer()
        ObjImpostazioniServer = New CLS_ImpostazioniServer
        ObjImpostazioniServer.CercaImpostazione()
        CaricaVariabiliOggetto()
        ObjImpostazioniServer.ChiudiConnessione()
        ObjImpostazioniServer = Nothing
    End Sub

    ''' <summary>
    ''' Mirror of ValorizzaVariabiliOggetto, so a new setting needs a line in both.
    ''' </summary>
    Private Sub CaricaVariabiliOggetto()
        With ObjImpostazioniServer
            TXT_Database.Text = .DB
            TXT_Ost.Text = .OST
            TXT_Password.Text = .pas
            TXT_SItoInternet.Text = .SitoInternet
            TXT_User.Text = .USR
            TXT_CartellaImmagini.Text = .cartellaImmagini
            TXT_FTPost.Text = .FTPost
            TXT_FTPPass.Text = .FTPpass
            TXT_FTPuser.Text = .FTPuser
        End With
    End Sub

    Private Sub ValorizzaVariabiliOggetto()
        With ObjImpostazioniServer
            .DB = TXT_Database.Text
            .OST = TXT_Ost.Text
            .pas = TXT_Password.Text
            .SitoInternet = TXT_SItoInternet.Text
            .USR = TXT_User.Text
            .cartellaImmagini = TXT_CartellaImmagini.Text
            .FTPost = TXT_FTPost.Text
            .FTPpass = TXT_FTPPass.Text
            .FTPuser = TXT_FTPuser.Text
        End With
    End Sub

    ''' <summary>
    ''' Only the tags "Esc" and "Salva" are handled, so the other toolbar buttons do nothing when
    ''' clicked.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Esc"
                Me.Close()
            Case "Salva"
                Salva()
        End Select
    End Sub
    Private Sub Salva()
		' Returning here happens before the settings object is created, so no connection is opened
		' for invalid input.
		If COntrollo() = False Then
			Exit Sub
		End If
		ObjImpostazioniServer = New CLS_ImpostazioniServer
		Dim ris As String = ""
		With ObjImpostazioniServer
			' An empty OST after the lookup is treated as "no saved record yet", which decides
			' insert versus update.
			.CercaImpostazione()
			If .OST = "" Then
				ValorizzaVariabiliOggetto()
				' The result of Inserisci is not kept, so ris stays "" and the success message is
				' shown on this path.
				.Inserisci()
			Else
				ValorizzaVariabiliOggetto()
				' Modifica returns text: an empty string means success, anything else is shown to
				' the user as is.
				ris = .Modifica()
			End If
		End With
		' For example, after an insert or a clean update ris is "" and the localized success
		' message appears, otherwise the returned text is shown.
		If ris = "" Then
			MsgBox(My.Resources._FRM_ImpostazioniServer.Salvataggioavvenutoconsuccesso, MsgBoxStyle.Information, "")
		Else
			MsgBox(ris)
		End If
		' The connection is closed only after the message box is dismissed.
		ObjImpostazioniServer.ChiudiConnessione()
        ObjImpostazioniServer = Nothing
    End Sub

    ''' <summary>
    ''' Only database name and host are required, and the database is checked first; the first empty
    ''' field gets an error message and focus, and False stops the save. User, password and FTP
    ''' fields may be empty.
    ''' </summary>
    Private Function COntrollo() As Boolean
		If TXT_Database.Text = "" Then
			MsgBox(My.Resources._FRM_ImpostazioniServer.Attenzioneinserireilnomedeldatabase, MsgBoxStyle.Critical, "")
			TXT_Database.Focus()
			Return False
		End If
		If TXT_Ost.Text = "" Then
			MsgBox(My.Resources._FRM_ImpostazioniServer.Attenzioneinserireilnomedellost, MsgBoxStyle.Critical, "")
			TXT_Ost.Focus()
			Return False
		End If
		Return True
	End Function

    ''' <summary>
    ''' Each control gets its text from the resources and a 9 point font whose name also comes from
    ''' the resources. The Password, User and Ost strings are reused for the FTP group labels.
    ''' </summary>
    Private Sub Traduci()
		ToolBarButton3.Text = My.Resources._FRM_ImpostazioniServer.Nuovo
		ToolBarButton1.Text = My.Resources._FRM_ImpostazioniServer.Salva
		ToolBarButton5.Text = My.Resources._FRM_ImpostazioniServer.Modifica
		ToolBarButton8.Text = My.Resources._FRM_ImpostazioniServer.Annulla
		ToolBarButton4.Text = My.Resources._FRM_ImpostazioniServer.Lista
		ToolBarButton7.Text = My.Resources._FRM_ImpostazioniServer.Cancella
        ToolBarButton2.Text = My.Resources._FRM_ImpostazioniServer.Esc
        TXT_Database.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Label10.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label10.Text = My.Resources._FRM_ImpostazioniServer.DataBase
		TXT_Ost.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label1.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label1.Text = My.Resources._FRM_ImpostazioniServer.Ost
		TXT_User.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label2.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label2.Text = My.Resources._FRM_ImpostazioniServer.User
		TXT_Password.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label3.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label3.Text = My.Resources._FRM_ImpostazioniServer.Password
		TXT_SItoInternet.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label4.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label4.Text = My.Resources._FRM_ImpostazioniServer.SItoInternet
		GroupBox1.Text = My.Resources._FRM_ImpostazioniServer.SpazioFTPperimmagini
		TXT_FTPPass.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label5.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label5.Text = My.Resources._FRM_ImpostazioniServer.Password
		TXT_FTPuser.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label6.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label6.Text = My.Resources._FRM_ImpostazioniServer.User
		TXT_FTPost.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label7.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label7.Text = My.Resources._FRM_ImpostazioniServer.Ost
		TXT_CartellaImmagini.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label8.Font = New Font(My.Resources._FRM_ImpostazioniServer.MicrosoftSansSerif, 9, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Label8.Text = My.Resources._FRM_ImpostazioniServer.CartellaImmagini
		Me.Text = My.Resources._FRM_ImpostazioniServer.ImpostazioniServer
	End Sub

End Class
