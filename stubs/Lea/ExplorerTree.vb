' Stands in for Zalrano.Lea.Controls.UIControls.ExplorerTree, the maker's folder-picking tree
' (file aging dialog).

Namespace Zalrano.Lea.Controls.UIControls

    Public Class ExplorerTree
        Inherits UserControl

        Public Enum StartDir
            MyComputer
        End Enum

        ''' <summary>
        ''' One folder in the tree; the root item stands for the computer and has no path.
        ''' </summary>
        Public Class ExplorerTreeItem
            Inherits TreeNode

            Private mvarPath As String

            Public Sub New(ByVal text As String, ByVal path As String)
                MyBase.New(text)
                mvarPath = path
            End Sub

            Public ReadOnly Property Path() As String
                Get
                    Return mvarPath
                End Get
            End Property
        End Class

        Private WithEvents mvarTree As New TreeView
        Private mvarRoot As ExplorerTreeItem
        Private mvarShowHidden As Boolean = False
        Private mvarStartUp As StartDir = StartDir.MyComputer

        Public Sub New()
            mvarTree.Dock = DockStyle.Fill
            mvarTree.HideSelection = False
            Controls.Add(mvarTree)
            FillRoot()
        End Sub

        Public Property ShowHiddenFolders() As Boolean
            Get
                Return mvarShowHidden
            End Get
            Set(ByVal value As Boolean)
                mvarShowHidden = value
            End Set
        End Property

        Public Property StartUpDirectory() As StartDir
            Get
                Return mvarStartUp
            End Get
            Set(ByVal value As StartDir)
                mvarStartUp = value
                FillRoot()
            End Set
        End Property

        Public ReadOnly Property RootItem() As ExplorerTreeItem
            Get
                Return mvarRoot
            End Get
        End Property

        ''' <summary>
        ''' The chosen folder; the root item while none is chosen.
        ''' </summary>
        Public ReadOnly Property SelectedItem() As ExplorerTreeItem
            Get
                If mvarTree.SelectedNode Is Nothing Then Return mvarRoot
                Return CType(mvarTree.SelectedNode, ExplorerTreeItem)
            End Get
        End Property

        ' My Computer: one item per drive (on Linux the mount points), each filled on expanding.
        Private Sub FillRoot()
            mvarTree.Nodes.Clear()
            mvarRoot = New ExplorerTreeItem("My Computer", "")
            For Each drive As String In Directory.GetLogicalDrives
                mvarRoot.Nodes.Add(NewFolderItem(drive, drive))
            Next
            mvarTree.Nodes.Add(mvarRoot)
            mvarRoot.Expand()
            mvarTree.SelectedNode = mvarRoot
        End Sub

        ' A folder item holds one empty child until expanded, so it shows as expandable.
        Private Function NewFolderItem(ByVal text As String, ByVal path As String) As ExplorerTreeItem
            Dim item As New ExplorerTreeItem(text, path)
            item.Nodes.Add(New TreeNode)
            Return item
        End Function

        Private Sub mvarTree_BeforeExpand(ByVal sender As Object, ByVal e As TreeViewCancelEventArgs) Handles mvarTree.BeforeExpand
            Dim item As ExplorerTreeItem = TryCast(e.Node, ExplorerTreeItem)
            If item Is Nothing OrElse item Is mvarRoot Then Return
            item.Nodes.Clear()
            Dim folders() As String
            Try
                folders = Directory.GetDirectories(item.Path)
            Catch ex As UnauthorizedAccessException
                Return
            Catch ex As IOException
                Return
            End Try
            Array.Sort(folders, StringComparer.OrdinalIgnoreCase)
            For Each folder As String In folders
                Dim info As New DirectoryInfo(folder)
                If mvarShowHidden OrElse (info.Attributes And FileAttributes.Hidden) = 0 Then
                    item.Nodes.Add(NewFolderItem(info.Name, folder))
                End If
            Next
        End Sub

    End Class

End Namespace
