' Drives the main form's home page, feeding tab and task buttons. On load it builds the Jet
' connection string, fills the details, distinct-date, diary and media data, and writes the
' child's age and feed and nappy totals into labels. Each total is read by swapping a shared
' adapter's SELECT text, filling a scratch table and restoring the text, so the adapter's usual
' query still works for later fills. Feed and task edits open frmFeed or frmTask dialogs and then
' reload the grids and charts. Most home-page code reads row 0 of the details table, so that table
' must hold a row.
Option Explicit On 

Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win.UltraWinTabControl
Imports Microsoft.VisualBasic
Imports System.Drawing
Imports system.windows.forms

Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Order matters: the connection string is set before any adapter fills, and DsNyDetails1 is
	''' filled before RefreshCalcFeeds, LoadPicture and FillHomeDetails, which all read its first
	''' row; an empty tblMyDetails makes Rows(0) throw.
	''' </summary>
	Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim dt As New DataTable
		myAppPath = Application.StartupPath
		' The Jet database file Default.mdb is expected in the application's startup folder, and
		' the same string is handed to OleDbConnection1 below.
		MyConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""" & Application.StartupPath & "\Default.mdb"";Jet OLEDB:Database Password=""YOUR_DB_PASSWORD"""

		OleDbConnection1.ConnectionString = MyConnectionString
		ucFrontChart.SelectedIndex = 0
		uceDateFilter.SelectedIndex = 0
		ucePeriod.SelectedIndex = 0
		uccFeedTo.Value = Now
		uccFeedFrom.Value = Now
		uceFeedType.SelectedIndex = 0
		uceDateFilter.SelectedIndex = 0
		'set up data
		daMyDetails.Fill(DsNyDetails1)
		RefreshCalcFeeds()
		uceFeedChoose.Value = 0


		' The timer starts only after the data is loaded, because each tick calls RefreshStats.
		Timer1.Enabled = True

		' Builds a one-column table with the rows Yes and No as the data source of UltraDropDown1,
		' and the grid's wet column is switched to drop-down list style.
		dt.Columns.Add("dec", GetType(String))
		dt.Rows.Add(New Object() {"Yes"})
		dt.Rows.Add(New Object() {"No"})
		UltraDropDown1.DataSource = dt
		UltraGrid1.DisplayLayout.Bands(0).Columns("wet").Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DropDownList
		
		DsDistinctDate1.Clear()
		daDistinctDate.Fill(DsDistinctDate1)

		RefreshStats()

		' The picture path stored in current_picture is shown on both image boxes; LoadPicture
		' falls back to default.gif if the file cannot be loaded.
		LoadPicture(DsNyDetails1.Tables(0).Rows(0)("current_picture"))


		FillHomeDetails()
		GetTasks()

		UltraTabControl1.Tabs("mydetails").Selected = True
		lblTitle.Text = "Home Page - Your child's general information and keep track of what your child needs you to do."

		GetMeasureData()

		GetDiaryEntries()

		GetTenMostRecentMedia()

		Me.Opacity = 100

	End Sub

	''' <summary>
	''' Builds a FileView2 pattern from the IDs returned by daRecentPics, each as "ID.*" joined by
	''' semicolons, so IDs 4 and 9 give "4.*;9.*"; when no rows come back, a fixed pattern is set
	''' instead of an ID list.
	''' </summary>
	Private Sub GetTenMostRecentMedia()
		Dim myFiles As String
		Dim myData As New DataSet
		Dim i As Integer
		FolderView2.RootFolder = GalleryPath
		daRecentPics.Fill(myData)
		If myData.Tables(0).Rows.Count = 0 Then
			FileView2.FilePattern = "lpl.opo"
		Else
			For i = 0 To myData.Tables(0).Rows.Count - 1 Step 1
				myFiles = myFiles & myData.Tables(0).Rows(i).Item("ID") & ".*" & ";"
			Next
			If myFiles.Length = 0 Then
				FileView2.FilePattern = "lpl.opo"
			Else
				' Drops the trailing semicolon left by the loop.
				myFiles = Microsoft.VisualBasic.Left(myFiles, myFiles.Length - 1)
				FileView2.FilePattern = myFiles
			End If

		End If
	End Sub

	Private Sub GetDiaryEntries()
		DsDiary1.Clear()
		daDiary.Fill(DsDiary1)
	End Sub

	''' <summary>
	''' Age is taken as hours since birth divided by 24, then split into months of 30.4375 days,
	''' whole weeks and leftover days. For 75 days: months = 2, leftover = 75 - floor(60.875) = 15,
	''' weeks = 2, days = 1, giving "2 months 2 weeks and 1 day".
	''' </summary>
	Private Sub FillHomeDetails()
		Dim mySummaryAge As String
		Dim myDate As Date = DsNyDetails1.Tables(0).Rows(0)("date_of_birth")
		Dim myNum As Double

		Dim myDiff As Double = DateDiff(DateInterval.Hour, myDate, Now)
		myNum = myDiff / 24
		Dim myMonths As Double
		Dim myLeftOver As Double
		Dim myWeeks As Double
		Dim myLeftOverWeeks As Double
		' In the months branch, a leftover under a week is rounded with CInt; under a week in
		' total, the fractional day count is kept as it is.
		If myNum >= 30.4375 Then
			myMonths = Math.Floor(myNum / 30.4375)
			myLeftOver = myNum - (Math.Floor(myMonths * 30.4375))
			If myLeftOver >= 7 Then
				myWeeks = Math.Floor(myLeftOver / 7)
				myLeftOverWeeks = myLeftOver - (Math.Floor(myWeeks * 7))
				If myWeeks <> 0 Then
					myNum = Math.Floor(myLeftOverWeeks)
				Else
					myNum = myLeftOver
				End If

			Else
				myNum = CInt(myLeftOver)
			End If
		ElseIf myNum >= 7 Then
			myWeeks = Math.Floor(myNum / 7)
			myLeftOverWeeks = myNum - (Math.Floor(myWeeks * 7))
			If myWeeks <> 0 Then
				myNum = Math.Floor(myLeftOverWeeks)
			Else
				myNum = Math.Floor(myLeftOverWeeks)
			End If
		Else
			myNum = myNum
		End If

		If myMonths >= 1 Then
			If myMonths > 1 Then
				mySummaryAge = myMonths & " months "
			Else
				mySummaryAge = myMonths & " month "
			End If
		End If
		If myWeeks >= 1 Then
			If myWeeks > 1 Then
				mySummaryAge = mySummaryAge & myWeeks & " weeks "
			Else
				mySummaryAge = mySummaryAge & myWeeks & " week "
			End If
		End If
		' "and " is added only when a month or week part has already been written.
		If myNum >= 1 Then
			If myMonths + myWeeks <> 0 Then
				mySummaryAge = mySummaryAge & "and "
			End If
			If myNum > 1 Then
				mySummaryAge = mySummaryAge & myNum & " days "
			Else
				mySummaryAge = mySummaryAge & myNum & " day "
			End If
		End If

		Dim mySex As String
		' Any value other than "Male" is treated as a daughter.
		If DsNyDetails1.Tables(0).Rows(0)("sex") = "Male" Then
			mySex = "son"
		Else
			mySex = "daughter"
		End If
		lblName.Text = "My name is " & DsNyDetails1.Tables(0).Rows(0)("forename") & " " & DsNyDetails1.Tables(0).Rows(0)("surname") & " and I am your " & mySex & "."
		' Formats the birth date as weekday name, two-digit day, month name, year and short time,
		' followed by the hospital name.
		lblWhenBorn.Text = " I was born on " & myDate.ToString("dddd") & " " & myDate.ToString("dd") & " of " & MonthName(myDate.Month) & " " & Year(myDate) & " at " & myDate.ToString("t") & " in the " & DsNyDetails1.Tables(0).Rows(0)("hospital_born") & "."

		lblHomeMyAge.Text = " Today I am " & mySummaryAge & " old."

		GetTotalSolidFeeds()
		GetTotalBreastFeeds()
		GetTotalBottleFeeds()


		lblSummaryNappy.Text = "I have had my nappy changed " & GetTotalNappyChanges() & " times."

	End Sub

	''' <summary>
	''' Counts and sums feeds whose feed_type starts with "Bottle", which covers the BottleF and
	''' BottleB codes shown in the grid; daDiary's usual SELECT is saved and restored around the
	''' fill.
	''' </summary>
	Private Sub GetTotalBottleFeeds()
		'get bottle feeds
		Dim data1 As New DataTable
		Dim myCom As String = daDiary.SelectCommand.CommandText
		daDiary.SelectCommand.CommandText = "SELECT count(ID) as mycount,sum(amount) as amount from tblBaby WHERE feed_type LIKE 'Bottle%'"
		daDiary.Fill(data1)
		daDiary.SelectCommand.CommandText = myCom
		' A COUNT query always returns one row, so only the value is checked, for either null or
		' zero.
		If IsDBNull(data1.Rows(0)("mycount")) Or data1.Rows(0)("mycount") = 0 Then
			lblBottleFeedSum.Text = "I have not yet been bottlefed. "
		Else
			' Format "N" prints the summed amount with digit grouping and decimals.
			lblBottleFeedSum.Text = "I have been bottlefed " & data1.Rows(0)("mycount") & " times taking a total of " & Format(data1.Rows(0)("amount"), "N") & " units."
		End If
	End Sub

	Private Sub GetTotalSolidFeeds()
		'get solid feeds
		Dim data1 As New DataTable
		Dim myCom As String = daDiary.SelectCommand.CommandText
		' Solid feeds are counted where solid_name is neither null nor empty; the summed amount is
		' not used in the label.
		daDiary.SelectCommand.CommandText = "SELECT count(ID) as mycount,sum(amount) as amount from tblBaby WHERE solid_name <>'' and solid_name is not null"
		daDiary.Fill(data1)
		daDiary.SelectCommand.CommandText = myCom
		If IsDBNull(data1.Rows(0)("mycount")) Or data1.Rows(0)("mycount") = 0 Then
			lblSolidFeedSum.Text = "I have not yet had solids. "
		Else
			lblSolidFeedSum.Text = "I have had solids " & data1.Rows(0)("mycount") & " times."
		End If
	End Sub

	Private Sub GetTotalBreastFeeds()
		'get Breast feeds
		Dim data1 As New DataTable
		Dim myCom As String = daDiary.SelectCommand.CommandText
		daDiary.SelectCommand.CommandText = "SELECT count(ID) as mycount,sum(amount) as amount from tblBaby WHERE feed_type LIKE 'Breast%'"
		daDiary.Fill(data1)
		daDiary.SelectCommand.CommandText = myCom
		If IsDBNull(data1.Rows(0)("mycount")) Or data1.Rows(0)("mycount") = 0 Then
			lblBreastFeedSum.Text = "I have not been breastfed."
		Else
			' Breast-feed amounts are treated as minutes, so 135 gives Truncate(2.25, 0) = "2" and
			' 135 Mod 60 = 15, showing "2 hrs 15 mins".
			lblBreastFeedSum.Text = "I have been breastfed " & data1.Rows(0)("mycount") & " times taking a total of " & Truncate(data1.Rows(0)("amount") / 60, 0) & " hrs " & Format(data1.Rows(0)("amount") Mod 60, "##0") & " mins"
		End If

	End Sub

	''' <summary>
	''' Counts all tblNappy rows by swapping daNappy's SELECT text in the same way as the feed
	''' totals; a null count is returned as 0.
	''' </summary>
	Private Function GetTotalNappyChanges() As Integer
		Dim data As New DataTable
		Dim myCom As String = daNappy.SelectCommand.CommandText
		daNappy.SelectCommand.CommandText = "SELECT count(ID) from tblNappy"
		daNappy.Fill(data)
		daNappy.SelectCommand.CommandText = myCom
		Return IIf(IsDBNull(data.Rows(0)(0)), 0, data.Rows(0)(0))
	End Function

	''' <summary>
	''' The default 1/1/1700 acts as a marker meaning "now". Whole years are the calendar-month
	''' difference divided by 12 and floored, less one when the current month equals the birth month
	''' but the day is earlier. For example, born on the 20th and checked on the 10th of the same
	''' month 36 months later, this gives 3 - 1 = 2. The integer is returned as a String.
	''' </summary>
	Public Function GetAge(ByVal Birthdate As System.DateTime, Optional ByVal AsOf As System.DateTime = #1/1/1700#) As String

		If AsOf = #1/1/1700# Then AsOf = DateTime.Now()
		Dim decAge As Decimal
		Dim intBirthMonth As Integer
		Dim intCurrentMonth As Integer
		Dim intMonths As Integer
		Dim intWholeYears As Integer
		Dim lngBirthDay As Long
		Dim lngCurrentDay As Long

		lngBirthDay = DatePart(DateInterval.Day, Birthdate)
		lngCurrentDay = DatePart(DateInterval.Day, AsOf)
		intBirthMonth = DatePart(DateInterval.Month, Birthdate)
		intCurrentMonth = DatePart(DateInterval.Month, AsOf)
		intMonths = DateDiff(DateInterval.Month, Birthdate, AsOf)
		decAge = CDec(intMonths / 12)

		intWholeYears = Convert.ToInt32(Math.Floor(decAge))

		If (intBirthMonth = intCurrentMonth) And (lngCurrentDay < lngBirthDay) Then intWholeYears -= 1

		Return intWholeYears

	End Function

	Private Function GetAgeDetails() As String
		Dim mySummaryAge As String

		Dim myDate As Date = DsNyDetails1.Tables(0).Rows(0)("date_of_birth")
		Dim myDays As Integer
		Dim myMonths As Integer
		' DateDiff with DateInterval.Year counts calendar year boundaries crossed, not full years
		' lived.
		Dim myYear As Integer = DateDiff(DateInterval.Year, myDate, Now)
		If myYear <> 0 Then
			myDate = myYear & " years and"
		End If
		' Moves the birth date forward by the counted years, and then by the counted months,
		' before each next difference is taken.
		myDate = DateAdd(DateInterval.Year, myYear, myDate)
		myMonths = DateDiff(DateInterval.Month, myDate, Now)
		MsgBox(myDate)
		myDate = DateAdd(DateInterval.Month, myMonths, myDate)


		mySummaryAge = myYear & " years, " & myMonths & " months and " & myDays & " days old"
		Return mySummaryAge

	End Function


	''' <summary>
	''' Passes -1 as NewEntry, where the edit paths pass the selected row's ID. After the modal
	''' dialog closes, the feed data and charts are reloaded.
	''' </summary>
	Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
		Dim mdiFeed As New frmFeed
		mdiFeed.NewEntry = -1
		mdiFeed.ShowDialog()
		RefreshFeedData()

		UpdateFeedDataAndCharts()
	End Sub

	''' <summary>
	''' The grid row is deleted first and then pushed to the database, and only after that are the
	''' totals and charts refreshed. Any failure along the way is shown in a message box.
	''' </summary>
	Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
		If UltraGrid1.Rows.Count = 0 Then Exit Sub
		If UltraGrid1.ActiveRow Is Nothing Then Exit Sub
		UltraGrid1.ActiveRow.Delete()
		Try

			Me.Validate()
			' EndCurrentEdit commits any pending bound edit so that daBabyFeed.Update sends it
			' along with the deletion.
			Dim currencyManager1 As BindingManagerBase = Me.BindingContext(DsBabyFeed1, "tblBaby")
			currencyManager1.EndCurrentEdit()
			daBabyFeed.Update(DsBabyFeed1.Tables("tblBaby"))
			' AcceptChanges runs after Update because clearing row states first would leave no
			' deleted rows for the adapter to send.
			DsBabyFeed1.AcceptChanges()
			RefreshStats()
			RefreshFeedData()
			UpdateFeedDataAndCharts()
		Catch myExcep As Exception
			MsgBox(myExcep.ToString)
		End Try

	End Sub

	''' <summary>
	''' Each tick refreshes the statistics, so they keep updating while the form is open.
	''' </summary>
	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		RefreshStats()


	End Sub

	Private Function GetLastFeedTime() As String


	End Function

	Private Sub UltraGrid1_InitializeRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs)

	End Sub

	Private Sub lblClose_Click(ByVal sender As Object, ByVal e As System.EventArgs)
		Close()
	End Sub

	''' <summary>
	''' Converts the number to a string and keeps only Places digits after the first "." by cutting
	''' with Left. With 2.25 and Places 0, the point is at position 2, so Left(…, 1) gives "2". A
	''' number with no "." is returned whole.
	''' </summary>
	Private Function Truncate(ByVal SomeNumber As Double, ByVal Places As Integer) As String
		Dim strNum As String = Val(SomeNumber)
		Dim intDecimalPoint As Long = InStr(1, strNum, ".")
		If intDecimalPoint > 0 Then
			intDecimalPoint = intDecimalPoint + Places
			If intDecimalPoint <= Len(strNum) Then 'and truncate the number
				strNum = Microsoft.VisualBasic.Left(strNum, intDecimalPoint - 1)
			End If
		End If
		strNum.Replace(".", " ")
		Return strNum
	End Function


	Private Sub uceDateFilter_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles uceDateFilter.SelectionChangeCommitted
		UpdateFeedDataAndCharts()
	End Sub

	Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
		If UltraGrid1.ActiveRow Is Nothing Then Exit Sub
		If IsDBNull(UltraGrid1.ActiveRow.Cells("ID").Value) = False Then
			Dim mdiFeed As New frmFeed
			mdiFeed.NewEntry = UltraGrid1.ActiveRow.Cells("ID").Value
			mdiFeed.ShowDialog()
			UpdateFeedDataAndCharts()
			RefreshFeedData()
		End If
	End Sub

	Private Sub UltraGrid1_DoubleClickRow(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.DoubleClickRowEventArgs) Handles UltraGrid1.DoubleClickRow
		If IsDBNull(UltraGrid1.ActiveRow.Cells("ID").Value) = False Then
			Dim mdiFeed As New frmFeed
			mdiFeed.NewEntry = UltraGrid1.ActiveRow.Cells("ID").Value
			mdiFeed.ShowDialog()
			UpdateFeedDataAndCharts()
			RefreshFeedData()
		End If
	End Sub

	''' <summary>
	''' Runs for each row the grid initialises. The tbf minutes are written into feed_diff as "h hrs
	''' m mins", and rows with an odd index get an Azure background.
	''' </summary>
	Private Sub UltraGrid1_InitializeRow1(ByVal sender As Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles UltraGrid1.InitializeRow
		Dim mytbf As Integer = e.Row.Cells("tbf").Value
		If e.Row.Index <> 0 Then
			UltraGrid1.Rows(e.Row.Index).Cells("feed_diff").Value = Truncate(mytbf / 60, 0) & " hrs " & Format(mytbf Mod 60, "##0") & " mins"
		Else
			UltraGrid1.Rows(e.Row.Index).Cells("feed_diff").Value = Truncate(mytbf / 60, 0) & " hrs " & Format(mytbf Mod 60, "##0") & " mins"
		End If

		If e.Row.Index Mod 2 <> 0 Then e.Row.Appearance.BackColor = Color.Azure
		If e.Row.Cells("feed_type").Value = "Bottle" Then e.Row.Cells("breast").Value = ""
		' Maps the stored feed_type codes to readable labels in type_of_feed; any other code
		' leaves that cell untouched.
		Select Case e.Row.Cells("feed_type").Value
			Case "BottleF"
				e.Row.Cells("type_of_feed").Value = "Bottle Feed (Formula)"
			Case "BottleB"
				e.Row.Cells("type_of_feed").Value = "Bottle Feed (Breastmilk)"
			Case "BreastL"
				e.Row.Cells("type_of_feed").Value = "Breast Feed (Left)"
			Case "BreastR"
				e.Row.Cells("type_of_feed").Value = "Breast Feed (Right)"
			Case "Solids"
				e.Row.Cells("type_of_feed").Value = "Solids"
		End Select
	End Sub

	''' <summary>
	''' Switches to the feed tab, preselects the feed type saved in the details table and resets the
	''' period choice before redrawing.
	''' </summary>
	Private Sub UltraButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton11.Click
		UltraTabControl1.Tabs("feed").Selected = True
		lblTitle.Text = "Feeding information - Keep track of your child's feeding and feeding habits"
		uceFeedChoose.Value = GetDefaultFeed()
		uceFeedPeriod.SelectedIndex = 0
		UpdateFeedDataAndCharts()
	End Sub

	Private Sub FillSolids()
		DsSolidMini1.Clear()
		daSolids.Fill(DsSolidMini1)
	End Sub

	''' <summary>
	''' Reads feed_type from the first tblMyDetails row by swapping daMyDetails' SELECT text and
	''' restoring it; the table must hold a row.
	''' </summary>
	Private Function GetDefaultFeed() As String

		Dim data1 As New DataSet
		Dim myCom As String = daMyDetails.SelectCommand.CommandText
		daMyDetails.SelectCommand.CommandText = "SELECT feed_type from tblMyDetails"
		daMyDetails.Fill(data1)
		daMyDetails.SelectCommand.CommandText = myCom

		Return data1.Tables(0).Rows(0)("feed_type")
	End Function

	Private Sub btnDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDetails.Click
		UltraTabControl1.Tabs("details").Selected = True
		lblTitle.Text = "Details Page - Update child's general information."
	End Sub

	''' <summary>
	''' Commits the bound edit, writes tblMyDetails through daMyDetails and accepts the changes. It
	''' then recalculates the feeds and shows the frmSave dialog. Any exception is reported in a
	''' message box.
	''' </summary>
	Private Sub btnSaveDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDetails.Click
		Try

			Me.Validate()

			Dim currencyManager1 As BindingManagerBase = Me.BindingContext(DsNyDetails1, "tblMyDetails")

			currencyManager1.EndCurrentEdit()

			daMyDetails.Update(DsNyDetails1.Tables("tblMyDetails"))

			DsNyDetails1.AcceptChanges()
			RefreshCalcFeeds()
			Dim mdiSave As New frmSave
			mdiSave.ShowDialog()
		Catch myExcep As Exception
			MsgBox(myExcep.ToString)
		End Try
	End Sub

	Private Sub btnLoadCoverPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoadCoverPic.Click
		Dim dlgOpen As New OpenFileDialog()
		Dim res As DialogResult
		' Set the file open dialog
		dlgOpen.Filter = "Image Files(*.BMP;*.JPG;*.GIF)|*.BMP;*.JPG;*.GIF"
		dlgOpen.FilterIndex = 1

		' Show the dialog
		res = dlgOpen.ShowDialog
		' Does the dialog box returns the OK value
		' and does the file specify exist ?
		If res = DialogResult.OK And _
			dlgOpen.CheckFileExists And _
			dlgOpen.CheckPathExists Then
			' The new path only changes the in-memory row; it reaches the database when
			' btnSaveDetails writes tblMyDetails.
			DsNyDetails1.Tables(0).Rows(0)("current_picture") = dlgOpen.FileName
			LoadPicture(DsNyDetails1.Tables(0).Rows(0)("current_picture"))

		End If
	End Sub

	''' <summary>
	''' Loads the same file into both picture boxes. If either load throws, both boxes show
	''' default.gif from the startup folder, and a failure there is not caught. Image.FromFile keeps
	''' the file open while the image is in use.
	''' </summary>
	Private Sub LoadPicture(ByVal myPic As String)
		Try
			imgDefPic.Image = System.Drawing.Image.FromFile(myPic)
			imgHomePic.Image = System.Drawing.Image.FromFile(myPic)
		Catch e As Exception
			imgHomePic.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "default.gif"))
			imgDefPic.Image = System.Drawing.Image.FromFile(IO.Path.Combine(Application.StartupPath, "default.gif"))
		End Try
	End Sub

	Private Sub btnHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHome.Click
		UpdateHomePage()
	End Sub

	''' <summary>
	''' Repeats the home-page part of Form1_Load without reconnecting or refilling the details and
	''' date data.
	''' </summary>
	Private Sub UpdateHomePage()
		UltraTabControl1.Tabs("mydetails").Selected = True
		lblTitle.Text = "Home Page - Your child's general information and keep track of what your child needs you to do."
		RefreshStats()
		FillHomeDetails()
		GetTasks()
		UltraTabControl1.Tabs("mydetails").Selected = True
		lblTitle.Text = "Home Page - Your child's general information and keep track of what your child needs you to do."
		GetMeasureData()
		GetDiaryEntries()
		GetTenMostRecentMedia()
	End Sub

	Private Sub FillGrowthCharts()

	End Sub

	''' <summary>
	''' Passes -1 as myTask for a new task, where an edit passes the row ID. The task grid is
	''' reloaded after the dialog closes.
	''' </summary>
	Private Sub btnNewTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewTask.Click
		Dim myTask As New frmTask
		myTask.myTask = -1
		myTask.ShowDialog()
		GetTasks()
	End Sub

	Private Sub btnEditTask_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditTask.Click
		Dim myTask As New frmTask
		' OrElse stops the ID read when no row is active.
		If ugTasks.ActiveRow Is Nothing OrElse IsDBNull(ugTasks.ActiveRow.Cells("ID").Value) = True Then
			MsgBox("Please select a task to edit")
			Exit Sub
		End If
		myTask.myTask = ugTasks.ActiveRow.Cells("ID").Value
		myTask.ShowDialog()
		GetTasks()
	End Sub
End Class
