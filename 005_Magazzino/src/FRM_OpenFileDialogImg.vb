' Image-picking dialog: clicking a folder lists the files whose extension appears in ComboBox1's
' text, and picking a file shows its full path and a preview. The caller sets filePath before
' showing the form to choose the start folder, then reads fileName and filePath after the save
' button closes it.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.IO
Imports VB = Microsoft.VisualBasic


Public Class FRM_OpenFileDialogImg
    ''' <summary>
    ''' Read on Load as the start folder, and overwritten with the current folder on save.
    ''' </summary>
    Public filePath As String
    ''' <summary>
    ''' Set on save to the full path from TXT_Immagine, not just the file name.
    ''' </summary>
    Public fileName As String
    Private proc As Process
    Private frmNotification As Form
    Private img As Image

    Private Sub FolderViewer1_NodeClicked(ByVal sender As Object, ByVal e As VbPowerPack.FolderViewerEventArgs) Handles FolderViewer1.NodeClicked
        ListView1.Items.Clear()
        Dim Colore As String
        Dim z As ListViewItem
        Dim path As String
        Dim codice As String = 0
        Dim codice1 As String
        Dim codice2 As String
        ' An error on any file is skipped and the loop goes on.
        On Error Resume Next
        For Each path In Directory.GetFiles(FolderViewer1.CurrentFolder)
            codice1 = My.Computer.FileSystem.GetName(path)
            codice2 = ""
            ' Colore holds the last dot's position counted from the end: for "foto.JPG" it is 4,
            ' so Mid starts at 8-4+2=6 and gives "jpg". A name with no dot gives 0 and an empty
            ' extension, which the test below skips.
            Colore = InStr(1, StrReverse(codice1), ".")
            codice2 = LCase(Mid(codice1, Len(codice1) - Colore + 2))
            ' A substring test, so an extension matches if it occurs anywhere in the combo text.
            If codice2 <> "" AndAlso InStr(ComboBox1.Text, codice2) <> 0 Then
                z = ListView1.Items.Add(codice1, 0)
            End If
        Next
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Clearing the selection makes SelectedItems(0) throw; the error is ignored, so the old
        ' path and preview stay.
        Try
            TXT_Immagine.Text = FolderViewer1.CurrentFolder & "\" & ListView1.SelectedItems(0).Text
            IMG_ImmagineAnteprima.ImageLocation = TXT_Immagine.Text
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Select Case e.Button.Tag
            Case "Esc"
                esci()
            Case "Salva"
                Salva()
        End Select
    End Sub
    Private Sub esci()
        Close()
    End Sub
    Private Sub Salva()
        Close()
        fileName = TXT_Immagine.Text()
        filePath = FolderViewer1.CurrentFolder
    End Sub

    Private Sub FRM_OpenFIleDialogImg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If nameCult <> "it-IT" Then
            Dim myCulture As New System.Globalization.CultureInfo(nameCult)
            System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(nameCult)
            Traduci()
        End If
        ' A missing or invalid start folder is ignored.
        On Error Resume Next
        FolderViewer1.CurrentFolder = filePath
    End Sub

    
    Private Sub CBB_OpzioniImmagine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CBB_OpzioniImmagine.SelectedIndexChanged
        Dim messaggio As String
        Try
            ' Any other text leaves the size mode unchanged.
            Select Case CBB_OpzioniImmagine.Text
                Case ""
                    Exit Sub
                Case "Zoom"
                    IMG_ImmagineAnteprima.SizeMode = PictureBoxSizeMode.Zoom
                Case "Autosize"
                    IMG_ImmagineAnteprima.SizeMode = PictureBoxSizeMode.AutoSize
                Case "Center Image"
                    IMG_ImmagineAnteprima.SizeMode = PictureBoxSizeMode.CenterImage
                Case "Normal"
                    IMG_ImmagineAnteprima.SizeMode = PictureBoxSizeMode.Normal
                Case "StreChImage"
                    IMG_ImmagineAnteprima.SizeMode = PictureBoxSizeMode.StretchImage
            End Select
        Catch ex As Exception
            messaggio = ""
        End Try
    End Sub
    Private Sub Traduci()
    End Sub
End Class
