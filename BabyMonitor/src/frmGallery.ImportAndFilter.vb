' Runs the gallery form's import and browse screens. Import goes through the checked items of
' FileView1, copies each file into GalleryPath under a new numeric ID and writes a matching
' tblGallery row. The target album is chosen in frmImportWhere and passed back through the shared
' pub_Album and pub_ImportMedia values. Browsing builds a tblGallery query from the album, type,
' caption, comment, date and tag filters, turns the returned IDs into a file pattern for
' FileView2, and previews the first match. Each adapter's SelectCommand text is replaced before
' each fill, so every method sets its own query.
Imports LogicNP.FileViewControl
Imports LogicNP.FolderView
Imports Element_IT
Imports BabyMonitor.mlPublic
Imports mlPublic1
Partial Public Class frmGallery
    Inherits System.Windows.Forms.Form

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub btnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImport.Click
        UltraTabControl1.Tabs("import").Selected = True
        lblTitle.Text = "Import Media - Keep all of your media information classified and in the one place."
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click

        ' Items are addressed by a 1-based index, so the loop runs from 1 to ItemCount; with no
        ' items it does nothing.
        Dim lMediaCount As Integer = FileView1.ItemCount
        Dim i As Integer = 1
        Dim li As ListItem
        For i = 1 To lMediaCount
            li = FileView1.GetListItem(i)
            li.Checked = True

        Next
    End Sub

    Private Sub btnSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectNone.Click
        Dim lMediaCount As Integer = FileView1.ItemCount
        Dim i As Integer = 1
        Dim li As ListItem
        For i = 1 To lMediaCount
            li = FileView1.GetListItem(i)
            li.CheckState = 1

        Next
    End Sub
    Private Sub btnImportMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportMedia.Click
        Dim lMediaCount As Integer = FileView1.ItemCount
        Dim i As Integer = 1
        pub_Album = -1
        pub_ImportMedia = False
        Dim frmI As New frmImportWhere
        frmI.ShowDialog()
        ' pub_Album and pub_ImportMedia are reset above so a choice from an earlier import is not reused.
        ' pub_ImportMedia is read after the dialog closes.
        If pub_ImportMedia = False Then MsgBox("You must assign an album to import into") : Exit Sub
        Dim bErrors As Boolean = False
        Try
            ' GetUniqueImageID returns the highest ID plus one, and StartID is raised again before
            ' each copy. With a highest ID of 7 the first file gets 9; an empty table gives 1, so
            ' the first file gets 2.
            Dim StartID As Integer = GetUniqueImageID()
            Dim li As ListItem
            Dim ext As String
            Dim bCopied As Boolean

            For i = 1 To lMediaCount
                li = FileView1.GetListItem(i)

                If li.CheckState = 2 Then

                    ' Missing files are skipped without a message and use no ID, because StartID
                    ' is only raised inside this branch.
                    If My.Computer.FileSystem.FileExists(li.Path) Then
                        Try
                            bCopied = False
                            ' A copy that fails has already used its ID, so the next file leaves a
                            ' gap in the numbering.
                            StartID += 1
                            ext = IO.Path.GetExtension(li.Path)
                            ' The file is copied before the database row is written. If the row
                            ' cannot be written, the copied file is removed, the error is shown
                            ' and the loop continues with the next item.
                            ' The gallery file is named by its ID plus the source extension, for
                            ' example 9.jpg. FillTags, UpdateTags and FilterMedia rely on this
                            ' numeric file name to find the row.
                            My.Computer.FileSystem.CopyFile(li.Path, GalleryPath & StartID & ext)
                            bCopied = True
                            ' AddMediaToDatabase rethrows, so a failed insert reaches the Catch
                            ' below with bCopied set to True.
                            AddMediaToDatabase(StartID, GalleryPath & StartID & ext, ext)
                        Catch ex As Exception
                            bErrors = True
                            ' AddMediaToDatabase has already shown its own error.
                            If bCopied Then My.Computer.FileSystem.DeleteFile(GalleryPath & StartID & ext) Else MsgBox(ex.ToString)
                        End Try
                    End If
                End If
            Next
        Catch ex As Exception
            ' Errors outside the per-file Try, such as reading the highest ID, end the whole loop
            ' here.
            bErrors = True
            MsgBox(ex.ToString)
        End Try
        ' A different message is shown when errors were reported above.
        If bErrors Then MsgBox("Media imported with errors") Else MsgBox("Media imported")
    End Sub
    Private Function GetUniqueImageID() As Integer
        ' Clearing first stops rows from an earlier fill from being read at index 0.
        DsGallery1.Clear()
        daGallery.SelectCommand.CommandText = "SELECT top 1 ID FROM tblGallery ORDER BY ID DESC"
        daGallery.Fill(DsGallery1)
        If DsGallery1.Tables(0).Rows.Count = 0 Then Return 1 Else Return DsGallery1.Tables(0).Rows(0).Item("ID") + 1

    End Function
    ''' <summary>
    ''' The argument is the extension with its leading dot, lowercased and with quotes doubled. A
    ''' null file_type gives "Unknown". An extension with no row makes Rows(0) throw, which is
    ''' caught here and shown, and "error" becomes the media type, so that file's import still goes
    ''' on.
    ''' </summary>
    Private Function GetMediaType(ByVal myMedia As String) As String
        Try
            DsMediaType1.Clear()
            daMediaType.SelectCommand.CommandText = "SELECT * from tblMediaType WHERE extension='" & myMedia.ToLower.Replace("'", "''") & "'"
            daMediaType.Fill(DsMediaType1)
            If IsDBNull(DsMediaType1.Tables(0).Rows(0).Item("file_type")) Then

                Return "Unknown"
            Else
                Return DsMediaType1.Tables(0).Rows(0).Item("file_type")
            End If

        Catch ex As Exception
            MsgBox(ex.ToString & " media type proc")
            Return "error"
        End Try
    End Function
    Private Sub AddMediaToDatabase(ByVal myID As Integer, ByVal myPath As String, ByVal myMediaType As String)

        DsGallery1.Clear()

        ' The fill gives DsGallery1 the tblGallery columns so that NewRow can be built; the filter
        ' asks for ID -1.
        daGallery.SelectCommand.CommandText = "SELECT * FROM tblGallery WHERE ID= -1"
        daGallery.Fill(DsGallery1)
        Dim drNew As DataRow = DsGallery1.Tables(0).NewRow()
        drNew("ID") = myID
        drNew("path") = myPath
        drNew("media_type") = GetMediaType(myMediaType)
        drNew("date_added") = Now
        ' The album column stays unset when no album was chosen (-1).
        If pub_Album <> -1 Then drNew("album") = pub_Album
        DsGallery1.Tables(0).Rows.Add(drNew)
        Try
            ' Validate and EndCurrentEdit commit any pending bound edit before Update sends the
            ' new row. AcceptChanges then marks the row unchanged, so a later Update does not send
            ' it again.
            Me.Validate()
            Dim bm As BindingManagerBase = Me.BindingContext(DsGallery1, "tblGallery")
            bm.EndCurrentEdit()
            daGallery.Update(DsGallery1)
            DsGallery1.AcceptChanges()
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' Rethrowing lets btnImportMedia delete the file it has just copied.
            Throw
        End Try
    End Sub

    Private Sub frmGallery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any of the fills below.
        OleDbConnection1.ConnectionString = MyConnectionString
        FolderView2.RootFolder = GalleryPath
        DsTags1.Clear()
        ' This fills DsTags2, while FillTags loads DsTags1.
        daTags.Fill(DsTags2)
        FillTags()
        ' These selections are made before FillAlbums, because its FilterMedia call reads their
        ' Text and Value.
        uceFileType.SelectedIndex = 0
        ucRecentlyAdded.SelectedIndex = 0
        FileView2.SortByColumn("Date Modified", -1, SortOrders.Descending)
        GetMediaSummaryDetails()
        FillAlbums()
    End Sub
    Private Sub FillTags()
        Dim iIndex As Integer
        Dim jindex As Integer
        DsTags1.Clear()
        daTags.Fill(DsTags1)
        ' With no selection every tag box is cleared and nothing is queried.
        If FileView2.SelectedCount = 0 Then
            For iIndex = 0 To ugTags.Rows.Count - 1
                ugTags.Rows(iIndex).Cells("select").Value = False
            Next
            Exit Sub
        End If
        DsMediaTag1.Clear()
        ' The ID is the part of the display name before the first dot, for example 9 from 9.jpg,
        ' and it is put into the SQL unquoted, as a number.
        Dim mystring() As String = FileView2.FirstSelectedItem.DisplayName.Split(".")
        daMediaTag.SelectCommand.CommandText = "Select * from tblMediaTag WHERE gallery_id=" & mystring(0)
        daMediaTag.Fill(DsMediaTag1)
        For iIndex = 0 To ugTags.Rows.Count - 1
            ugTags.Rows(iIndex).Cells("select").Value = False
        Next
        ' Each grid row whose tag text equals a stored tag for this file is ticked; stored tags
        ' that are not in the grid are ignored.
        For iIndex = 0 To DsMediaTag1.Tables(0).Rows.Count - 1
            For jindex = 0 To ugTags.Rows.Count - 1
                If ugTags.Rows(jindex).Cells("tag").Value = DsMediaTag1.Tables(0).Rows(iIndex).Item("tag") Then
                    ugTags.Rows(jindex).Cells("Select").Value = True
                End If
            Next
        Next


    End Sub
    Private Sub UpdateTags()
        If FileView2.SelectedCount = 0 Then Exit Sub
        DsMediaTag1.Clear()
        Dim newR As DataRow
        Dim iIndex As Integer
        Dim jIndex As Integer
        Dim mystring() As String = FileView2.FirstSelectedItem.DisplayName.Split(".")
        daMediaTag.SelectCommand.CommandText = "Select * from tblMediaTag WHERE gallery_id=" & mystring(0)
        daMediaTag.Fill(DsMediaTag1)
        ' Every existing tag row is marked deleted and the ticked ones are added again, so a
        ' single Update removes the old set and inserts the new one. With nothing ticked, the file
        ' ends up with no tags.
        For iIndex = 0 To DsMediaTag1.Tables(0).Rows.Count - 1
            DsMediaTag1.Tables(0).Rows(iIndex).Delete()
        Next
        For iIndex = 0 To ugTags.Rows.Count - 1
            If ugTags.Rows(iIndex).Cells("Select").Value = True Then
                newR = DsMediaTag1.Tables(0).NewRow()
                newR("gallery_id") = mystring(0)
                newR("tag") = ugTags.Rows(iIndex).Cells("tag").Value
                DsMediaTag1.Tables(0).Rows.Add(newR)
            End If
        Next
        daMediaTag.Update(DsMediaTag1)
        DsMediaTag1.AcceptChanges()
    End Sub
    Private Sub FillAlbums()
        DsAlbum1.Clear()
        daAlbum.Fill(DsAlbum1)
        uceAlbum.Items.Clear()
        uceAlbum2.Items.Clear()

        Dim igrid As Integer

        For igrid = 0 To DsAlbum1.Tables(0).Rows.Count - 1
            uceAlbum.Items.Add(DsAlbum1.Tables(0).Rows(igrid).Item("ID"), DsAlbum1.Tables(0).Rows(igrid).Item("item"))
            uceAlbum2.Items.Add(DsAlbum1.Tables(0).Rows(igrid).Item("ID"), DsAlbum1.Tables(0).Rows(igrid).Item("item"))
        Next
        ' Only uceAlbum gets the "All" entry at index 0, while uceAlbum2 lists albums only.
        ' Selecting index 0 and then calling FilterMedia shows media from every album.
        uceAlbum.Items.Insert(0, "All", "All")
        uceAlbum.SelectedIndex = 0
        FilterMedia()

    End Sub
    Private Sub FilterMedia()
        Dim strTemp As String = ""
        UpPreview.Image = Nothing
        Dim igrid As Integer
        If uceAlbum.Text <> "All" Then
            daGallery.SelectCommand.CommandText = "Select ID from tblGallery where album=" & uceAlbum.Value
        Else
            ' Both branches produce a WHERE clause, so each later filter can be appended starting
            ' with " and ".
            daGallery.SelectCommand.CommandText = "Select * from tblGallery WHERE ID <>-20"
        End If
        If uceFileType.Text <> "All" Then
            daGallery.SelectCommand.CommandText &= " and media_type='" & Replace(uceFileType.Text, "'", "''") & "'"
        End If
        If txtCaption.Text <> "" Then
            daGallery.SelectCommand.CommandText &= " and UCase([caption]) like '%" & txtCaption.Text.ToUpper.Replace("'", "''") & "%' "
        End If
        If txtCommentSearch.Text <> "" Then
            daGallery.SelectCommand.CommandText &= " and UCase([comment]) like '%" & txtCommentSearch.Text.ToUpper.Replace("'", "''") & "%' "
        End If
        If ucRecentlyAdded.Text <> "All" Then
            ' Value is taken as a number of days. With 7, rows added since now minus 7 days are
            ' kept. The date is written between # signs with invariant formatting, so the text
            ' does not depend on the user's culture.
            daGallery.SelectCommand.CommandText &= " and date_added>=#" & _
            DateAdd(DateInterval.Day, ucRecentlyAdded.Value * -1, Now).ToString("yyyy-MM-dd HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture) & "#"
        End If
        Dim Searchtags As Boolean = False
        Dim tagstring As String = ""
        For igrid = 0 To ugTagSearch.Rows.Count - 1
            If ugTagSearch.Rows(igrid).Cells("Select").Value = True Then
                ' Ticking Baby and Park builds 'Baby','Park', and the IN test then matches files
                ' that carry any of the ticked tags. Appending "" turns a null cell into an empty
                ' string.
                tagstring &= "'" & Replace(ugTagSearch.Rows(igrid).Cells("tag").Value & "", "'", "''") & "',"
                Searchtags = True
            End If
        Next
        If tagstring.Length <> 0 Then tagstring = Microsoft.VisualBasic.Left(tagstring, tagstring.Length - 1)
        If Searchtags = True Then
            daGallery.SelectCommand.CommandText &= " and ID in (select gallery_id from tblMediaTag where tag in (" & tagstring & "))"
        End If

        DsGallery2.Clear()
        daGallery.Fill(DsGallery2)
        strTemp = ""
        ' Each returned ID becomes a wildcard pattern. IDs 3 and 9 give 3.*;9.* once the last
        ' semicolon is cut, so FileView2 lists those gallery files whatever their extension.
        For igrid = 0 To DsGallery2.Tables(0).Rows.Count - 1
            strTemp &= DsGallery2.Tables(0).Rows(igrid).Item("ID") & ".*;"
        Next
        If strTemp.Length = 0 Then
            ' With no matching rows a fixed pattern is assigned instead of an empty one.
            FileView2.FilePattern = "lpl.opo"
        Else
            strTemp = Microsoft.VisualBasic.Left(strTemp, strTemp.Length - 1)
            FileView2.FilePattern = strTemp
        End If
        ' The count and tag ticks are refreshed after the pattern changes, so they follow the new
        ' list.
        GetMediaSummaryDetails()
        FillTags()

        If FileView2.ItemCount > 0 Then
            Dim pic As String
            ' Item 1, the first in the filtered list, is the one that is previewed.
            pic = IO.Path.GetExtension(FileView2.GetListItem(1).Path)
            Select Case pic.ToLower
                ' This comparison ignores case. Only ".avi" goes to the media player, and every
                ' other extension is loaded as an image when it can be.
                Case ".avi"
                    acVids.Visible = True
                    UpPreview.Visible = False
                    acVids.FileName = FileView2.GetListItem(1).Path
                    acVids.Play()

                Case Else
                    acVids.Visible = False
                    UpPreview.Visible = True
                    Try
                        UpPreview.Image = Image.FromFile(FileView2.GetListItem(1).Path)
                    Catch ex As Exception
                        UpPreview.Image = Nothing
                    End Try
            End Select

            LoadImageData(FileView2.GetListItem(1).DisplayName)
        End If
    End Sub
    Private Sub GetMediaSummaryDetails()
        lblMediaCount.Text = FileView2.ItemCount & " media items in the current selection"

    End Sub

    Private Sub FileView2_AfterSelectionChange(ByVal sender As System.Object, ByVal e As LogicNP.FileViewControl.FileViewEventArgs) Handles FileView2.AfterSelectionChange


    End Sub

    Private Sub FileView2_BeforeColumnAdd(ByVal sender As Object, ByVal e As LogicNP.FileViewControl.ColumnAddEventArgs) Handles FileView2.BeforeColumnAdd
        ' FileView2 never shows a Name column, because its addition is cancelled here.
        If e.ColumnName = "Name" Then
            e.Cancel = True
        End If
    End Sub
End Class
