' Medicine, clinic visits and immunisations: frmMedicine opened from Form1's MEDICATION button, and its dialogs.
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports BabyMonitor
Imports Infragistics.Win.UltraWinGrid

''' <summary>
''' Exercises frmMedicine through Form1. Each test seeds tblMedicine or starts empty, opens the form
''' through OnMedicine, drives its buttons, grids and dialogs, and checks both the grids and the
''' stored rows. OnMedicine, InDialog and Confirming all build on Answering, which hands the form
''' shown by an open action to a handler. They therefore nest: a dialog opened inside the medicine
''' form's handler is answered by an inner handler. RaiseGridEvent and ClickSlot stand in for user
''' gestures on the Infragistics grids by invoking handlers or mouse overrides directly. Database
''' checks come after OnMedicine returns, once the form has closed.
''' </summary>
Public Class MedicineTests

    ' Opens frmMedicine from Form1 (MEDICATION, or a double-click on the home page's medicine list) and
    ' runs act on it; the form is closed afterwards. Failures inside act are raised here.
    Private Sub OnMedicine(ByVal act As Action(Of frmMedicine), Optional ByVal homeRowId As Integer = 0)
        Using f As New Form1
            f.Show()
            Answering(Sub(frm)
                          ' Other forms shown during the run are passed over, so only frmMedicine
                          ' reaches act.
                          Dim m As frmMedicine = TryCast(frm, frmMedicine)
                          If m Is Nothing Then Return
                          act(m)
                          ' act may already have closed the form, as the tab test does, so Close
                          ' is called only on a form that is still alive.
                          If Not m.IsDisposed Then m.Close()
                      End Sub,
                      Sub()
                          If homeRowId = 0 Then
                              Click(f.UltraButton9)
                          Else
                              ' The cell value is compared with the integer through late binding.
                              Dim row As UltraGridRow = f.ugMedicine.Rows.Cast(Of UltraGridRow)().First(Function(r) r.Cells("ID").Value = homeRowId)
                              RaiseGridEvent(f.ugMedicine, "DoubleClickRow", New DoubleClickRowEventArgs(row))
                          End If
                      End Sub)
        End Using
    End Sub

    ' Runs open (which shows a dialog of type T modally) and hands the dialog to fill.
    Private Sub InDialog(Of T As Form)(ByVal fill As Action(Of T), ByVal open As Action)
        Answering(Sub(frm)
                      ' Forms of any other type are skipped, so fill only ever sees the expected
                      ' dialog.
                      If TypeOf frm IsNot T Then Return
                      fill(CType(frm, T))
                  End Sub, open)
    End Sub

    ' Answers the next message box with the button whose text is answer.
    Private Sub Confirming(ByVal answer As String, ByVal open As Action)
        Answering(Sub(frm)
                      For Each b As Button In AllControls(frm).OfType(Of Button)()
                          ' Ampersands are stripped because captions may carry mnemonic markers;
                          ' the first match is clicked and the search stops.
                          If b.Text.Replace("&", "") = answer Then b.PerformClick() : Return
                      Next
                  End Sub, open)
    End Sub

    Private Function AllControls(ByVal c As Control) As IEnumerable(Of Control)
        ' Depth first, each control before its own children, so buttons inside nested panels of a
        ' message box are found too.
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    ' Raises a grid event as the grid raises it on a user's action.
    Private Sub RaiseGridEvent(ByVal g As UltraGridBase, ByVal name As String, ByVal e As EventArgs)
        ' Reads the private delegate field named after the event plus Event and invokes its
        ' handlers with the grid as sender. If nothing is subscribed the field is Nothing and the
        ' call throws.
        Dim d As [Delegate] = CType(GetType(UltraGridBase).GetField(name & "Event", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(g), [Delegate])
        d.DynamicInvoke(g, e)
    End Sub

    ' A user's left click on a slot of the dose grid: the cell becomes active, then the mouse is released.
    Private Sub ClickSlot(ByVal m As frmMedicine, ByVal day As Integer, ByVal slot As String)
        ' The row index is the day offset from the first day the grid shows, and slot is the
        ' column key.
        m.ugApplication.ActiveCell = m.ugApplication.Rows(day).Cells(slot)
        ' Mouse calls the grid's OnMouseUp override with the left button; this is the gesture
        ' after which the tests expect the slot menu to be open.
        Mouse(m.ugApplication, "OnMouseUp", MouseButtons.Left, New Drawing.Point(5, 5))
    End Sub

    Private Function Descriptions(ByVal m As frmMedicine) As String()
        Return m.ugMedicine.Rows.Cast(Of UltraGridRow)().Select(Function(r) CStr(r.Cells("description").Value)).ToArray()
    End Function

    Private Sub AddMedicine(ByVal description As String, ByVal complete As String, ByVal purchased As String)
        ' complete holds the text Yes or No; the list shows only No rows unless cbShowAll is
        ' ticked.
        Execute("INSERT INTO tblMedicine (description, complete, date_of_purchase, instructions) VALUES ('" & description & "', '" & complete & "', '" & purchased & " 00:00:00', 'twice a day')")
    End Sub

    <Fact>
    Public Sub TabButtonsShowTheirPagesAndCloseClosesTheForm()
        FreshDatabase()
        Dim closed As Boolean = False
        OnMedicine(Sub(m)
                       AddHandler m.FormClosed, Sub() closed = True
                       ' UltraButton1, UltraButton12 and UltraButton11 select tabs 1, 2 and 0 in
                       ' turn.
                       Click(m.UltraButton1)
                       Assert.True(m.UltraTabControl1.Tabs(1).Selected)
                       Click(m.UltraButton12)
                       Assert.True(m.UltraTabControl1.Tabs(2).Selected)
                       Click(m.UltraButton11)
                       Assert.True(m.UltraTabControl1.Tabs(0).Selected)
                       ' UltraButton10 closes the form, and the FormClosed handler added above
                       ' sets closed.
                       Click(m.UltraButton10)
                   End Sub)
        Assert.True(closed)
    End Sub

    <Fact>
    Public Sub NewMedicineIsSavedAsNotCompleteFromTodayAndListed()
        FreshDatabase()
        OnMedicine(Sub(m)
                       InDialog(Of frmAddNewMedication)(Sub(d)
                                                            d.txtDescription.Value = "Calpol"
                                                            d.txtInstructions.Value = "5ml at night"
                                                            d.btnSave.PerformClick()
                                                        End Sub, Sub() Click(m.btnNewCont))
                       ' A new medicine lists at once, and the dose grid's date label moves to
                       ' today, the purchase date it was saved with.
                       Assert.Equal({"Calpol"}, Descriptions(m))
                       Assert.Equal(Format(Today, "Long Date"), m.lblSleepMonth.Text)
                   End Sub)
        Dim row As DataRow = Query("SELECT * FROM tblMedicine").Rows(0)
        Assert.Equal("No", row("complete"))
        Assert.Equal("5ml at night", row("instructions"))
        Assert.Equal(Today, CDate(row("date_of_purchase")).Date)
    End Sub

    <Fact>
    Public Sub EditMedicineSavesWithButtonAndDoubleClickAndCancelKeepsIt()
        FreshDatabase()
        AddMedicine("Calpol", "No", "2024-03-01")
        OnMedicine(Sub(m)
                       ' The edit dialog opens filled in from the selected row.
                       InDialog(Of frmAddNewMedication)(Sub(d)
                                                            Assert.Equal("Calpol", d.txtDescription.Text)
                                                            d.txtDescription.Value = "Calpol Plus"
                                                            d.btnSave.PerformClick()
                                                        End Sub, Sub() Click(m.btnEditCont))
                       Assert.Equal({"Calpol Plus"}, Descriptions(m))
                       InDialog(Of frmAddNewMedication)(Sub(d)
                                                            d.ucecomplete.Value = "Yes"
                                                            d.btnSave.PerformClick()
                                                        End Sub, Sub() RaiseGridEvent(m.ugMedicine, "DoubleClickRow", New DoubleClickRowEventArgs(m.ugMedicine.Rows(0))))
                       ' With complete set to Yes, the row drops out of the default list. Ticking
                       ' cbShowAll brings it back, so Edit has a row to open.
                       Assert.Empty(Descriptions(m))
                       m.cbShowAll.Checked = True
                       InDialog(Of frmAddNewMedication)(Sub(d)
                                                            d.txtDescription.Value = "Ibuprofen"
                                                            d.btnCancel.PerformClick()
                                                        End Sub, Sub() Click(m.btnEditCont))
                   End Sub)
        Dim row As DataRow = Query("SELECT * FROM tblMedicine").Rows(0)
        Assert.Equal("Calpol Plus", row("description"))
        Assert.Equal("Yes", row("complete"))
        ' Both edits keep the original purchase date instead of resetting it to today.
        Assert.Equal(New Date(2024, 3, 1), CDate(row("date_of_purchase")))
    End Sub

    <Fact>
    Public Sub ListShowsNotCompleteOrAllAndSearchFiltersAsYouType()
        FreshDatabase()
        AddMedicine("Calpol", "No", "2024-03-01")
        AddMedicine("Amoxicillin", "Yes", "2024-02-01")
        AddMedicine("Amoxil drops", "No", "2024-01-01")
        OnMedicine(Sub(m)
                       ' By default only not-complete rows are listed, in description order.
                       Assert.Equal({"Amoxil drops", "Calpol"}, Descriptions(m))
                       m.cbShowAll.Checked = True
                       Assert.Equal({"Amoxicillin", "Amoxil drops", "Calpol"}, Descriptions(m))
                       m.txtSearch.Text = "AMOX"
                       ' The text is set directly and a key-up is then raised, since the filter
                       ' follows typing. The match ignores case and, with cbShowAll ticked,
                       ' includes completed rows, but its order differs from the unfiltered list.
                       KeyUp(m.txtSearch, Keys.X)
                       Assert.Equal({"Amoxil drops", "Amoxicillin"}, Descriptions(m))
                       ' With cbShowAll cleared again, the search and the not-complete filter
                       ' apply together.
                       m.cbShowAll.Checked = False
                       m.txtSearch.Text = "cal"
                       KeyUp(m.txtSearch, Keys.L)
                       Assert.Equal({"Calpol"}, Descriptions(m))
                   End Sub)
    End Sub

    <Fact>
    Public Sub DeleteMedicineAsksAndRemovesOnlyOnYes()
        FreshDatabase()
        AddMedicine("Calpol", "No", "2024-03-01")
        AddMedicine("Amoxil", "No", "2024-01-01")
        OnMedicine(Sub(m)
                       Confirming("No", Sub() Click(m.btnDelete))
                       Assert.Equal(2, m.ugMedicine.Rows.Count)
                       ' No keeps both rows. Yes removes the first listed row, Amoxil, from the
                       ' grid and from tblMedicine.
                       Confirming("Yes", Sub() Click(m.btnDelete))
                       Assert.Equal({"Calpol"}, Descriptions(m))
                   End Sub)
        Assert.Equal({"Calpol"}, Query("SELECT description FROM tblMedicine").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub DoseGridShowsFourteenDaysFromPurchaseAndMovesByFourteen()
        FreshDatabase()
        AddMedicine("Calpol", "No", "2024-03-01")
        ' Opened from the home list by row ID 1, the ID expected for the single seeded medicine.
        ' The grid shows fourteen days from purchase. Forward moves the window by fourteen, two
        ' steps back from there land fourteen days before purchase, and the label follows the
        ' first shown day.
        OnMedicine(Sub(m)
                       Assert.Equal(14, m.ugApplication.Rows.Count)
                       Assert.Equal("01/03/2024", m.ugApplication.Rows(0).Cells("application_date").Value)
                       Assert.Equal("14/03/2024", m.ugApplication.Rows(13).Cells("application_date").Value)
                       Click(m.lblSleepForwardMonth)
                       Assert.Equal("15/03/2024", m.ugApplication.Rows(0).Cells("application_date").Value)
                       Assert.Equal(Format(New Date(2024, 3, 15), "Long Date"), m.lblSleepMonth.Text)
                       Click(m.lblSleepBackMonth)
                       Click(m.lblSleepBackMonth)
                       Assert.Equal("16/02/2024", m.ugApplication.Rows(0).Cells("application_date").Value)
                   End Sub, 1)
    End Sub

    <Fact>
    Public Sub SlotMenuRecordsDosesPlannedTimesAndDeletesThemWithDailyTotals()
        FreshDatabase()
        AddMedicine("Calpol", "No", "2024-03-01")
        OnMedicine(Sub(m)
                       ' Row 1 is the day after purchase. A whole dose and a half dose are
                       ' recorded on it, and a planned time on row 2, all through the slot menu.
                       ClickSlot(m, 1, "20")
                       Assert.True(m.ContextMenuStrip1.Visible)
                       m.OneDoseToolStripMenuItem.PerformClick()
                       ClickSlot(m, 1, "30")
                       m.HalfDoseToolStripMenuItem.PerformClick()
                       ClickSlot(m, 2, "40")
                       m.PlannedApplicationTimeToolStripMenuItem.PerformClick()
                       ' A given whole dose recolours its cell; that colour must be gone once the
                       ' entry is deleted.
                       Assert.Equal(Color.FromArgb(59, 151, 121), m.ugApplication.Rows(1).Cells("20").Appearance.BackColor)
                       ' The daily totals are in sight beside the slots, under their group captions.
                       Assert.Equal({"Doses Given: 1" & ChrW(189), "Doses Remaning: "}, Shown(m.ugApplicationRight, 1))
                       ' Given doses add up as 1 + half, shown as 1½, while a planned slot counts
                       ' as remaining; each call reads one day's totals.
                       Assert.Equal({"Doses Given: ", "Doses Remaning: 1"}, Shown(m.ugApplicationRight, 2))
                       ' The planned slot given as a half dose: the same entry is updated.
                       ClickSlot(m, 2, "40")
                       m.HalfDoseToolStripMenuItem.PerformClick()
                       ClickSlot(m, 1, "20")
                       ' Deleting the whole dose leaves only the half dose on row 1.
                       m.DeleteEntryToolStripMenuItem.PerformClick()
                       ' The planned slot, now given as a half dose, carries a different colour
                       ' from a whole dose.
                       Assert.Equal(Color.FromArgb(59, 89, 152), m.ugApplication.Rows(2).Cells("40").Appearance.BackColor)
                       Assert.NotEqual(Color.FromArgb(59, 151, 121), m.ugApplication.Rows(1).Cells("20").Appearance.BackColor)
                   End Sub)
        Dim t As DataTable = Query("SELECT application_type, time_applied, medicine_id FROM tblMedicineApplication ORDER BY time_applied")
        ' Only two entries remain, both Half: the whole dose was deleted, and the planned entry
        ' was updated in place rather than added again.
        Assert.Equal({"Half", "Half"}, t.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
        Assert.Equal(New Date(2024, 3, 2, 14, 30, 0), CDate(t.Rows(0)(1)))
        Assert.Equal(New Date(2024, 3, 3, 19, 30, 0), CDate(t.Rows(1)(1)))
    End Sub

    <Fact>
    Public Sub ClinicVisitsAreAddedEditedAndDeleted()
        FreshDatabase()
        OnMedicine(Sub(m)
                       ' UltraButton1 switches to the clinic visits tab; there UltraButton6 adds,
                       ' UltraButton5 edits and UltraButton4 deletes.
                       Click(m.UltraButton1)
                       InDialog(Of frmAddMedical)(Sub(d)
                                                      d.UltraTextEditor1.Value = "Eight week check"
                                                      d.txtTask.Value = "Health centre"
                                                      d.UltraTextEditor2.Value = "Dr Jones"
                                                      d.btnSave.PerformClick()
                                                  End Sub, Sub() Click(m.UltraButton6))
                       Assert.Equal(1, m.ugMedical.Rows.Count)
                       m.ugMedical.ActiveRow = m.ugMedical.Rows(0)
                       ' Editing opens on the active row with its fields filled in. A later
                       ' double-click opens the same row again, so results and medication both end
                       ' up stored.
                       InDialog(Of frmAddMedical)(Sub(d)
                                                      Assert.Equal("Eight week check", d.UltraTextEditor1.Text)
                                                      d.UltraTextEditor3.Value = "All well"
                                                      d.btnSave.PerformClick()
                                                  End Sub, Sub() Click(m.UltraButton5))
                       InDialog(Of frmAddMedical)(Sub(d)
                                                      d.UltraTextEditor4.Value = "Vitamin D"
                                                      d.btnSave.PerformClick()
                                                  End Sub, Sub() RaiseGridEvent(m.ugMedical, "DoubleClickRow", New DoubleClickRowEventArgs(m.ugMedical.Rows(0))))
                       Dim row As DataRow = Query("SELECT * FROM tblMedical").Rows(0)
                       Assert.Equal("Health centre", row("care_centre"))
                       Assert.Equal("All well", row("results"))
                       Assert.Equal("Vitamin D", row("medication"))
                       ' med_date is left at its default of today.
                       Assert.Equal(Today, CDate(row("med_date")).Date)
                       m.ugMedical.ActiveRow = m.ugMedical.Rows(0)
                       ' The visit is deleted with no message box answered, leaving both grid and
                       ' table empty.
                       Click(m.UltraButton4)
                       Assert.Equal(0, m.ugMedical.Rows.Count)
                   End Sub)
        Assert.Equal(0, Query("SELECT * FROM tblMedical").Rows.Count)
    End Sub

    <Fact>
    Public Sub ImmunisationsAreAddedAndEditedAndCancelOrExitKeepThem()
        FreshDatabase()
        OnMedicine(Sub(m)
                       ' UltraButton12 shows the immunisations tab, where UltraButton9 adds and
                       ' UltraButton8 edits.
                       Click(m.UltraButton12)
                       InDialog(Of frmImmunisations)(Sub(d)
                                                         d.txtAgeDue.Value = "2 months"
                                                         d.UltraTextEditor2.Value = "DTaP first dose"
                                                         TypeKeys(d.uccDate, "01>^>2024")     ' a long date: its month by name, moved on with Up
                                                         d.btnSave.PerformClick()
                                                     End Sub, Sub() Click(m.UltraButton9))
                       Assert.Equal(1, m.ugImmunisation.Rows.Count)
                       m.ugImmunisation.ActiveRow = m.ugImmunisation.Rows(0)
                       m.ugImmunisation.Rows(0).Selected = True
                       InDialog(Of frmImmunisations)(Sub(d)
                                                         ' The edit sets a second date picker, which ends up
                                                         ' as date_given.
                                                         TypeKeys(d.UltraCalendarCombo1, "03>>2024")
                                                         d.btnSave.PerformClick()
                                                     End Sub, Sub() Click(m.UltraButton8))
                       InDialog(Of frmImmunisations)(Sub(d)
                                                         d.txtComment.Value = "sore arm"
                                                         d.btnCancel.PerformClick()
                                                     End Sub, Sub() RaiseGridEvent(m.ugImmunisation, "DoubleClickRow", New DoubleClickRowEventArgs(m.ugImmunisation.Rows(0))))
                       ' UltraButton10 leaves a new-immunisation dialog without saving, so the
                       ' count stays at one.
                       InDialog(Of frmImmunisations)(Sub(d) d.UltraButton10.PerformClick(), Sub() Click(m.UltraButton9))
                       Assert.Equal(1, m.ugImmunisation.Rows.Count)
                   End Sub)
        Dim row As DataRow = Query("SELECT * FROM tblImmunisation").Rows(0)
        Assert.Equal("DTaP first dose", row("description"))
        ' The typed due date lands on day 1 of the month after the current one. Today.Month Mod 12
        ' + 1 turns month 5 into 6 and month 12 into 1.
        Assert.Equal(New Date(2024, Today.Month Mod 12 + 1, 1), CDate(row("date_due")))
        ' date_given is day 3 of the current month. comments stays null because the dialog holding
        ' "sore arm" was cancelled.
        Assert.Equal(New Date(2024, Today.Month, 3), CDate(row("date_given")))
        Assert.True(IsDBNull(row("comments")))
    End Sub

End Class
