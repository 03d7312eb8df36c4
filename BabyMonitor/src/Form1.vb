Option Strict Off
Option Explicit On
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports System.Drawing.Graphics
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics
Imports Infragistics.Win.UltraWinChart


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows Forms Designer"
    ''' <summary>
    ''' Fields in this region are written by the Windows Forms designer along with
    ''' InitializeComponent, so hand edits here can be overwritten when the form is next changed in
    ''' the designer. Friend WithEvents lets Handles clauses bind to these controls. Assigning a new
    ''' instance to one of them moves those handlers from the old instance to the new one.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' On Update, the adapter sends each added, changed or deleted row through its insert, update
    ''' or delete command. If a row's kind of change has no command set, Update throws
    ''' InvalidOperationException. By default that error stops the rest of the batch.
    ''' </summary>
    Friend WithEvents daBabyFeed As System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' OleDb commands bind parameters by position, not by name. Each ? placeholder in CommandText
    ''' takes the parameter at the same index in Parameters, so reordering the SQL without
    ''' reordering the collection sends values to the wrong fields, with no error unless the types
    ''' clash.
    ''' </summary>
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' When an adapter runs an insert command for a row, each parameter's SourceColumn names the
    ''' DataTable column whose value is copied into it. SourceVersion picks which version of that
    ''' row's value is read.
    ''' </summary>
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' For an update, parameters set to the Original version carry the values as they were loaded,
    ''' which lets a WHERE clause find the stored row, while Current carries the edit. If the
    ''' command reports zero rows affected, Update raises DBConcurrencyException for that row.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' A row marked Deleted no longer has a Current version, so a delete command's parameters have
    ''' to read the row's Original values.
    ''' </summary>
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Edits made through bound controls stay in the current row's proposed values until EndEdit is
    ''' called on this source. An adapter Update before that does not see them, because the row's
    ''' state only changes on EndEdit.
    ''' </summary>
    Friend WithEvents DsBabyFeed1BindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' A typed DataSet exposes each table, row and column as generated members. Reading a typed
    ''' column property on a row whose field holds DBNull throws StrongTypingException, so nullable
    ''' fields need the generated Is...Null check first.
    ''' </summary>
    Friend WithEvents DsBabyFeed1 As BabyMonitor.dsBabyFeed
    ''' <summary>
    ''' An UltraDropDown is not edited on its own. Set as a grid column's ValueList, it shows its
    ''' rows as a multi-column list, stores the chosen row's ValueMember value in the cell and shows
    ''' its DisplayMember text.
    ''' </summary>
    Friend WithEvents UltraDropDown1 As Infragistics.Win.UltraWinGrid.UltraDropDown
    Friend WithEvents lblLastTime As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsFeedChart1 As BabyMonitor.dsFeedChart
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill adds the query's rows to whatever the target table already holds. Without a primary key
    ''' on that table, running Fill again without clearing the table first keeps the old rows and
    ''' appends a second copy of each.
    ''' </summary>
    Friend WithEvents daFeedChart As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents lblminutes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' When the target table has a primary key, Fill matches incoming rows to existing ones by that
    ''' key and overwrites their values instead of adding duplicates.
    ''' </summary>
    Friend WithEvents daDistinctDate As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsDistinctDate1 As BabyMonitor.dsDistinctDate
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread. Handlers may update labels directly, but
    ''' a slow handler freezes the form, and ticks never overlap. Interval is in milliseconds, so
    ''' one minute is 60000. Tick does not fire until Enabled is True or Start is called.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblNextFeed As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblNextFeedTime As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Each tab shows the controls of its own UltraTabPageControl. Only the selected tab's page is
    ''' visible, and controls on the other pages stay loaded but hidden.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' Controls placed on a shared controls page appear on every tab of that tab control, not just
    ''' one.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Each UltraComboEditor item has a data value and display text that can differ. Value returns
    ''' the selected item's data value, or Nothing while no item is selected, and with Option Strict
    ''' Off that Nothing converts silently to the target type's default value in arithmetic or
    ''' comparisons.
    ''' </summary>
    Friend WithEvents uceDateFilter As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' A bound UltraGrid copies a cell's edit into its DataRow only when the cell leaves edit mode
    ''' or UpdateData is called. An adapter Update run while a cell is still being edited does not
    ''' include that value.
    ''' </summary>
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents lblCurrentFeedTotal As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedTotalYesterday As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblAvgThreeFeed As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgWeek As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel22 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel23 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel24 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel25 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel19 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedToday As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Hiding, moving or disabling a panel does the same to every control placed inside it, so
    ''' layout changes can be made on the panel rather than control by control.
    ''' </summary>
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblFeedYestTimes As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel35 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel36 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgTime As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel32 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel33 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedTimesToday As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel27 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgToday As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel37 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgYest As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel38 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel39 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgTimesYest As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel41 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel42 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgTimeThree As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel29 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblFeedAvgTimeWeek As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel40 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel43 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel44 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents txtCaptionDiary As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnLoadDailyPic As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDetails As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblName As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Run directly, ExecuteNonQuery returns how many rows the statement changed. ExecuteScalar
    ''' returns the first column of the first row: Nothing when no row comes back, and DBNull.Value
    ''' when the field is null. With Option Strict Off, assigning DBNull.Value to an Integer throws
    ''' InvalidCastException, while Nothing becomes 0.
    ''' </summary>
    Friend WithEvents OleDbCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsNappy1 As BabyMonitor.dsNappy
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel49 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel47 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel20 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel51 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel30 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' As Update writes each row, it calls AcceptChanges on that row, so its state returns to
    ''' Unchanged and a Deleted row is removed from the table. Rows not yet reached when an error
    ''' stops the batch keep their pending state, so a second Update retries them.
    ''' </summary>
    Friend WithEvents daDiary As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsDiary1 As BabyMonitor.dsDiary
    Friend WithEvents UltraLabel98 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel97 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel95 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel96 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel101 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel100 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel99 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' UltraNumericEditor.Value is typed Object. An editor that allows an empty value can hand back
    ''' DBNull or Nothing. With Option Strict Off, converting DBNull to a number throws
    ''' InvalidCastException while Nothing becomes 0, so the two cases behave differently.
    ''' </summary>
    Friend WithEvents uneMin As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents uneHour As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel102 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraNumericEditor4 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel103 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraNumericEditor5 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel104 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnLoadReminder As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtRemSound As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel105 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel106 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraNumericEditor6 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraNumericEditor7 As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents UltraLabel107 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel108 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton4 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor17 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel114 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor18 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel115 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor19 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel116 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor20 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel117 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor21 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel118 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor22 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel119 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraComboEditor2 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    ''' <summary>
    ''' UltraCalendarCombo.Value is also an Object rather than a Date. When no date is chosen and
    ''' nulls are allowed it holds no Date, so it needs checking before it is converted or compared.
    ''' </summary>
    Friend WithEvents UltraCalendarCombo4 As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraTextEditor23 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor24 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor25 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor26 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel121 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel123 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel124 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel125 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel126 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel127 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraCheckEditor1 As Infragistics.Win.UltraWinEditors.UltraCheckEditor
    Friend WithEvents UltraComboEditor7 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel129 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraButton3 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnContacts As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraCalendarLook1 As Infragistics.Win.UltraWinSchedule.UltraCalendarLook
    Friend WithEvents UltraLabel130 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' In this schedule library, the days a user selects in a month view are stored on the
    ''' UltraCalendarInfo the view is attached to. Selection is read from that object rather than
    ''' from the view.
    ''' </summary>
    Friend WithEvents UltraMonthViewMulti1 As Infragistics.Win.UltraWinSchedule.UltraMonthViewMulti
    Friend WithEvents UltraButton5 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraTextEditor6 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel133 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel134 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsGrowth1 As BabyMonitor.dsGrowth
    Friend WithEvents OleDbSelectCommand7 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daGrowth As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ugDiary As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnSaveDiary As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton7 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNewDiary As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancelDiary As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel135 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPicPathDiary As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton6 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel137 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents FileView2 As LogicNP.FileViewControl.FileView
    Friend WithEvents OleDbSelectCommand8 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Update goes through the table's rows in their stored order and chooses each row's command
    ''' from its RowState. Inserts, updates and deletes therefore run interleaved rather than
    ''' grouped by kind.
    ''' </summary>
    Friend WithEvents daRecentPics As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents FolderView2 As LogicNP.FolderViewControl.FolderView
    Friend WithEvents btnGallery As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' An Image loaded with Image.FromFile keeps its file locked until that Image is disposed.
    ''' Moving or overwriting the photo while it is displayed here fails, and setting Image to
    ''' Nothing alone does not release the file.
    ''' </summary>
    Friend WithEvents imgHomePic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' SizeMode decides how a photo fits. With Normal the image is drawn at full size from the
    ''' top-left corner and anything past the box is cut off, whereas Zoom scales it to fit while
    ''' keeping its proportions.
    ''' </summary>
    Friend WithEvents imgDiaryPic As System.Windows.Forms.PictureBox
    Friend WithEvents imgDefPic As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The WebBrowser control only works on a single-threaded apartment thread, so it has to stay
    ''' on the form's UI thread.
    ''' </summary>
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents UltraButton9 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel21 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand9 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand6 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DaMedicine As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsMedicine1 As BabyMonitor.dsMedicine
    ''' <summary>
    ''' A grid's InitializeLayout event runs again whenever DataSource is set or reset, and the
    ''' layout is rebuilt from the data source's schema at that point. Column settings such as
    ''' hidden or reordered columns belong in that handler rather than in code run once after
    ''' binding.
    ''' </summary>
    Friend WithEvents ugMedicine As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' Schedule controls in this library take dates and activities from an UltraCalendarInfo and
    ''' colours from an UltraCalendarLook. One Info object can feed several views and keep them in
    ''' step.
    ''' </summary>
    Friend WithEvents UltraCalendarInfo1 As Infragistics.Win.UltraWinSchedule.UltraCalendarInfo
    Friend WithEvents UltraButton12 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents OleDbSelectCommand10 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daNappyPie As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsNappyPie1 As BabyMonitor.dsNappyPie
    ''' <summary>
    ''' A separate tab control: its SelectedTab and its tab events are independent of
    ''' UltraTabControl1's, and selecting a tab here does not change UltraTabControl1's selection.
    ''' </summary>
    Friend WithEvents utFeedCharts As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents UltraTabSharedControlsPage2 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl8 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents UltraTabPageControl9 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel45 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' ValueChanged fires whenever Value changes, including when code sets it. Loading or resetting
    ''' this combo in code also runs any ValueChanged handler at that moment.
    ''' </summary>
    Friend WithEvents uceFeedChoose As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel46 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel48 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl10 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl11 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents uceFeedPeriod As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraComboEditor8 As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents OleDbSelectCommand11 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand7 As System.Data.OleDb.OleDbCommand
    ''' <summary>
    ''' Fill maps result columns to table columns by name through the adapter's TableMappings. With
    ''' the default MissingSchemaAction of Add, a query column that has no matching table column is
    ''' added to the table instead of being dropped.
    ''' </summary>
    Friend WithEvents daFeedingInstance As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsFeedingInstance1 As BabyMonitor.dsFeedingInstance
    Friend WithEvents UltraTabPageControl12 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraGrid4 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraTabSharedControlsPage3 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabSharedControlsPage4 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents ugNappyMonth As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblBreastFeedSum As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel93 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel92 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSummaryNappy As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblBottleFeedSum As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel111 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel54 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel122 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel139 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl13 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel142 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel50 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' While this menu is in use, its SourceControl property gives the control it was opened from.
    ''' That lets one menu serve more than one grid.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents WetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirtyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BothToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Deleting a bound grid row deletes its DataRow. A row that came from the database is only
    ''' marked Deleted and stays in the table until an adapter's Update runs the delete command,
    ''' while a row added since the last save disappears at once.
    ''' </summary>
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UltraLabel85 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblDirty As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel83 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblWet As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel82 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblWetandDirty As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Like any typed DataSet, it holds rows in memory only. Nothing reaches the database until an
    ''' adapter's Update is called for its table.
    ''' </summary>
    Friend WithEvents DsSolidMini1 As BabyMonitor.dsSolidMini
    Friend WithEvents UltraButton17 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton18 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton8 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel52 As Infragistics.Win.Misc.UltraLabel
    ''' <summary>
    ''' Fill and Update on an OleDbDataAdapter open this connection if it is closed, then close it
    ''' again afterwards. If it was already open, they leave it open. A command run directly with
    ''' ExecuteReader, ExecuteNonQuery or ExecuteScalar needs it opened first and closed after.
    ''' </summary>
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
#End Region

    ''' <summary>
    ''' With Option Strict Off in this file, any value assigned here converts implicitly. A Double
    ''' rounds half to even (2.5 becomes 2, 3.5 becomes 4), and text that isn't a number throws
    ''' InvalidCastException at run time. Until assigned, it holds 0.
    ''' </summary>
    Private FeedTime As Integer
    ''' <summary>
    ''' Starts as Nothing. Because it is a String, any colour kept here has to be converted back to
    ''' a Color before drawing with it.
    ''' </summary>
    Private clColor As String

End Class
