' Gifts (events, gifts, a new contact) and the contacts form, opened from Form1's GIFTS and CONTACTS buttons.
Imports System.Drawing
Imports System.IO
Imports System.Linq
Imports BabyMonitor

''' <summary>
''' Each test starts from FreshDatabase and seeds rows with Execute where it needs them. It then
''' drives the forms by clicking their buttons and checks both what the grids show and what Query
''' reads back from the tables.
''' </summary>
Public Class GiftsContactsTests

    ' Clicks opener and hands the form of type T that it shows to job; the form is closed afterwards if
    ' job left it open, and an error in job is thrown here.
    Private Shared Sub Opening(Of T As Form)(ByVal opener As Action, ByVal job As Action(Of T))
        ' A shown form that is not a T is passed over without running job. This means job only
        ' ever receives the form type it was written for.
        Answering(Sub(frm As Form)
                      Dim x As T = TryCast(frm, T)
                      If x Is Nothing Then Return
                      job(x)
                      ' A job that clicked a button which closes the form leaves nothing to do
                      ' here. The IsDisposed check keeps Close from being called on a form that is
                      ' already gone.
                      If Not x.IsDisposed AndAlso x.Visible Then x.Close()
                  End Sub, opener)
    End Sub

    ' Opens frmGifts from Form1's GIFTS button.
    Private Shared Sub WithGifts(ByVal job As Action(Of frmGifts))
        ' Form1 is shown before its button is clicked so the button is visible when clicked. The
        ' Using block disposes Form1 only after the job's form has been handled.
        Using f As New Form1
            f.Show()
            Opening(Sub() f.UltraButton3.PerformClick(), job)
        End Using
    End Sub

    ' Opens the contacts form from Form1's CONTACTS button.
    Private Shared Sub WithContacts(ByVal job As Action(Of contacts))
        Using f As New Form1
            f.Show()
            Opening(Sub() f.btnContacts.PerformClick(), job)
        End Using
    End Sub

    ' Answers the next message box with the button whose text is reply; returns the message (Mono keeps it in msgbox_text).
    Private Shared Function Answer(ByVal opener As Action, ByVal reply As String) As String
        Dim text As String = Nothing
        Answering(Sub(frm As Form)
                      ' Reflection looks for a private instance field of the box's type. When that
                      ' type has no such field, the box's caption is returned instead.
                      Dim field = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                      text = If(field IsNot Nothing, CStr(field.GetValue(frm)), frm.Text)
                      ' The '&' mnemonic markers are removed before comparing, so a button
                      ' labelled "&Yes" still matches a reply of "Yes".
                      Dim b = AllControls(frm).OfType(Of Button)().FirstOrDefault(Function(x) x.Text.Replace("&", "") = reply)
                      ' When no button carries the reply text, the box is closed instead, so it
                      ' does not stay open and block the test.
                      If b IsNot Nothing Then b.PerformClick() Else frm.Close()
                  End Sub, opener)
        ' If the handler never ran, this is still Nothing.
        Return text
    End Function

    Private Shared Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' Walks the tree depth-first, giving each child followed by all of its own descendants,
        ' and leaves out c itself. The sequence is lazy, so controls added later are seen when it
        ' is enumerated.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ' Selects a grid row as a user's click on it does, and raises the grid's Click.
    Private Shared Sub ClickRow(ByVal grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal index As Integer)
        ' Both the active row and the selection are set before Click is raised. This way the
        ' grid's Click handler finds the new row whichever of the two it reads.
        grid.Rows(index).Activate()
        grid.Rows(index).Selected = True
        Click(grid)
    End Sub

    Private Shared Function Cells(ByVal grid As Infragistics.Win.UltraWinGrid.UltraGrid, ByVal key As String) As String()
        ' Returns the displayed Text of the cell in column key for each top-level row, in grid
        ' order. An empty grid gives an empty array.
        Return Enumerable.Range(0, grid.Rows.Count).Select(Function(i) grid.Rows(i).Cells(key).Text).ToArray()
    End Function

    <Fact>
    Public Sub EventsAreAddedAndEditedFromTheGiftsScreen()
        FreshDatabase()
        Dim listed As String() = Nothing
        WithGifts(Sub(g)
                      ' On the gifts form btnSave opens frmEvent to create an event. The fields
                      ' filled here end up in event_description, event_date and attendees.
                      Opening(Of frmEvent)(Sub() g.btnSave.PerformClick(),
                                           Sub(ev)
                                               ev.txtDescription.Text = "Christening"
                                               ev.uccDate.Value = New Date(2026, 6, 7)
                                               ev.UltraTextEditor1.Text = "Grandparents"
                                               ev.btnSave.PerformClick()
                                           End Sub)
                      ' Edit opens frmEvent on the current event, which after the first save is
                      ' the one just added. Changing its description updates that row rather than
                      ' adding a second one.
                      Opening(Of frmEvent)(Sub() g.btnEditEvent.PerformClick(),
                                           Sub(ev)
                                               ev.txtDescription.Text = "Naming day"
                                               ev.btnSave.PerformClick()
                                           End Sub)
                      ' Cancelling discards "Not kept", so the single row keeps "Naming day".
                      Opening(Of frmEvent)(Sub() g.btnEditEvent.PerformClick(),
                                           Sub(ev)
                                               ev.txtDescription.Text = "Not kept"
                                               ev.btnCancel.PerformClick()
                                           End Sub)
                      ' The grid is read while the gifts form is still open, before UltraButton1
                      ' is clicked.
                      listed = Cells(g.ugEvent, "event_description")
                      g.UltraButton1.PerformClick()
                  End Sub)
        Assert.Equal({"Naming day"}, listed)
        Dim row = Query("SELECT event_description, attendees, event_date FROM tblGiftEvent").Rows
        Assert.Equal(1, row.Count)
        ' The date is formatted as yyyy-MM-dd, so any time part stored with event_date does not
        ' affect the comparison.
        Assert.Equal({"Naming day", "Grandparents", "2026-06-07"}, {row(0)(0), row(0)(1), CDate(row(0)(2)).ToString("yyyy-MM-dd")})
    End Sub

    <Fact>
    Public Sub ChoosingAnEventListsItsGifts()
        FreshDatabase()
        ' The gifts' event_id values 1 and 2 rely on the fresh table numbering the two events in
        ' insert order. That makes Teddy a Christening gift and Rattle and Book Christmas gifts.
        Execute("INSERT INTO tblGiftEvent (event_date, event_description) VALUES ('2026-06-07 00:00:00', 'Christening'), ('2026-12-25 00:00:00', 'Christmas');" &
                "INSERT INTO tblGifts (gift_from, gift_description, event_id) VALUES ('Ann', 'Teddy', 1), ('Bob', 'Rattle', 2), ('Cy', 'Book', 2)")
        Dim seen As New List(Of String)
        WithGifts(Sub(g)
                      ' On opening, the first event is current, so this reads "Teddy".
                      seen.Add(String.Join(",", Cells(g.ugGifts, "gift_description")))
                      ' Row 1 is Christmas, so the gifts grid then lists "Rattle,Book".
                      ClickRow(g.ugEvent, 1)
                      seen.Add(String.Join(",", Cells(g.ugGifts, "gift_description")))
                      ' Saving an edited event makes the first event current again, with its gifts.
                      Opening(Of frmEvent)(Sub() g.btnEditEvent.PerformClick(), Sub(ev) ev.btnSave.PerformClick())
                      seen.Add(String.Join(",", Cells(g.ugGifts, "gift_description")))
                      ClickRow(g.ugEvent, 1)
                      seen.Add(String.Join(",", Cells(g.ugGifts, "gift_description")))
                  End Sub)
        ' Traced: Teddy on opening, Christmas gives Rattle and Book, saving the edited event
        ' returns to the first event's Teddy, and choosing row 1 again gives Rattle and Book.
        Assert.Equal({"Teddy", "Rattle,Book", "Teddy", "Rattle,Book"}, seen)
    End Sub

    <Fact>
    Public Sub GiftsAreAddedWithAPictureEditedAndCancelled()
        FreshDatabase()
        Execute("INSERT INTO tblGiftEvent (event_date, event_description) VALUES ('2026-06-07 00:00:00', 'Christening'), ('2026-12-25 00:00:00', 'Christmas');" &
                "INSERT INTO tblContacts (contact_name) VALUES ('Ann'), ('Bob')")
        ' A blank 40 by 30 PNG is written to the temp folder so the file dialog has a real image
        ' to load.
        Dim picture As String = Path.Combine(Path.GetTempPath(), "j16-teddy.png")
        Using bmp As New Bitmap(40, 30)
            bmp.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Dim shown As Boolean
        WithGifts(Sub(g)
                      ' Christmas is chosen first, so the saved gift is stored with event_id 2.
                      ClickRow(g.ugEvent, 1)
                      g.btnNewGift.PerformClick()
                      g.uccGiftFrom.Value = "Bob"
                      g.txtGiftDescription.Text = "Rattle"
                      ' Opening(Of Form) accepts whatever form btnLoadPic shows. The dialog is
                      ' driven by typing the path into its editable ComboBox and clicking its Open
                      ' button.
                      Opening(Of Form)(Sub() g.btnLoadPic.PerformClick(),
                                       Sub(dlg)
                                           AllControls(dlg).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = picture
                                           AllControls(dlg).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
                                       End Sub)
                      ' The result is recorded here and asserted after WithGifts returns.
                      shown = g.pbGiftImg.Image IsNot Nothing
                      g.btnSaveGift.PerformClick()
                      ' edit the saved gift, edit it again and cancel, then start another and cancel it
                      ClickRow(g.ugGifts, 0)
                      g.btnEditGift.PerformClick()
                      g.txtGiftDescription.Text = "Silver rattle"
                      g.btnSaveGift.PerformClick()
                      g.btnEditGift.PerformClick()
                      g.txtGiftDescription.Text = "Gold rattle"
                      ' Cancelling an edit puts back the last saved text, "Silver rattle", not the
                      ' typed "Gold rattle".
                      g.btnCancelGift.PerformClick()
                      Assert.Equal("Silver rattle", g.txtGiftDescription.Text)
                      g.btnNewGift.PerformClick()
                      g.txtGiftDescription.Text = "Not kept"
                      ' Cancelling a new gift adds no row, so the grid still holds the one edited
                      ' gift.
                      g.btnCancelGift.PerformClick()
                      Assert.Equal({"Silver rattle"}, Cells(g.ugGifts, "gift_description"))
                      ' After the cancels the form is back in viewing mode: New is shown, Save is
                      ' hidden and the description cannot be typed into.
                      Assert.True(g.btnNewGift.Visible AndAlso Not g.btnSaveGift.Visible AndAlso g.txtGiftDescription.ReadOnly)
                  End Sub)
        Assert.True(shown)
        Dim row = Query("SELECT gift_from, gift_description, event_id, image_path, date_received FROM tblGifts").Rows
        Assert.Equal(1, row.Count)
        ' The stored image_path is the file chosen in the dialog, and date_received is today's
        ' date. event_id is compared through ToString so the test does not depend on the integer
        ' type the query returns.
        Assert.Equal({"Bob", "Silver rattle", "2", picture, Today.ToString("yyyy-MM-dd")},
                     {row(0)(0), row(0)(1), row(0)(2).ToString(), row(0)(3), CDate(row(0)(4)).ToString("yyyy-MM-dd")})
    End Sub

    <Fact>
    Public Sub DeleteGiftRemovesTheChosenGiftOnly()
        FreshDatabase()
        Execute("INSERT INTO tblGiftEvent (event_date, event_description) VALUES ('2026-06-07 00:00:00', 'Christening');" &
                "INSERT INTO tblGifts (gift_from, gift_description, event_id) VALUES ('Bob', 'Rattle', 1), ('Cy', 'Book', 1)")
        Dim listed As String() = Nothing
        WithGifts(Sub(g)
                      ' Row 1 is Cy's "Book", so only that gift is the one deleted.
                      ClickRow(g.ugGifts, 1)
                      ' Answering "Yes" confirms the delete prompt.
                      Answer(Sub() g.btnDelGift.PerformClick(), "Yes")
                      listed = Cells(g.ugGifts, "gift_description")
                  End Sub)
        Assert.Equal({"Rattle"}, listed)
        Assert.Equal({"Rattle"}, Query("SELECT gift_description FROM tblGifts").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub ANewContactFromGiftsCanBeChosenAsGiver()
        FreshDatabase()
        Dim givers As String() = Nothing
        WithGifts(Sub(g)
                      ' frmAddContact opened from the gifts form stores a new row in tblContacts.
                      ' UltraTextEditor3 is the field saved as contact_phone.
                      Opening(Of frmAddContact)(Sub() g.btnAddContact.PerformClick(),
                                                Sub(c)
                                                    c.txtName.Text = "Ann Smith"
                                                    c.UltraTextEditor3.Text = "0123 456"
                                                    c.btnSave.PerformClick()
                                                End Sub)
                      Opening(Of frmAddContact)(Sub() g.btnAddContact.PerformClick(),
                                                Sub(c)
                                                    c.txtName.Text = "Not kept"
                                                    c.btnCancel.PerformClick()
                                                End Sub)
                      ' The giver combo's items are read by DataValue. The cancelled "Not kept"
                      ' must not appear, and the saved name must.
                      givers = g.uccGiftFrom.Items.Cast(Of Infragistics.Win.ValueListItem)().Select(Function(i) CStr(i.DataValue)).ToArray()
                  End Sub)
        Assert.Equal({"Ann Smith"}, givers)
        Dim row = Query("SELECT contact_name, contact_phone FROM tblContacts").Rows
        Assert.Equal(1, row.Count)
        Assert.Equal({"Ann Smith", "0123 456"}, {row(0)(0), row(0)(1)})
    End Sub

    <Fact>
    Public Sub ContactsAreAddedEditedSearchedAndDeleted()
        FreshDatabase()
        Execute("INSERT INTO tblContacts (contact_name, contact_phone) VALUES ('Joanne Brown', '111'), ('Bob Smith', '222')")
        Dim found As String() = Nothing, saved As String() = Nothing, birthdays As New List(Of String)
        WithContacts(Sub(c)
                         c.btnNewCont.PerformClick()
                         c.txtName.Text = "Ann Smithers"
                         c.txtPhone.Text = "333"
                         ' Traced: 4 March 1980 shows as "04/03/1980" in the picker, is stored as
                         ' 1980-03-04, and appears that way in saved.
                         TypeDate(c.uccBirthday, New Date(1980, 3, 4))
                         c.btnSave.PerformClick()
                         birthdays.Add(Picker(c.uccBirthday).Text)
                         ' Bob's row is looked up by name, so the test does not depend on where
                         ' the new contact was placed in the grid.
                         ClickRow(c.UltraGrid1, Array.IndexOf(Cells(c.UltraGrid1, "contact_name"), "Bob Smith"))
                         ' Bob was seeded without a birthday, so the field reads empty here.
                         birthdays.Add(c.uccBirthday.Text)
                         c.btnEditCont.PerformClick()
                         c.txtPhone.Text = "999"
                         ' the day the drop-down marks (today) is picked as the birthday
                         PickDate(c.uccBirthday, Today)
                         birthdays.Add(Picker(c.uccBirthday).Text)
                         c.btnSave.PerformClick()
                         ' The search "SMI" matches both "Smithers" and "Smith" whatever their
                         ' case, and leaves out Joanne Brown. The filter is applied on KeyUp, not
                         ' on the Text change.
                         c.txtSearch.Text = "SMI"
                         KeyUp(c.txtSearch, Keys.I)
                         found = Cells(c.UltraGrid1, "contact_name")
                         ' This snapshot of the table is taken before any delete.
                         saved = Contacts()
                         ' Row 0 of the filtered grid is Ann Smithers, so she is the one deleted.
                         ClickRow(c.UltraGrid1, 0)
                         Answer(Sub() c.btnDelCont.PerformClick(), "Yes")
                         ' With nothing found there is nothing to delete.
                         c.txtSearch.Text = "ZZZ"
                         KeyUp(c.txtSearch, Keys.Z)
                         Answer(Sub() c.btnDelCont.PerformClick(), "Yes")
                         c.UltraButton1.PerformClick()
                         Assert.True(c.IsDisposed OrElse Not c.Visible)
                     End Sub)
        Assert.Equal({"Ann Smithers", "Bob Smith"}, found)
        ' Traced: the typed 1980 birthday, then Bob's empty birthday, then today picked from the
        ' drop-down while editing Bob.
        Assert.Equal({"04/03/1980", "", Today.ToString("dd/MM/yyyy")}, birthdays)
        Dim bob As String = "Bob Smith|999|" & Today.ToString("yyyy-MM-dd")
        ' The snapshot taken before the delete holds all three contacts, with Bob's new phone 999
        ' and today's date as his birthday.
        Assert.Equal({"Ann Smithers|333|1980-03-04", bob, "Joanne Brown|111|"}, saved)
        Assert.Equal({bob, "Joanne Brown|111|"}, Contacts())
    End Sub

    <Fact>
    Public Sub ContactsSavedOnAnEmptyTableAreEditedAndDeletedInTheSameVisit()
        FreshDatabase()
        WithContacts(Sub(c)
                         ' Both contacts are saved into an empty table during a single visit to
                         ' the form.
                         For Each name As String In {"Xena X", "Yan Y"}
                             c.btnNewCont.PerformClick()
                             c.txtName.Text = name
                             c.txtPhone.Text = "111"
                             c.btnSave.PerformClick()
                         Next
                         ' Row 0 is Xena X, whose phone is changed to 999; row 1 is Yan Y, who is
                         ' then deleted.
                         ClickRow(c.UltraGrid1, 0)
                         c.btnEditCont.PerformClick()
                         c.txtPhone.Text = "999"
                         c.btnSave.PerformClick()
                         ClickRow(c.UltraGrid1, 1)
                         Answer(Sub() c.btnDelCont.PerformClick(), "Yes")
                     End Sub)
        ' No birthday was given, so the third part is empty.
        Assert.Equal({"Xena X|999|"}, Contacts())
    End Sub

    <Fact>
    Public Sub ContactsRefuseANamelessSaveAndKeepWhatIsCancelledOrNotConfirmed()
        FreshDatabase()
        Execute("INSERT INTO tblContacts (contact_name, contact_phone) VALUES ('Joanne Brown', '111'), ('Bob Smith', '222')")
        Dim message As String = Nothing, listed As New List(Of String)
        WithContacts(Sub(c)
                         c.btnNewCont.PerformClick()
                         c.txtPhone.Text = "333"
                         ' Saving with no name only shows a warning. The form stays in editing
                         ' mode, as the visible Save button shows.
                         message = Answer(Sub() c.btnSave.PerformClick(), "OK")
                         Assert.True(c.btnSave.Visible)
                         ' Cancelling drops the unsaved new contact, leaving the two seeded names
                         ' in name order.
                         c.btnCancel.PerformClick()
                         listed.Add(String.Join(",", Cells(c.UltraGrid1, "contact_name")))
                         ClickRow(c.UltraGrid1, 0)
                         c.btnEditCont.PerformClick()
                         c.txtPhone.Text = "999"
                         ' Cancelling the edit keeps Bob's phone at 222, so the phones read
                         ' "222,111".
                         c.btnCancel.PerformClick()
                         listed.Add(String.Join(",", Cells(c.UltraGrid1, "contact_phone")))
                         ClickRow(c.UltraGrid1, 1)
                         ' Answering "No" keeps Joanne Brown, who is in row 1.
                         Answer(Sub() c.btnDelCont.PerformClick(), "No")
                         ' "ANN" matches the "ann" inside "Joanne" whatever its case, so only
                         ' Joanne Brown is listed.
                         c.txtSearch.Text = "ANN"
                         KeyUp(c.txtSearch, Keys.N)
                         listed.Add(String.Join(",", Cells(c.UltraGrid1, "contact_name")))
                     End Sub)
        Assert.Contains("Please enter a contact name before saving", message)
        Assert.Equal({"Bob Smith,Joanne Brown", "222,111", "Joanne Brown"}, listed)
        Assert.Equal({"Bob Smith|222|", "Joanne Brown|111|"}, Contacts())
    End Sub

    <Fact>
    Public Sub AGiftNeedsAnEventAndACancelledEventIsNotStored()
        FreshDatabase()
        Dim message As String = Nothing, editing As Boolean
        WithGifts(Sub(g)
                      ' With no event in the table, New Gift shows a warning and does not enter
                      ' editing mode.
                      message = Answer(Sub() g.btnNewGift.PerformClick(), "OK")
                      editing = g.btnSaveGift.Visible
                      ' Cancelling frmEvent must store no event, which the asserts below check.
                      Opening(Of frmEvent)(Sub() g.btnSave.PerformClick(), Sub(ev) ev.btnCancel.PerformClick())
                  End Sub)
        Assert.Contains("Please select or create an event", message)
        Assert.False(editing)
        Assert.Equal(0, Query("SELECT * FROM tblGiftEvent").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM tblGifts").Rows.Count)
    End Sub

    ' The stored contacts as name|phone|birthday, by name.
    Private Shared Function Contacts() As String()
        ' SQLite's || operator joins the three columns. ifnull turns a missing phone or birthday
        ' into an empty part, giving for example "Joanne Brown|111|". substr keeps only the first
        ' 10 characters of birthday, the yyyy-MM-dd date part.
        Dim rows = Query("SELECT contact_name || '|' || ifnull(contact_phone, '') || '|' || ifnull(substr(birthday, 1, 10), '') FROM tblContacts ORDER BY contact_name").Rows
        Return rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
    End Function

End Class
