' The child's details tab (edit, save, cover picture) and the daily diary tab (new, save, cancel, delete,
' picture), driven through Form1's own buttons and bound editors.
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports BabyMonitor

''' <summary>
''' Each test starts from FreshDatabase, opens Form1, drives it through its buttons and bound
''' editors, and then checks both the controls and the rows read back with Query; any dialog raised
''' by a click is answered by the Action passed to Answering alongside it.
''' </summary>
Public Class DetailsDiaryTests

    ''' <summary>
    ''' Counts the frmSave dialogs that Answer has confirmed; xUnit makes a new instance of the
    ''' class for each test, so the count starts at zero in every test.
    ''' </summary>
    Private mSaved As Integer

    ' A small picture file for the open-file dialogs.
    Private Shared Function PictureFile(ByVal name As String, ByVal width As Integer) As String
        ' The file is written to the temp folder under the given name, overwriting any earlier
        ' one; each test passes its own width (33, 41) so a loaded Image.Width proves that this
        ' file reached the picture box.
        Dim p As String = Path.Combine(Path.GetTempPath(), name)
        Using b As New Bitmap(width, 20)
            b.Save(p, Imaging.ImageFormat.Gif)
        End Using
        Return p
    End Function

    ' Clicks through: frmSave is closed with OK (and counted); an open-file dialog gets the file typed and
    ' Open, or Cancel when file is Nothing.
    Private Function Answer(ByVal file As String) As Action(Of Form)
        Return Sub(f)
                   ' frmSave is handled first, so it is confirmed whatever file was given, and the
                   ' Return skips the file-dialog handling below.
                   If TypeOf f Is frmSave Then
                       mSaved += 1
                       CType(f, frmSave).btnOK.PerformClick()
                       Return
                   End If
                   ' The dialog's buttons and file-name box sit inside nested containers, so every
                   ' control under the form is gathered depth first before the search.
                   Dim all As New List(Of Control)
                   Dim walk As Action(Of Control) = Sub(c)
                                                       all.Add(c)
                                                       For Each k As Control In c.Controls : walk(k) : Next
                                                   End Sub
                   walk(f)
                   If file Is Nothing Then
                       ' Replace drops the "&" mnemonic marker so a caption such as "&Cancel"
                       ' still matches; First throws InvalidOperationException when no such button
                       ' exists, which fails the test.
                       all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Cancel").PerformClick()
                       Return
                   End If
                   ' The file-name box is taken to be the first editable (DropDown style) combo
                   ' found; the typed path is then accepted by clicking Open.
                   all.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   all.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = "Open").PerformClick()
               End Sub
    End Function

    Private Sub SaveDiary(ByVal f As Form1)
        ' Answer(Nothing) confirms the frmSave prompt and would cancel any file dialog that
        ' appeared.
        Answering(Answer(Nothing), Sub() Click(f.btnSaveDiary))
    End Sub

    <Fact>
    Public Sub EditedDetailsAreSavedAndShownOnTheHomePage()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            Click(f.btnDetails)
            ' btnDetails must switch the tab control to the tab keyed "details" before the editors
            ' below are filled.
            Assert.True(f.UltraTabControl1.Tabs("details").Selected)
            f.UltraTextEditor26.Value = "Ada"
            f.UltraTextEditor24.Value = "Lovelace"
            f.UltraTextEditor23.Value = "Royal Infirmary"
            f.UltraComboEditor2.Value = "Male"
            ' The time part, 09:30, is set as well because both the stored date_of_birth and the
            ' home page's birth text keep it.
            f.UltraCalendarCombo4.Value = New Date(2026, 1, 5, 9, 30, 0)
            f.UltraTextEditor22.Value = "Anne"
            f.UltraTextEditor19.Value = "Dr Jones"
            f.UltraNumericEditor7.Value = 2
            f.UltraComboEditor8.Value = "BreastL"
            Answering(Answer(Nothing), Sub() Click(f.btnSaveDetails))
            ' One click on btnSaveDetails must have shown exactly one frmSave confirmation.
            Assert.Equal(1, mSaved)
            Dim r As DataRow = Query("SELECT * FROM tblMyDetails").Rows(0)
            Assert.Equal({"Ada", "Lovelace", "Royal Infirmary", "Male", "Anne", "Dr Jones", "BreastL"},
                         {r("forename"), r("surname"), r("hospital_born"), r("sex"), r("mother"), r("doctor"), r("feed_type")})
            Assert.Equal(New Date(2026, 1, 5, 9, 30, 0), r("date_of_birth"))
            Assert.Equal(2, r("feed_hours"))
            Click(f.btnHome)
            ' The sex set to "Male" becomes "son" here, and the forename and surname are joined
            ' with a space.
            Assert.Equal("My name is Ada Lovelace and I am your son.", f.lblName.Text)
            ' 5 January 2026 is a Monday, so the long date reads "Monday 05 of January 2026",
            ' followed by the time and the hospital.
            Assert.Contains("Monday 05 of January 2026 at 09:30 in the Royal Infirmary.", f.lblWhenBorn.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ACoverPictureIsShownAndSavedWithTheDetails()
        FreshDatabase()
        Dim pic As String = PictureFile("j10cover.gif", 33)
        Using f As New Form1
            f.Show()
            Click(f.btnDetails)
            Answering(Answer(pic), Sub() Click(f.btnLoadCoverPic))
            ' Width 33 shows on both the details picture and the home-page picture, so one load
            ' updates both.
            Assert.Equal(33, f.imgDefPic.Image.Width)
            Assert.Equal(33, f.imgHomePic.Image.Width)
            Answering(Answer(Nothing), Sub() Click(f.btnSaveDetails))
            ' The stored value is the full path of the chosen file.
            Assert.Equal(pic, Query("SELECT current_picture FROM tblMyDetails").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub ANewDiaryEntryIsSaved()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            ' UltraButton13 is the button that opens the diary tab, as the next assert checks.
            Click(f.UltraButton13)
            Assert.True(f.UltraTabControl1.Tabs("diary").Selected)
            Click(f.btnNewDiary)
            f.txtCaptionDiary.Value = "First smile"
            f.UltraTextEditor2.Value = "She smiled at the cat."
            SaveDiary(f)
            Assert.Equal(1, mSaved)
            Dim t As DataTable = Query("SELECT daily_caption, diary_entry FROM tblDaily")
            Assert.Equal(1, t.Rows.Count)
            Assert.Equal({"First smile", "She smiled at the cat."}, {t.Rows(0)(0), t.Rows(0)(1)})
            Assert.Equal("First smile", f.ugDiary.Rows(0).Cells("daily_caption").Value)
            ' CDate(...).Date compares only the day part of the new entry's actual_date with
            ' today.
            Assert.Equal(Today, CDate(f.ugDiary.Rows(0).Cells("actual_date").Value).Date)
            ' The monthly summary flags the day of the entry.
            Dim flag As String = Nothing
            Answering(Sub(d As Form)
                          Dim s As frmSummary = TryCast(d, frmSummary)
                          If s Is Nothing Then Return
                          ' The summary grid has one row per day of the month, so row Today.Day -
                          ' 1 is today's row; on the 5th, for example, that is row 4.
                          flag = s.ugSummary.Rows(Today.Day - 1).Cells("diary_entry").Text
                          ' UltraButton10 is clicked to leave the summary, so the click on
                          ' UltraButton17 can return.
                          s.UltraButton10.PerformClick()
                      End Sub, Sub() f.UltraButton17.PerformClick())
            Assert.Equal("Y", flag)
        End Using
    End Sub

    <Fact>
    Public Sub APictureIsAttachedToTheChosenDiaryEntry()
        FreshDatabase()
        Execute("INSERT INTO tblDaily (daily_caption) VALUES ('Monday'); INSERT INTO tblDaily (daily_caption) VALUES ('Tuesday')")
        Dim pic As String = PictureFile("j10daily.gif", 41)
        Using f As New Form1
            f.Show()
            Click(f.UltraButton13)
            ' Moving the active row re-binds the editors, which is why the caption box now shows
            ' Tuesday.
            f.ugDiary.ActiveRow = f.ugDiary.Rows(1)
            Assert.Equal("Tuesday", f.txtCaptionDiary.Text)
            Answering(Answer(pic), Sub() Click(f.btnLoadDailyPic))
            Assert.Equal(41, f.imgDiaryPic.Image.Width)
            SaveDiary(f)
            Assert.Equal(pic, Query("SELECT picture_path FROM tblDaily WHERE daily_caption = 'Tuesday'").Rows(0)(0))
            ' The other entry keeps a null picture_path, so the picture was written only to the
            ' active row.
            Assert.Equal(DBNull.Value, Query("SELECT picture_path FROM tblDaily WHERE daily_caption = 'Monday'").Rows(0)(0))
            ' A picture whose file is gone shows nothing.
            f.ugDiary.ActiveRow = f.ugDiary.Rows(0)
            ' The file is deleted while another row is active; going back to row 1 makes the form
            ' load that entry's picture again from a path that no longer exists.
            IO.File.Delete(pic)
            f.ugDiary.ActiveRow = f.ugDiary.Rows(1)
            Assert.Null(f.imgDiaryPic.Image)
        End Using
    End Sub

    <Fact>
    Public Sub TheChosenDiaryEntryIsDeleted()
        FreshDatabase()
        Execute("INSERT INTO tblDaily (daily_caption) VALUES ('Monday'); INSERT INTO tblDaily (daily_caption) VALUES ('Tuesday')")
        Using f As New Form1
            f.Show()
            Click(f.UltraButton13)
            f.ugDiary.ActiveRow = f.ugDiary.Rows(0)
            ' UltraButton7 deletes the active row; no Answering wraps the click, so the delete is
            ' expected to go ahead without any confirmation dialog.
            Click(f.UltraButton7)
            Assert.Equal({"Tuesday"}, Query("SELECT daily_caption FROM tblDaily").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        End Using
    End Sub

    ' Typing moves the focus as a user does, so Mono's binding pushes the text on leaving the box.
    Private Shared Sub Type(ByVal f As Form1, ByVal box As Control, ByVal text As String, ByVal nextButton As Control)
        ' Activate makes the form the active window so the Focus calls take effect.
        f.Activate()
        box.Focus()
        box.Text = text
        nextButton.Focus()
        ' DoEvents runs the pending focus messages, so the box's Leave and validation happen
        ' before the caller carries on.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub CancelDropsAnEditAndANewEntryOnScreenAndInTheDatabase()
        FreshDatabase()
        Execute("INSERT INTO tblDaily (daily_caption, diary_entry) VALUES ('Monday', 'A quiet day')")
        Using f As New Form1
            f.Show()
            Click(f.UltraButton13)
            ' the user types in both boxes, clicks the entry in the list and then Cancel: leaving the list ends the edit
            Type(f, f.txtCaptionDiary, "Moonday", f.UltraTextEditor2)
            ' Focus moves to the grid's inner view, which ends the edit of the current row.
            Type(f, f.UltraTextEditor2, "A loud day", View(f.ugDiary))
            f.btnCancelDiary.Focus()
            Click(f.btnCancelDiary)
            ' Both editors show the stored values again, not the typed "Moonday" and "A loud day".
            Assert.Equal({"Monday", "A quiet day"}, {f.txtCaptionDiary.Text, f.UltraTextEditor2.Text})
            Assert.Equal("Monday", f.ugDiary.Rows(0).Cells("daily_caption").Value)
            Click(f.btnNewDiary)
            Type(f, f.txtCaptionDiary, "Tuesday", f.btnCancelDiary)
            Click(f.btnCancelDiary)
            ' The cancelled new entry is removed from the grid, leaving only Monday.
            Assert.Equal(1, f.ugDiary.Rows.Count)
            ' Saving after the cancels must not write the dropped Tuesday row to tblDaily.
            SaveDiary(f)
            Assert.Equal({"Monday"}, Query("SELECT daily_caption FROM tblDaily").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToArray())
        End Using
    End Sub

    ' The new row's local ID (0) is not the database's (1) until the diary is read again after the save.
    <Fact>
    Public Sub AJustSavedDiaryEntryCanBeEditedAndDeletedInTheSameSession()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            Click(f.UltraButton13)
            Click(f.btnNewDiary)
            f.txtCaptionDiary.Value = "First tooth"
            SaveDiary(f)
            f.txtCaptionDiary.Value = "First teeth"
            ' The second save must update the row made by the first rather than insert another:
            ' the delete below leaves zero rows, so only one row ever existed.
            SaveDiary(f)
            Assert.Equal(2, mSaved)
            Assert.Equal("First teeth", Query("SELECT daily_caption FROM tblDaily").Rows(0)(0))
            f.ugDiary.ActiveRow = f.ugDiary.Rows(0)
            Dim shown As Form = Nothing
            ' Any dialog at all is recorded and closed; the Assert.Null below requires that the
            ' delete shows none, such as a not-found message.
            Answering(Sub(m)
                          shown = m
                          m.Close()
                      End Sub, Sub() Click(f.UltraButton7))
            Assert.Null(shown)
            Assert.Equal(0, Query("SELECT * FROM tblDaily").Rows.Count)
        End Using
    End Sub

    ' Saving again checks every original column (dates, numbers) against the stored row; the birth time
    ' typed in the date field is kept; a missing cover picture shows default.gif; a cancelled choice keeps it.
    <Fact>
    Public Sub DetailsSaveAgainKeepTheBirthTimeAndFallBackToTheDefaultPicture()
        FreshDatabase()
        ' The stored cover path names a file that does not exist, so the details page has to fall
        ' back to its default picture.
        Execute("UPDATE tblMyDetails SET current_picture = '/nowhere/gone.gif'")
        Using f As New Form1
            f.Show()
            Click(f.btnDetails)
            ' A width of 1 marks the default picture rather than a loaded file.
            Assert.Equal(1, f.imgDefPic.Image.Width)
            ' Cancelling the open-file dialog must leave current_picture as it was.
            Answering(Answer(Nothing), Sub() Click(f.btnLoadCoverPic))
            f.UltraTextEditor26.Value = "Ada"
            Answering(Answer(Nothing), Sub() Click(f.btnSaveDetails))
            f.UltraCalendarCombo4.Value = New Date(2026, 1, 2, 23, 45, 0)
            ' Type, not Value, is used for the surname so the binding pushes the text when focus
            ' moves on to btnSaveDetails.
            Type(f, f.UltraTextEditor24, "Byron", f.btnSaveDetails)
            Answering(Answer(Nothing), Sub() Click(f.btnSaveDetails))
            ' Both saves reached frmSave, so the second save matched the row written by the first.
            Assert.Equal(2, mSaved)
            Dim r As DataRow = Query("SELECT * FROM tblMyDetails").Rows(0)
            ' The missing path is still stored even though the default picture was shown.
            Assert.Equal({"Ada", "Byron", "/nowhere/gone.gif"}, {r("forename"), r("surname"), r("current_picture")})
            Assert.Equal(New Date(2026, 1, 2, 23, 45, 0), r("date_of_birth"))
        End Using
    End Sub

End Class
