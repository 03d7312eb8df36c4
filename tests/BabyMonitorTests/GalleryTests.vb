' The media gallery (frmGallery from Form1's MEDIA button, with frmAlbum, frmTags, frmImportWhere and frmSave),
' and its video player.
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports BabyMonitor

''' <summary>
''' Each test empties the database and the gallery folder, sets up files and rows with AddMedia and
''' plain SQL, opens frmGallery through InGallery, and then checks both the controls and the
''' gallery, album and tag tables; message boxes are answered through Answer, which also returns
''' their text.
''' </summary>
Public Class GalleryTests

    ''' <summary>
    ''' The gallery folder under the application's start-up folder; FreshGallery and AddMedia expect
    ''' it to exist.
    ''' </summary>
    Private ReadOnly Gallery As String = Path.Combine(Application.StartupPath, "BabyGallery")

    <Fact>
    Public Sub MediaOpensTheGalleryAndChoosingAVideoPlaysIt()
        FreshGallery()
        AddMedia(2, ".jpg", "Bath time", Nothing)
        AddMedia(3, ".avi", "First steps", Nothing)
        InGallery(Sub(g)
                      ' The count covers both the picture and the video.
                      Assert.Equal("2 media items in the current selection", g.lblMediaCount.Text)
                      Choose(g, "3.avi")
                      Assert.True(g.acVids.Visible)
                      Assert.False(g.UpPreview.Visible)
                      ' The player is given the item's full path in the gallery folder, and
                      ' playback has started once the video is chosen.
                      Assert.Equal(Path.Combine(Gallery, "3.avi"), g.acVids.FileName)
                      Assert.Equal(MediaPlayer.MPPlayStateConstants.mpPlaying, g.acVids.PlayState)
                      Assert.Equal("First steps", g.UltraTextEditor2.Text)
                  End Sub)
    End Sub

    <Fact>
    Public Sub ImportCopiesTheCheckedFilesIntoANewAlbum()
        FreshGallery()
        Dim source As String = Path.Combine(Path.GetTempPath(), "j15-import")
        ' A folder left by an earlier run is removed, so the file view lists exactly the two
        ' pictures made here.
        If Directory.Exists(source) Then Directory.Delete(source, True)
        Directory.CreateDirectory(source)
        Picture(Path.Combine(source, "beach.jpg"))
        Picture(Path.Combine(source, "park.png"))
        Dim boxes As New List(Of String)
        Dim chosen As String = ""
        InGallery(Sub(g)
                      Click(g.btnImport)
                      Assert.True(g.UltraTabControl1.Tabs("import").Selected)
                      g.FolderView1.RootFolder = source
                      Assert.Equal(2, g.FileView1.ItemCount)
                      Click(g.btnSelectAll)
                      ' Select All ticks every listed file and Select None clears them; Select All
                      ' is clicked again before the import.
                      Assert.True(g.FileView1.GetListItem(1).Checked AndAlso g.FileView1.GetListItem(2).Checked)
                      Click(g.btnSelectNone)
                      Assert.False(g.FileView1.GetListItem(1).Checked OrElse g.FileView1.GetListItem(2).Checked)
                      Click(g.btnSelectAll)
                      Answering(Sub(d)
                                    If TypeOf d Is frmImportWhere Then
                                        ' This narrowing from Form compiles only with Option
                                        ' Strict Off; the TypeOf check above ensures the cast
                                        ' holds.
                                        Dim w As frmImportWhere = d
                                        ' btnNewAlbum opens frmAlbum, which SaveHolidayAlbum fills
                                        ' and saves, so the new album becomes the import's choice
                                        ' that is read next.
                                        Answering(AddressOf SaveHolidayAlbum, Sub() Click(w.btnNewAlbum))
                                        chosen = w.uceAlbum.Text
                                        ' Posted: under Mono a dialog closed in the same tick as a nested dialog stays open.
                                        w.BeginInvoke(Sub() Click(w.btnSave))
                                    ElseIf Not TypeOf d Is frmAlbum Then
                                        boxes.Add(Answer(d, DialogResult.OK))
                                    End If
                                End Sub, Sub() Click(g.btnImportMedia))
                      Click(g.btnGallery)
                      ' Back on the gallery tab, both imported pictures are listed.
                      Assert.Equal("2 media items in the current selection", g.lblMediaCount.Text)
                      Assert.Equal({"All", "Holiday"}, g.uceAlbum.Items.Cast(Of Infragistics.Win.ValueListItem).Select(Function(i) i.DisplayText))
                      Choose(g, "2.jpg")
                      Assert.Equal("Holiday", g.uceAlbum2.Text)
                  End Sub)
        Assert.Equal("Holiday", chosen)
        ' The first box asks for a new album before the import can go on, and the second reports
        ' it done.
        Assert.Equal({"Please create a new album to continue.", "Media imported"}, boxes)
        Dim album As Object = Query("SELECT ID FROM tblAlbum WHERE item = 'Holiday'").Rows(0)(0)
        Dim rows As DataTable = Query("SELECT ID, path, album, media_type FROM tblGallery ORDER BY ID")
        ' Imported files are renamed to their row ID plus the original extension (beach.jpg to
        ' 2.jpg, park.png to 3.png), and the stored path joins the start-up folder with a
        ' backslash.
        Assert.Equal({"2|" & Application.StartupPath & "\BabyGallery\2.jpg|" & album & "|Image",
                      "3|" & Application.StartupPath & "\BabyGallery\3.png|" & album & "|Image"},
                     rows.Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
        ' The copies must match the source files byte for byte.
        Assert.Equal(File.ReadAllBytes(Path.Combine(source, "beach.jpg")), File.ReadAllBytes(Path.Combine(Gallery, "2.jpg")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(source, "park.png")), File.ReadAllBytes(Path.Combine(Gallery, "3.png")))
    End Sub

    <Fact>
    Public Sub ChoosingAnItemShowsItsDataAndItsEditsAreSavedOrCancelled()
        FreshGallery()
        ' Two albums and two tags; item 2 starts in album 1 (Home) with only the bath tag, as the
        ' "bath True|park False" check shows.
        Execute("INSERT INTO tblAlbum (ID, item) VALUES (1, 'Home'), (2, 'Holiday'); INSERT INTO tblTag (tag) VALUES ('bath'), ('park')")
        AddMedia(2, ".jpg", "Bath time", 1)
        AddMedia(3, ".png", "Park", 1)
        Execute("INSERT INTO tblMediaTag (gallery_id, tag) VALUES (2, 'bath')")
        Dim saved As Boolean = False
        InGallery(Sub(g)
                      Choose(g, "2.jpg")
                      Assert.NotNull(g.UpPreview.Image)
                      Assert.Equal("Bath time", g.UltraTextEditor2.Text)
                      Assert.Equal("bath True|park False", Ticks(g.ugTags))
                      g.UltraTextEditor2.Value = "Splashing"
                      g.UltraTextEditor1.Value = "Firsts"
                      g.txtComment.Value = "Loved it"
                      ' The album combo takes the album's ID, 2 for Holiday.
                      g.uceAlbum2.Value = 2
                      g.ugTags.Rows(0).Cells("Select").Value = False
                      g.ugTags.Rows(1).Cells("Select").Value = True
                      ' saved turns True if a frmSave appears during the click.
                      Answering(Sub(d) saved = saved Or TypeOf d Is frmSave, Sub() Click(g.BtnSaveMediaData))
                      g.UltraTextEditor2.Text = "Oops"
                      g.txtComment.Text = "Hated it"
                      ' Cancel must bring the editors back to the values just saved, not to those
                      ' the item had when it was chosen.
                      Click(g.btnCancelMediaData)
                      Assert.Equal("Splashing", g.DsGallery3.Tables(0).Rows(0)("caption"))
                      Assert.Equal({"Splashing", "Loved it"}, {g.UltraTextEditor2.Text, g.txtComment.Text})
                  End Sub)
        Assert.Equal("Splashing|Firsts|Loved it|2", String.Join("|", Query("SELECT caption, category, comment, album FROM tblGallery WHERE ID = 2").Rows(0).ItemArray))
        ' The unticked bath tag is removed and the ticked park tag added, so item 2 keeps only
        ' park.
        Assert.Equal("2 park", String.Join(",", Query("SELECT gallery_id || ' ' || tag FROM tblMediaTag").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.True(saved)
    End Sub

    <Fact>
    Public Sub FiltersNarrowTheMediaAndClearShowsAllAgain()
        FreshGallery()
        Execute("INSERT INTO tblAlbum (ID, item) VALUES (1, 'Home'), (2, 'Holiday'); INSERT INTO tblTag (tag) VALUES ('bath'), ('park')")
        ' Item 2 is in Holiday and was added 20 days ago, items 3 and 4 are in Home and added now,
        ' and only item 3 has the bath tag.
        AddMedia(2, ".jpg", "Beach day", 2, "sunny", 20)
        AddMedia(3, ".png", "Bath", 1, "bubbles")
        AddMedia(4, ".avi", "Crawling", 1, "")
        Execute("INSERT INTO tblMediaTag (gallery_id, tag) VALUES (3, 'bath')")
        Dim counts As New List(Of String)
        InGallery(Sub(g)
                      ' Only the first word of the count label, the number, is kept.
                      Dim count As Action = Sub() counts.Add(g.lblMediaCount.Text.Split(" "c)(0))
                      count()
                      Pick(g.uceAlbum, "Holiday") : count()
                      Click(g.btnClear) : count()
                      Pick(g.uceFileType, "Video") : count()
                      ' Image and Last week together drop the video and the 20-day-old picture,
                      ' leaving item 3.
                      Pick(g.uceFileType, "Image") : Pick(g.ucRecentlyAdded, "Last week") : count()
                      Click(g.btnClear)
                      ' The caption and comment searches ignore case: "bea" finds "Beach day" and
                      ' "BUBB" finds "bubbles".
                      g.txtCaption.Text = "bea" : Click(g.btnGallerySearch) : count()
                      g.txtCaption.Text = "" : g.txtCommentSearch.Text = "BUBB" : Click(g.btnGallerySearch) : count()
                      g.txtCommentSearch.Text = ""
                      ' Row 0 of the tag search grid is ticked; only item 3 carries any tag, and
                      ' one item is found.
                      g.ugTagSearch.Rows(0).Cells("Select").Value = True : Click(g.btnGallerySearch) : count()
                      Click(g.btnClear) : count()
                  End Sub)
        ' Worked through: 3 at the start, 1 in Holiday, 3 after Clear, 1 video, 1 recent image, 1
        ' by caption, 1 by comment, 1 by tag, and 3 after the last Clear.
        Assert.Equal({"3", "1", "3", "1", "1", "1", "1", "1", "3"}, counts)
    End Sub

    <Fact>
    Public Sub RemoveDeletesTheItemsRowAndFile()
        FreshGallery()
        AddMedia(2, ".jpg", "Bath time", Nothing)
        AddMedia(3, ".jpg", "Park", Nothing)
        InGallery(Sub(g)
                      Choose(g, "2.jpg")
                      ' The confirmation is answered Yes; Answer's returned text is not needed
                      ' here.
                      Answering(Sub(d) Answer(d, DialogResult.Yes), Sub() Click(g.btnDeleteMedia))
                      Assert.Equal("1 media items in the current selection", g.lblMediaCount.Text)
                  End Sub)
        Assert.Equal("3", String.Join(",", Query("SELECT ID FROM tblGallery").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        ' The removed item's file is deleted from the gallery folder, while the other item's file
        ' stays.
        Assert.False(File.Exists(Path.Combine(Gallery, "2.jpg")))
        Assert.True(File.Exists(Path.Combine(Gallery, "3.jpg")))
    End Sub

    <Fact>
    Public Sub AlbumsAreMadeAndEditedFromTheGallery()
        FreshGallery()
        Dim shown As String = ""
        InGallery(Sub(g)
                      ' lblNewAlbum opens frmAlbum, where SaveHolidayAlbum saves "Holiday" with
                      ' location "Cornwall"; the album list then shows it after "All".
                      Answering(AddressOf SaveHolidayAlbum, Sub() Click(g.lblNewAlbum))
                      Assert.Equal({"All", "Holiday"}, g.uceAlbum.Items.Cast(Of Infragistics.Win.ValueListItem).Select(Function(i) i.DisplayText))
                      ' A second frmAlbum is cancelled, so only one album row exists at the end.
                      Answering(Sub(d) Click(CType(d, frmAlbum).btnCancel), Sub() Click(g.lblNewAlbum))
                      Pick(g.uceAlbum, "Holiday")
                      Answering(Sub(d)
                                    Dim a As frmAlbum = d
                                    ' The edit form opens with the stored location in
                                    ' UltraTextEditor2.
                                    shown = a.UltraTextEditor2.Text
                                    a.UltraTextEditor1.Value = "Summer holiday"
                                    Click(a.btnSave)
                                End Sub, Sub() Click(g.lblEditAlbum))
                  End Sub)
        Assert.Equal("Cornwall", shown)
        ' Renaming the album keeps its location.
        Assert.Equal("Summer holiday|Cornwall", String.Join(",", Query("SELECT item || '|' || location FROM tblAlbum").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub

    <Fact>
    Public Sub TagsAreMadeInFrmTagsAndListedInTheGallery()
        FreshGallery()
        Dim tags As String = ""
        InGallery(Sub(g)
                      Answering(Sub(d)
                                    Dim t As frmTags = d
                                    Click(t.btnNew)
                                    ' After btnNew the active row is the new, empty tag row.
                                    t.UltraGrid1.ActiveRow.Cells("tag").Value = "bath"
                                    Click(t.btnSave)
                                    Click(t.btnNew)
                                    t.UltraGrid1.ActiveRow.Cells("tag").Value = "oops"
                                    ' UltraButton1 is clicked for the unsaved "oops" row, and
                                    ' tblTag ends with only bath, so that row is not stored.
                                    Click(t.UltraButton1)
                                    Click(t.btnReturn)
                                End Sub, Sub() Click(g.btnNewTags))
                      tags = Ticks(g.ugTags)
                  End Sub)
        ' The new tag is listed in the gallery's tag grid, unticked.
        Assert.Equal("bath False", tags)
        Assert.Equal("bath", String.Join(",", Query("SELECT tag FROM tblTag").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
    End Sub

    ' Each refusal says why and changes nothing; an import the user cancels imports nothing, also after an import.
    <Fact>
    Public Sub RefusedRemovalsEditsAndImportsChangeNothing()
        FreshGallery()
        Execute("INSERT INTO tblAlbum (ID, item) VALUES (1, 'Home')")
        AddMedia(2, ".jpg", "Bath time", 1)
        Dim source As String = Path.Combine(Path.GetTempPath(), "j15-refused")
        If Directory.Exists(source) Then Directory.Delete(source, True)
        Directory.CreateDirectory(source)
        Picture(Path.Combine(source, "beach.jpg"))
        Dim boxes As New List(Of String)
        InGallery(Sub(g)
                      Dim ok As Action(Of Form) = Sub(d) boxes.Add(Answer(d, DialogResult.OK))
                      ' With nothing chosen, the remove button refuses with the first message.
                      Answering(ok, Sub() Click(g.btnDeleteMedia))
                      Choose(g, "2.jpg")
                      ' Answering No keeps the item, as the final ID list shows.
                      Answering(Sub(d) boxes.Add(Answer(d, DialogResult.No)), Sub() Click(g.btnDeleteMedia))
                      ' The album filter still shows All, so editing it is refused.
                      Answering(ok, Sub() Click(g.lblEditAlbum))
                      g.FolderView1.RootFolder = source
                      Click(g.btnSelectAll)
                      For Each button As String In {"btnSave", "UltraButton1", "UltraButton10"}
                          Answering(Sub(d)
                                        If TypeOf d Is frmImportWhere Then
                                            ' Each button is read by reflection from its backing
                                            ' field, whose name VB forms for a WithEvents field by
                                            ' adding a leading underscore.
                                            Click(CType(d.GetType().GetField("_" & button, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(d), Control))
                                        Else
                                            boxes.Add(Answer(d, DialogResult.OK))
                                        End If
                                    End Sub, Sub() Click(g.btnImportMedia))
                      Next
                  End Sub)
        ' btnSave reports the import, while UltraButton1 and UltraButton10 each end with the album
        ' refusal and add no row or file.
        Assert.Equal({"No items selected for deletion. Please select a media item and try again.",
                      "1 item(s) selected for deletion. Are you sure you wish to continue ?",
                      "Classification 'All' cannot be edited.",
                      "Media imported",
                      "You must assign an album to import into",
                      "You must assign an album to import into"}, boxes)
        ' Only one new item, ID 4, and its file were added beside the original ID 2.
        Assert.Equal("2,4", String.Join(",", Query("SELECT ID FROM tblGallery ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0))))
        Assert.Equal({"2.jpg", "4.jpg"}, Directory.GetFiles(Gallery).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
    End Sub

    ' ---- helpers ----

    Private Sub FreshGallery()
        FreshDatabase()
        ' Only files at the top of the folder are deleted, and GetFiles throws if the folder does
        ' not exist.
        For Each f As String In Directory.GetFiles(Gallery)
            File.Delete(f)
        Next
    End Sub

    Private Sub Picture(ByVal file As String)
        ' A 40 by 30 picture with a sky-blue background and a yellow circle.
        Using b As New Bitmap(40, 30)
            Using gr As Graphics = Graphics.FromImage(b)
                gr.Clear(Color.SkyBlue)
                gr.FillEllipse(Brushes.Yellow, 5, 5, 20, 20)
            End Using
            ' The picture is saved as PNG only for a .png name, and as JPEG for any other name.
            b.Save(file, If(file.EndsWith(".png"), Imaging.ImageFormat.Png, Imaging.ImageFormat.Jpeg))
        End Using
    End Sub

    ' A gallery file <id><ext> with its tblGallery row, as an import leaves them.
    Private Sub AddMedia(ByVal id As Integer, ByVal ext As String, ByVal caption As String, ByVal album As Object,
                         Optional ByVal comment As String = "", Optional ByVal daysAgo As Integer = 0)
        Dim file As String = Path.Combine(Gallery, id & ext)
        ' A video item gets a few bytes written instead of a picture, so the player has a file to
        ' open.
        If ext = ".avi" Then IO.File.WriteAllBytes(file, System.Text.Encoding.ASCII.GetBytes("RIFF0000AVI LIST")) Else Picture(file)
        ' Values go into the SQL as text: an album of Nothing becomes NULL, date_added is now
        ' minus daysAgo, media_type is Video for .avi and Image otherwise, and the path is joined
        ' with a backslash as imports store it.
        Execute(String.Format("INSERT INTO tblGallery (ID, caption, comment, path, date_added, album, media_type) VALUES ({0}, '{1}', '{2}', '{3}', '{4:yyyy-MM-dd HH:mm:ss}', {5}, '{6}')",
                              id, caption, comment, Application.StartupPath & "\BabyGallery\" & id & ext, Now.AddDays(-daysAgo),
                              If(album Is Nothing, "NULL", album), If(ext = ".avi", "Video", "Image")))
    End Sub

    ' Opens frmGallery from Form1's MEDIA button, runs the action on it, then closes it.
    Private Sub InGallery(ByVal action As Action(Of frmGallery))
        Using f As New Form1
            f.Show()
            ' Only frmGallery is handled; after the action, UltraButton1 is clicked to leave the
            ' gallery so the click on UltraButton14 can return.
            Answering(Sub(d)
                          Dim g As frmGallery = TryCast(d, frmGallery)
                          If g Is Nothing Then Return
                          action(g)
                          Click(g.UltraButton1)
                      End Sub, Sub() Click(f.UltraButton14))
        End Using
    End Sub

    ' Selects the gallery item named and clicks it, as a user does.
    Private Sub Choose(ByVal g As frmGallery, ByVal name As String)
        ' The file view's first child control is its ListView.
        Dim list As ListView = CType(g.FileView2.Controls(0), ListView)
        Dim item As ListViewItem = list.Items.Cast(Of ListViewItem).First(Function(i) i.Text = name)
        ' Any earlier selection is cleared so that only the named item ends up selected; First
        ' throws if no item has that text.
        list.SelectedItems.Clear()
        item.Selected = True
        Dim centre As Point = New Point(item.Bounds.X + item.Bounds.Width \ 2, item.Bounds.Y + item.Bounds.Height \ 2)
        ' A left click is then sent at the centre of the item's bounds, as the user's click would
        ' be.
        Mouse(list, "OnMouseClick", MouseButtons.Left, centre)
    End Sub

    ' Chooses the combo's item shown as text, as a user does.
    Private Sub Pick(ByVal combo As ComboBox, ByVal text As String)
        ' FindIndex gives -1 when no item's text matches, which sets SelectedIndex to -1 and
        ' clears the choice.
        combo.SelectedIndex = combo.Items.Cast(Of Object).ToList().FindIndex(Function(i) i.ToString() = text)
        Commit(combo)
    End Sub

    ' The grid's tags with their "Select" ticks, e.g. "bath True|park False".
    Private Function Ticks(ByVal grid As Infragistics.Win.UltraWinGrid.UltraGrid) As String
        Dim parts As New List(Of String)
        For i As Integer = 0 To grid.Rows.Count - 1
            ' CBool turns the Select cell into True or False for the text.
            parts.Add(grid.Rows(i).Cells("tag").Value & " " & CBool(grid.Rows(i).Cells("Select").Value))
        Next
        Return String.Join("|", parts)
    End Function

    ' Answers a message box and gives back its text.
    Private Function Answer(ByVal box As Form, ByVal result As DialogResult) As String
        ' The text comes from the box's non-public msgbox_text field; on a form without that field
        ' GetField returns Nothing, and GetValue then throws.
        Dim text As String = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(box))
        ' Setting DialogResult on a modal form closes it with that result.
        box.DialogResult = result
        Return text
    End Function

    Private Sub SaveHolidayAlbum(ByVal d As Form)
        ' Other dialogs are ignored, so the same handler serves both the import test and the album
        ' tests.
        Dim a As frmAlbum = TryCast(d, frmAlbum)
        If a Is Nothing Then Return
        a.UltraTextEditor1.Value = "Holiday"
        a.UltraTextEditor2.Value = "Cornwall"
        Click(a.btnSave)
    End Sub

End Class
