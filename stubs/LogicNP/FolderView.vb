' Stand-in for LogicNP's FolderView control, written from BabyMonitor's callers (frmGallery, Form1): a TreeView of
' folders under RootFolder (or, with none set, the home folder and the drives); the folder chosen in it is listed by
' the linked FileView.
Imports System.IO
Imports System.Windows.Forms
Imports LogicNP.FileViewControl

Namespace LogicNP.FolderViewControl

    Public Class FolderView
        Inherits Control

        Private ReadOnly tree As New TreeView
        Private mRootFolder As String = ""
        Private mFileView As FileView

        Public Sub New()
            tree.Dock = DockStyle.Fill
            tree.HideSelection = False
            Controls.Add(tree)
            AddHandler tree.BeforeExpand, Sub(s, e) AddSubfolders(e.Node)
            AddHandler tree.AfterSelect, Sub(s, e) ShowSelected()
            FillTree()
        End Sub

        Public Property RootFolder As String
            Get
                Return mRootFolder
            End Get
            Set(ByVal value As String)
                mRootFolder = value
                FillTree()
            End Set
        End Property

        ''' <summary>The FileView that lists the folder selected here.</summary>
        Public Property FileView As FileView
            Get
                Return mFileView
            End Get
            Set(ByVal value As FileView)
                mFileView = value
                ShowSelected()
            End Set
        End Property

        Private Sub FillTree()
            tree.Nodes.Clear()
            If mRootFolder <> "" Then
                tree.Nodes.Add(NewNode(mRootFolder))
            Else
                tree.Nodes.Add(NewNode(Environment.GetFolderPath(Environment.SpecialFolder.Personal)))
                For Each drive As String In Directory.GetLogicalDrives()
                    tree.Nodes.Add(NewNode(drive))
                Next
            End If
            tree.SelectedNode = tree.Nodes(0)
            ShowSelected()
        End Sub

        ' A folder's node; it gets an empty child, replaced by its subfolders when it is expanded.
        Private Function NewNode(ByVal folder As String) As TreeNode
            Dim name As String = folder.TrimEnd("\"c, "/"c)
            name = name.Substring(name.LastIndexOfAny({"\"c, "/"c}) + 1)
            Dim node As New TreeNode(If(name = "", folder, name))
            node.Tag = folder
            node.Nodes.Add(New TreeNode)
            Return node
        End Function

        Private Sub AddSubfolders(ByVal node As TreeNode)
            If node.Nodes.Count <> 1 OrElse node.Nodes(0).Tag IsNot Nothing Then Return
            node.Nodes.Clear()
            Try
                Dim folders() As String = Directory.GetDirectories(CStr(node.Tag))
                Array.Sort(folders, StringComparer.OrdinalIgnoreCase)
                For Each folder As String In folders
                    node.Nodes.Add(NewNode(folder))
                Next
            Catch ex As Exception
                ' A folder that cannot be read shows no subfolders.
            End Try
        End Sub

        Private Sub ShowSelected()
            If mFileView Is Nothing OrElse tree.SelectedNode Is Nothing Then Return
            If mFileView.Folder <> CStr(tree.SelectedNode.Tag) Then mFileView.Folder = CStr(tree.SelectedNode.Tag)
        End Sub
    End Class

End Namespace
