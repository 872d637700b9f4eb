' Stands in for VbPowerPack.FolderViewer (VB Power Pack), the folder tree of FRM_OpenFileDialogImg:
' a TreeView of the folders under RootPath, CurrentFolder, and NodeClicked when a folder is clicked.
Imports System.IO

Namespace Global.VbPowerPack

    Public Class FolderViewer
        Inherits TreeView

        Public Event NodeClicked(ByVal sender As Object, ByVal e As FolderViewerEventArgs)
        Private _RootPath As String

        Public Property RootPath() As String
            Get
                Return _RootPath
            End Get
            Set(ByVal value As String)
                ' a drive that is not there (Mono has no drive letters) stands for the root of the file system
                If Not Directory.Exists(value) Then value = Path.GetPathRoot(Application.StartupPath)
                _RootPath = value
                Nodes.Clear()
                Nodes.Add(NuovoNodo(value, value))
            End Set
        End Property

        ''' <summary>
        ''' The folder of the selected node; setting it opens the tree down to that folder and selects it.
        ''' </summary>
        Public Property CurrentFolder() As String
            Get
                If SelectedNode Is Nothing Then Return _RootPath
                Return SelectedNode.Tag
            End Get
            Set(ByVal value As String)
                Dim cercata As String = Fine(Path.GetFullPath(value))
                Dim nodo As TreeNode = Nodes(0)
                Do Until String.Equals(Fine(nodo.Tag), cercata, StringComparison.OrdinalIgnoreCase)
                    nodo.Expand()
                    Dim figlio As TreeNode = Nothing
                    For Each n As TreeNode In nodo.Nodes
                        If cercata.StartsWith(Fine(n.Tag), StringComparison.OrdinalIgnoreCase) Then figlio = n
                    Next
                    If figlio Is Nothing Then Throw New DirectoryNotFoundException(value)
                    nodo = figlio
                Loop
                SelectedNode = nodo
            End Set
        End Property

        Private Shared Function Fine(ByVal cartella As String) As String
            Return cartella.TrimEnd("\"c, "/"c) & Path.DirectorySeparatorChar
        End Function

        ' a folder's subfolders are read when it is first opened
        Private Function NuovoNodo(ByVal testo As String, ByVal cartella As String) As TreeNode
            Dim nodo As New TreeNode(testo)
            nodo.Tag = cartella
            nodo.Nodes.Add("")
            Return nodo
        End Function

        Protected Overrides Sub OnBeforeExpand(ByVal e As TreeViewCancelEventArgs)
            If e.Node.Nodes.Count = 1 AndAlso e.Node.Nodes(0).Tag Is Nothing Then
                e.Node.Nodes.Clear()
                Try
                    Dim cartelle() As String = Directory.GetDirectories(e.Node.Tag)
                    Array.Sort(cartelle, StringComparer.OrdinalIgnoreCase)
                    For Each c As String In cartelle
                        e.Node.Nodes.Add(NuovoNodo(Path.GetFileName(c), c))
                    Next
                Catch ex As UnauthorizedAccessException
                End Try
            End If
            MyBase.OnBeforeExpand(e)
        End Sub

        Protected Overrides Sub OnNodeMouseClick(ByVal e As TreeNodeMouseClickEventArgs)
            MyBase.OnNodeMouseClick(e)
            SelectedNode = e.Node
            RaiseEvent NodeClicked(Me, New FolderViewerEventArgs)
        End Sub
    End Class

    Public Class FolderViewerEventArgs
        Inherits EventArgs
    End Class

End Namespace
