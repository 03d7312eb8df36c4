' Handles the media details side of the gallery form. Clicking a file shows it in the video player
' or the picture box, loads its gallery row by the number before the first dot of its name, and
' refreshes the tags. Save and cancel commit or roll back the bound edits in DsGallery3. Delete
' removes the database row and then the file. The filter controls and the clear button all end in
' FilterMedia, which refreshes the listing.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Image
Imports LogicNP.FileViewControl
Imports ElementIT.ImageProperties
Imports System.Text

Partial Public Class frmGallery
    Inherits System.Windows.Forms.Form

    Private Sub FileView2_ItemClick(ByVal sender As Object, ByVal e As LogicNP.FileViewControl.FileViewEventArgs) Handles FileView2.ItemClick
        Dim myclip2 As String
        Dim myExt As String
        ' FirstSelectedItem is taken to be set when an item is clicked; the extension decides
        ' which viewer is shown.
        myclip2 = Path.GetExtension(FileView2.FirstSelectedItem.Path)

        myExt = myclip2
        ' The match ignores case, so only ".avi" goes to the player and every other extension is
        ' opened as an image when it can be.
        Select Case myExt.ToLower
            Case Is = ".avi"
                acVids.Visible = True
                UpPreview.Visible = False
                acVids.FileName = FileView2.FirstSelectedItem.Path
                acVids.Play()
            Case Else
                acVids.Visible = False
                UpPreview.Visible = True
                ' ClearPicture runs before FromFile, so the old picture is gone even if the new
                ' file fails to load.
                ClearPicture(UpPreview)
                Try
                    ' Image.FromFile throws on files it cannot decode, such as non-image media.
                    ' The catch leaves the preview empty so the row and tags below still load.
                    UpPreview.Image = System.Drawing.Image.FromFile(FileView2.FirstSelectedItem.Path)
                Catch ex As Exception
                    UpPreview.Image = Nothing
                End Try
        End Select
        ' LoadImageData reads the record ID from this display name, so the name must begin with a
        ' number.
        LoadImageData(FileView2.FirstSelectedItem.DisplayName)
        FillTags()
    End Sub

    ''' <summary>
    ''' Turns a property value into text. Nothing gives "", and single values use ToString. Arrays
    ''' are joined with commas and the trailing comma is cut at the end; for example, LongArray {1,
    ''' 2} builds "1,2," and returns "1,2". Types not listed in the Select give "".
    ''' </summary>
    Private Function ReadValue(ByRef propertyItem As ImagePropertyItem) As String
        Dim str As String = ""
        Dim ii As Integer

        If propertyItem.Value Is Nothing Then
            Return ""
        End If

        If propertyItem.IsSingleItemValue Then
            Dim val As Object = propertyItem.Value
            str = val.ToString
        Else
            Select Case propertyItem.Type
                Case PropertyType.ASCIIString
                    If propertyItem.arrayLength > 0 Then
                        ' Decodes arrayLength - 1 bytes, which drops the last byte (the
                        ' terminating NUL in EXIF ASCII values). The added comma is removed by the
                        ' same trim as the array cases.
                        str = Encoding.ASCII.GetString(CType(propertyItem.Value, Byte()), 0, propertyItem.arrayLength - 1) + ","
                    End If

                Case PropertyType.LongArray
                    Dim ints() As Integer = CType(propertyItem.Value, Integer())
                    For Each ii In ints
                        str &= ii.ToString + ","
                    Next

                Case PropertyType.LongArrayUnsigned
                    Dim uints() As UInteger = CType(propertyItem.Value, UInteger())
                    For Each uu As UInteger In uints
                        str &= uu.ToString + ","
                    Next

                Case PropertyType.ShortArray
                    Dim shorts() As Short = CType(propertyItem.Value, Short())
                    For Each ss As Short In shorts
                        str &= ss.ToString + ","
                    Next


                Case PropertyType.RationalArray, PropertyType.RationalArrayUnsigned
                    Dim fractions() As Int32Fraction = CType(propertyItem.Value, Int32Fraction())
                    For Each ff As Int32Fraction In fractions
                        str &= ff.ToString + ","
                    Next


                Case PropertyType.ByteArray, PropertyType.Undefined
                    Dim bytes() As Byte = CType(propertyItem.Value, Byte())
                    For Each bb As Byte In bytes
                        str &= bb.ToString + ","
                    Next

            End Select
        End If

        ' Only one trailing comma is removed, so empty entries inside an array stay in place.
        If str.EndsWith(",") Then
            str = str.Substring(0, str.Length - 1)
        End If
        Return str
    End Function

    ''' <summary>
    ''' Opens the file as an image and wraps it in ImageProperties. Each property's Id is looked up
    ''' in StandardProperties and that info is shown in a message box, one box per property.
    ''' </summary>
    Private Sub ReadProperties(ByRef filePath As String)
        Dim myImage As System.Drawing.Image = System.Drawing.Image.FromFile(filePath)
        Dim properties As New ElementIT.ImageProperties.ImageProperties(myImage)
        Dim stdProperties As ImagePropertyItem


        lstProperties.Items.Clear()

        For Each stdProperties In properties
            Dim stdInfo As PropertyItemInfo


            stdInfo = StandardProperties.GetPropertyInfoById(stdProperties.Id)
            MsgBox(stdInfo.ToString)


        Next

    End Sub


    ''' <summary>
    ''' Replaces DsGallery3 with the row whose ID matches the text before the first dot. "42.jpg"
    ''' splits to "42" and queries ID 42. Non-numeric text makes CInt throw.
    ''' </summary>
    Private Sub LoadImageData(ByVal myMedia As String)
        Dim myFileID As String = myMedia
        Dim myFile() As String = myFileID.Split(".")
        DsGallery3.Clear()
        daGallery.SelectCommand.CommandText = " SELECT * from tblgallery Where ID=?"
        ' The select command is reused on every click, so old parameters are cleared first. OleDb
        ' binds "?" by position, so "ID" is only a label.
        daGallery.SelectCommand.Parameters.Clear()
        daGallery.SelectCommand.Parameters.AddWithValue("ID", CInt(myFile(0)))
        daGallery.Fill(DsGallery3)

    End Sub

    Private Sub lblNewAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblNewAlbum.Click
        Dim myAlbums As New frmAlbum
        ' -1 asks frmAlbum for a new entry, while the edit path passes an existing album ID.
        ' FillAlbums reloads the list after the modal dialog closes.
        myAlbums.NewEntry = -1
        myAlbums.ShowDialog()
        FillAlbums()
    End Sub

    Private Sub UltraButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myTags As New frmTags
        myTags.ShowDialog()

    End Sub

    Private Sub uceAlbum_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceAlbum.SelectionChangeCommitted
        FilterMedia()
    End Sub

    Private Sub btnGallery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGallery.Click
        UltraTabControl1.Tabs("gallery").Selected = True
        lblTitle.Text = "Media Centre - All of your media organised the way you want it."
        FillAlbums()
    End Sub

    Private Sub lblEditAlbum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEditAlbum.Click
        Dim myAlbums As New frmAlbum
        ' "All" is a fixed choice in the album list with no record behind it, so it is refused
        ' here.
        If uceAlbum.Text <> "All" Then
            myAlbums.NewEntry = CInt(uceAlbum.Value)
            myAlbums.ShowDialog()
            FillAlbums()
        Else : MsgBox("Classification 'All' cannot be edited.")
        End If
    End Sub

    Private Sub uceFileType_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceFileType.SelectionChangeCommitted
        FilterMedia()
    End Sub


    Private Sub BtnSaveMediaData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveMediaData.Click
        Dim mySaveResult As New frmSave
        ' Validate and EndCurrentEdit push values still held in bound controls into the current
        ' row. Without them, the last edit would be missing from Update.
        Me.Validate()
        Dim myMedia As BindingManagerBase = Me.BindingContext.Item(DsGallery3, "tblGallery")
        myMedia.EndCurrentEdit()
        UpdateTags()
        daGallery.Update(DsGallery3)
        ' After the adapter writes the rows, AcceptChanges marks them unchanged, so a later cancel
        ' does not roll back saved values.
        DsGallery3.AcceptChanges()
        mySaveResult.ShowDialog()
    End Sub

    Private Sub btnCancelMediaData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelMediaData.Click
        Me.Validate()
        Dim myMedia As BindingManagerBase = Me.BindingContext.Item(DsGallery3, "tblGallery")
        myMedia.EndCurrentEdit()
        ' Undoes every change since the last Fill or AcceptChanges. EndCurrentEdit first makes the
        ' edit in progress part of what is undone.
        DsGallery3.RejectChanges()
    End Sub

    Private Sub btnDeleteMedia_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteMedia.Click
        Dim myFolder As String = ""
        Dim myList As ListItem
        Dim mySplit() As String
        If FileView2.SelectedCount = 0 Then
            MsgBox("No items selected for deletion. Please select a media item and try again.")
            Exit Sub
        End If
        If MessageBox.Show(FileView2.SelectedCount & " item(s) selected for deletion. Are you sure you wish to continue ?", "Confirmation", MessageBoxButtons.YesNo) = DialogResult.Yes Then
            Try
                myList = FileView2.FirstSelectedItem
                ' Walks the selection with NextSelectedItem. The inner Try lets one failed item
                ' report its error while the loop goes on to the next.
                While myList IsNot Nothing
                    Try
                        mySplit = myList.DisplayName.Split(".")
                        ' The text before the first dot is converted to the Integer parameter.
                        ' Non-numeric text throws here and is caught below, so that item's file is
                        ' not deleted.
                        DeleteFromGallery(mySplit(0))
                        ' The preview is cleared before DeleteFile, because an image opened with
                        ' Image.FromFile keeps its file open.
                        ClearPicture(UpPreview)
                        FileIO.FileSystem.DeleteFile(myList.Path)
                    Catch ex As Exception
                        MsgBox(ex.ToString)
                    End Try
                    myList = FileView2.NextSelectedItem
                End While
            Catch myErr As Exception
                MsgBox(myErr.ToString)
            End Try
            ' Runs once after all deletions so the listing drops the removed items.
            FilterMedia()
        End If
    End Sub

    ''' <summary>
    ''' The connection is opened only for this command, and Finally closes it even when the delete
    ''' throws.
    ''' </summary>
    Private Sub DeleteFromGallery(ByVal myFile As Integer)
        dbDeleteGallery.CommandText = " DELETE FROM tblGallery WHERE ID =" & myFile
        OleDbConnection1.Open()
        Try
            dbDeleteGallery.ExecuteNonQuery()
        Finally
            OleDbConnection1.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Copies the file's pixels into a new bitmap of the same size and disposes the loaded image.
    ''' The picture box then holds only the copy, not the file. The image is drawn at 1:1, so no
    ''' resampling takes place.
    ''' </summary>
    Public Sub LoadImageClone(ByVal sPath As String, ByVal picPicBox As System.Windows.Forms.PictureBox)
        Dim image As System.Drawing.Image = System.Drawing.Image.FromFile(sPath)
        Dim backgroundbitmap As New System.Drawing.Bitmap(image.Width, image.Height)
        ' The box must already hold an image; if Image is Nothing this line throws.
        picPicBox.Image.Dispose()
        Dim newG As System.Drawing.Graphics = System.Drawing.Graphics.FromImage(backgroundbitmap)
        newG.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.None
        newG.InterpolationMode = System.Drawing.Drawing2D.InterpolationMode.NearestNeighbor
        newG.PixelOffsetMode = System.Drawing.Drawing2D.PixelOffsetMode.HighSpeed
        newG.DrawImage(image, 0, 0, image.Width, image.Height)
        newG.Dispose()
        image.Dispose()
        picPicBox.Image = backgroundbitmap
    End Sub

    Private Sub btnGallerySearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGallerySearch.Click
        FilterMedia()
    End Sub

    Private Sub btnNewTags_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTags.Click
        Dim myTag As New frmTags
        myTag.ShowDialog()
        ' The tag dataset is refilled after the modal dialog so tags added there show up in
        ' FillTags.
        DsTags2.Clear()
        daTags.Fill(DsTags2)
        FillTags()
    End Sub


    Private Sub ucRecentlyAdded_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ucRecentlyAdded.SelectionChangeCommitted
        FilterMedia()
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' Index 0 is the reset choice for each filter list. Tag checkboxes and text boxes are
        ' cleared next so FilterMedia runs once with every filter reset.
        uceFileType.SelectedIndex = 0
        ucRecentlyAdded.SelectedIndex = 0
        uceAlbum.SelectedIndex = 0

        For myCounter As Integer = 0 To ugTagSearch.Rows.Count - 1
            ugTagSearch.Rows(myCounter).Cells("Select").Value = False
        Next

        txtCaption.Text = ""
        txtCommentSearch.Text = ""

        FilterMedia()
    End Sub

    Private Sub UltraButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton1.Click
        ' Closes the gallery form.
        Me.Close()
    End Sub
End Class
