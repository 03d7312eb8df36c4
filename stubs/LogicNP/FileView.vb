' Stand-in for LogicNP's FileView control, written from BabyMonitor's callers (frmGallery, Form1): a ListView
' that lists the files of the folder chosen in a FolderView which match FilePattern (wildcards separated by ";").
Imports System.ComponentModel
Imports System.Drawing
Imports System.IO
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Namespace LogicNP.FileViewControl

    Public Enum BorderStyles
        Fixed3D
        Flat
    End Enum

    Public Enum ViewStyles
        Thumbnails
        Tile
    End Enum

    Public Enum SortOrders
        Ascending
        Descending
    End Enum

    Public Class FileViewEventArgs
        Inherits EventArgs
    End Class

    Public Class ColumnAddEventArgs
        Inherits EventArgs

        Public Sub New(ByVal columnName As String)
            Me.ColumnName = columnName
        End Sub

        Public ReadOnly Property ColumnName As String
        Public Property Cancel As Boolean
    End Class

    ''' <summary>One listed file or folder.</summary>
    Public Class ListItem
        Friend ReadOnly Item As ListViewItem
        Friend ReadOnly Info As FileSystemInfo

        Friend Sub New(ByVal info As FileSystemInfo, ByVal item As ListViewItem)
            Me.Info = info
            Me.Item = item
            item.Tag = Me
        End Sub

        Public ReadOnly Property Path As String
            Get
                Return Info.FullName
            End Get
        End Property

        Public ReadOnly Property DisplayName As String
            Get
                Return Info.Name
            End Get
        End Property

        Public Property Checked As Boolean
            Get
                Return Item.Checked
            End Get
            Set(ByVal value As Boolean)
                Item.Checked = value
            End Set
        End Property

        ''' <summary>1 unchecked, 2 checked.</summary>
        Public Property CheckState As Integer
            Get
                Return If(Item.Checked, 2, 1)
            End Get
            Set(ByVal value As Integer)
                Item.Checked = (value = 2)
            End Set
        End Property
    End Class

    Public Class FileView
        Inherits Control

        Private Shared ReadOnly AllColumns() As String = {"Name", "Size", "Type", "Date Modified"}
        Private Shared ReadOnly Pictures() As String = {".jpg", ".jpeg", ".bmp", ".png", ".gif"}

        Private ReadOnly list As New ListView
        Private ReadOnly images As New ImageList
        Private columns As List(Of String)
        Private mFolder As String = ""
        Private mPattern As String = "*"
        Private mShowFolders As Boolean = True
        Private mViewStyle As ViewStyles = ViewStyles.Thumbnails
        Private mBorderStyle As BorderStyles = BorderStyles.Fixed3D
        Private mSortColumn As String = "Name"
        Private mSortOrder As SortOrders = SortOrders.Ascending
        Private nextSelected As Integer

        Public Event ItemClick(ByVal sender As Object, ByVal e As FileViewEventArgs)
        Public Event AfterSelectionChange(ByVal sender As Object, ByVal e As FileViewEventArgs)
        Public Event BeforeColumnAdd(ByVal sender As Object, ByVal e As ColumnAddEventArgs)

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
            images.ColorDepth = ColorDepth.Depth24Bit
            images.ImageSize = New Size(64, 64)
            list.Dock = DockStyle.Fill
            list.View = View.LargeIcon
            list.LargeImageList = images
            list.HideSelection = False
            Controls.Add(list)
            AddHandler list.SelectedIndexChanged, Sub(s, e) RaiseEvent AfterSelectionChange(Me, New FileViewEventArgs)
            AddHandler list.MouseClick, Sub(s, e)
                                            If list.GetItemAt(e.X, e.Y) IsNot Nothing Then RaiseEvent ItemClick(Me, New FileViewEventArgs)
                                        End Sub
        End Sub

        ''' <summary>
        ''' These three are stored and never read: in this stub no folder opens on double-click and
        ''' no item can be dragged or renamed, whatever they hold, whereas in the real control they
        ''' switch those user actions on and off.
        ''' </summary>
        Public Property AllowDiveIntoFolders As Boolean = True
        Public Property AllowDragDrop As Boolean = True
        Public Property AllowItemRenaming As Boolean = True

        Public Property AllowMultipleSelection As Boolean
            Get
                Return list.MultiSelect
            End Get
            Set(ByVal value As Boolean)
                list.MultiSelect = value
            End Set
        End Property

        Public Property ShowCheckBoxes As Boolean
            Get
                Return list.CheckBoxes
            End Get
            Set(ByVal value As Boolean)
                list.CheckBoxes = value
            End Set
        End Property

        Public Property ShowFolders As Boolean
            Get
                Return mShowFolders
            End Get
            Set(ByVal value As Boolean)
                mShowFolders = value
                Relist()
            End Set
        End Property

        Public Property BorderStyle As BorderStyles
            Get
                Return mBorderStyle
            End Get
            Set(ByVal value As BorderStyles)
                mBorderStyle = value
                list.BorderStyle = If(value = BorderStyles.Flat, System.Windows.Forms.BorderStyle.FixedSingle, System.Windows.Forms.BorderStyle.Fixed3D)
            End Set
        End Property

        Public Property ViewStyle As ViewStyles
            Get
                Return mViewStyle
            End Get
            Set(ByVal value As ViewStyles)
                mViewStyle = value
                list.View = If(value = ViewStyles.Tile, View.Tile, View.LargeIcon)
                images.ImageSize = If(value = ViewStyles.Tile, New Size(48, 48), New Size(64, 64))
                Relist()
            End Set
        End Property

        ''' <summary>Wildcards separated by ";", for example "*.jpg;*.png" or "5.*;9.*". Setting it lists the folder again.</summary>
        Public Property FilePattern As String
            Get
                Return mPattern
            End Get
            Set(ByVal value As String)
                mPattern = value
                Relist()
            End Set
        End Property

        ''' <summary>The folder listed; a FolderView sets it.</summary>
        Friend Property Folder As String
            Get
                Return mFolder
            End Get
            Set(ByVal value As String)
                mFolder = value
                Relist()
            End Set
        End Property

        Public ReadOnly Property ItemCount As Integer
            Get
                Return list.Items.Count
            End Get
        End Property

        Public ReadOnly Property SelectedCount As Integer
            Get
                Return list.SelectedIndices.Count
            End Get
        End Property

        ''' <summary>The item at a 1-based position.</summary>
        Public Function GetListItem(ByVal index As Integer) As ListItem
            Return CType(list.Items(index - 1).Tag, ListItem)
        End Function

        ''' <summary>The first selected item, or Nothing; NextSelectedItem then gives the others.</summary>
        Public Function FirstSelectedItem() As ListItem
            nextSelected = 0
            Return NextSelectedItem()
        End Function

        Public Function NextSelectedItem() As ListItem
            If nextSelected >= list.SelectedIndices.Count Then Return Nothing
            nextSelected += 1
            Return CType(list.Items(list.SelectedIndices(nextSelected - 1)).Tag, ListItem)
        End Function

        ''' <summary>Sorts by the column named, or by the column at index when index is not -1.</summary>
        Public Sub SortByColumn(ByVal columnName As String, ByVal index As Integer, ByVal order As SortOrders)
            EnsureColumns()
            If index >= 0 AndAlso index < columns.Count Then columnName = columns(index)
            mSortColumn = columnName
            mSortOrder = order
            Relist()
        End Sub

        Protected Overrides Sub OnBackColorChanged(ByVal e As EventArgs)
            MyBase.OnBackColorChanged(e)
            list.BackColor = BackColor
        End Sub

        ' The columns are added once, each after BeforeColumnAdd lets it.
        Private Sub EnsureColumns()
            If columns IsNot Nothing Then Return
            columns = New List(Of String)
            For Each name As String In AllColumns
                Dim e As New ColumnAddEventArgs(name)
                RaiseEvent BeforeColumnAdd(Me, e)
                If Not e.Cancel Then
                    columns.Add(name)
                    list.Columns.Add(name, If(name = "Name", 160, 100))
                End If
            Next
        End Sub

        Private Function ColumnText(ByVal info As FileSystemInfo, ByVal column As String) As String
            Select Case column
                Case "Size"
                    Return If(TypeOf info Is FileInfo, Math.Ceiling(CType(info, FileInfo).Length / 1024) & " KB", "")
                Case "Type"
                    Return If(TypeOf info Is FileInfo, info.Extension.TrimStart("."c).ToUpper & " File", "File Folder")
                Case "Date Modified"
                    Return info.LastWriteTime.ToString("g")
                Case Else
                    Return info.Name
            End Select
        End Function

        Private Function SortKey(ByVal info As FileSystemInfo) As IComparable
            Select Case mSortColumn
                Case "Size"
                    Return If(TypeOf info Is FileInfo, CType(info, FileInfo).Length, 0L)
                Case "Type"
                    Return info.Extension.ToLower
                Case "Date Modified"
                    Return info.LastWriteTime
                Case Else
                    Return info.Name.ToLower
            End Select
        End Function

        ' Lists the folders (when ShowFolders) and then the files of Folder whose names match FilePattern.
        Private Sub Relist()
            EnsureColumns()
            list.BeginUpdate()
            list.Items.Clear()
            images.Images.Clear()
            nextSelected = 0
            If mFolder <> "" AndAlso Directory.Exists(mFolder) Then
                Dim wildcards As New List(Of String)
                For Each part As String In (mPattern & "").Split(";"c)
                    If part.Trim <> "" Then wildcards.Add(Regex.Escape(part.Trim).Replace("\*", ".*").Replace("\?", "."))
                Next
                If wildcards.Count = 0 Then wildcards.Add(".*")
                Dim match As New Regex("^(" & String.Join("|", wildcards) & ")$", RegexOptions.IgnoreCase)
                Dim dir As New DirectoryInfo(mFolder)
                Dim folders As New List(Of FileSystemInfo)
                Dim files As New List(Of FileSystemInfo)
                If mShowFolders Then folders.AddRange(dir.GetDirectories().Where(Function(d) match.IsMatch(d.Name)))
                files.AddRange(dir.GetFiles().Where(Function(f) match.IsMatch(f.Name)))
                For Each found As List(Of FileSystemInfo) In {folders, files}
                    found.Sort(Function(a, b) If(mSortOrder = SortOrders.Descending, -1, 1) * SortKey(a).CompareTo(SortKey(b)))
                    For Each info As FileSystemInfo In found
                        Dim item As New ListViewItem(info.Name)
                        For i As Integer = 1 To columns.Count - 1
                            item.SubItems.Add(ColumnText(info, columns(i)))
                        Next
                        images.Images.Add(Picture(info))
                        item.ImageIndex = images.Images.Count - 1
                        list.Items.Add(New ListItem(info, item).Item)
                    Next
                Next
            End If
            list.EndUpdate()
        End Sub

        ' A small picture of an image file, or a plain icon for anything else.
        Private Function Picture(ByVal info As FileSystemInfo) As Image
            Dim size As Size = images.ImageSize
            Dim thumb As New Bitmap(size.Width, size.Height)
            Using g As Graphics = Graphics.FromImage(thumb)
                g.Clear(list.BackColor)
                Dim drawn As Boolean = False
                If TypeOf info Is FileInfo AndAlso Array.IndexOf(Pictures, info.Extension.ToLower) >= 0 Then
                    Try
                        ' Read through a stream that is closed at once, so the file is not kept locked.
                        Using stream As New FileStream(info.FullName, FileMode.Open, FileAccess.Read), img As Image = Image.FromStream(stream)
                            Dim scale As Double = Math.Min(size.Width / img.Width, size.Height / img.Height)
                            Dim w As Integer = Math.Max(1, CInt(img.Width * scale)), h As Integer = Math.Max(1, CInt(img.Height * scale))
                            g.DrawImage(img, (size.Width - w) \ 2, (size.Height - h) \ 2, w, h)
                            drawn = True
                        End Using
                    Catch ex As Exception
                    End Try
                End If
                If Not drawn Then g.DrawIcon(If(TypeOf info Is DirectoryInfo, SystemIcons.WinLogo, SystemIcons.Application), New Rectangle(8, 8, size.Width - 16, size.Height - 16))
            End Using
            Return thumb
        End Function
    End Class

End Namespace
