' The measurement jobs: frmMeasure (the MEASUREMENTS button), the home page's growth chart and the full-size growth
' charts (frmGrowthCharts, the "^" button beside the home page's chart).
' The percentile tables ship empty; the tests put a few made-up rows in them.
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports BabyMonitor
Imports Infragistics.UltraChart.Resources.Appearance

''' <summary>
''' Drives frmMeasure, the home page's growth chart and frmGrowthCharts through Form1 against a
''' fresh database, then checks what is stored and what is drawn. AddCurves and AddMeasure write
''' percentile rows and readings straight into tables. Each test then clicks a Form1 button, and
''' Answering hands the form that opens to a lambda, which works it and closes it. HomeChart and
''' Readings pull the chart's private series back as day:value strings, so they can be compared once
''' the dialog has gone. RedDots renders a panel to a bitmap to tell whether readings were painted.
''' </summary>
Public Class MeasureTests

    ' Made-up curve rows (Day, P1 ... P99 around mid) for a table, on days 0, 100, 200, 400 and 600.
    Private Shared Sub AddCurves(ByVal table As String, ByVal mid As Double)
        ' Values rise by one per hundred days. With mid 10, day 100 gives m = 11 and the row 100,
        ' 8, 9, 10, 11, 12, 13, 14, so the middle column (P50) always reads mid + day/100.
        For Each d As Integer In {0, 100, 200, 400, 600}
            Dim m As Double = mid + d / 100
            Execute("INSERT INTO " & table & " VALUES (" & d & ", " & (m - 3) & ", " & (m - 2) & ", " & (m - 1) & ", " & m & ", " & (m + 1) & ", " & (m + 2) & ", " & (m + 3) & ")")
        Next
    End Sub

    ' A reading taken the given number of days after the seeded birth (2026-01-01).
    Private Shared Sub AddMeasure(ByVal day As Integer, ByVal length As Double, ByVal weight As Double, ByVal head As Double)
        ' Only the day moves; the time stays fixed, so the chart's day number for the reading
        ' equals day, as the weight test's 100:6.5 shows.
        Execute("INSERT INTO tblMeasure (length, weight, head, date_of_measure, comment) VALUES (" & length & ", " & weight & ", " & head & ", '" & New Date(2026, 1, 1, 10, 0, 0).AddDays(day).ToString("yyyy-MM-dd HH:mm:ss") & "', '')")
    End Sub

    ' The home page's growth chart (private on Form1).
    Private Shared Function HomeChart(ByVal f As Form1) As Infragistics.Win.UltraWinChart.UltraChart
        ' VB exposes a WithEvents control as a property over a hidden field, so the chart is
        ' fetched with GetProperty and NonPublic rather than GetField.
        Return GetType(Form1).GetProperty("ucMeasure", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)
    End Function

    ' The readings on the home chart, as "day:value".
    Private Shared Function Readings(ByVal f As Form1) As String()
        ' Single throws unless exactly one XY series is on the chart. Its bound DataTable names
        ' the value column length whichever measure is charted, as the weight test shows.
        Dim xy As XYSeries = HomeChart(f).CompositeChart.Series.OfType(Of XYSeries)().Single()
        Return CType(xy.Data.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) $"{r("day")}:{r("length")}").ToArray()
    End Function

    ' Types a new reading into frmMeasure as New does it, and saves it.
    Private Shared Sub NewMeasure(ByVal m As frmMeasure, ByVal taken As Date, ByVal length As Double, ByVal weight As Double, ByVal head As Double)
        ' New opens a fresh active row for editing; Save writes it and returns the buttons to
        ' browsing, which the second call relies on.
        m.btnNewCont.PerformClick()
        m.ugMeasure.ActiveRow.Cells("date_of_measure").Value = taken
        m.ugMeasure.ActiveRow.Cells("length").Value = length
        m.ugMeasure.ActiveRow.Cells("weight").Value = weight
        m.ugMeasure.ActiveRow.Cells("head").Value = head
        m.btnSave.PerformClick()
    End Sub

    <Fact>
    Public Sub NewMeasurementsAreSavedAndTheHomeChartIsRedrawnWhenFrmMeasureCloses()
        FreshDatabase()
        Using f As New Form1
            f.Show()
            ' A fresh database has no readings, so the series starts empty.
            Assert.Empty(Readings(f))
            Dim listed As Integer
            Answering(Sub(d)
                          Dim m As frmMeasure = DirectCast(d, frmMeasure)
                          NewMeasure(m, #2/1/2026 10:00:00 AM#, 55.5, 4.2, 36)
                          NewMeasure(m, #3/3/2026 10:00:00 AM#, 58, 5, 38)
                          Assert.True(m.btnNewCont.Visible And Not m.btnSave.Visible)
                          listed = m.ugMeasure.Rows.Count
                          ' Closing frmMeasure is what makes Form1 redraw its chart; the trigger
                          ' lambda opens the form with Form1's UltraButton12.
                          m.UltraButton10.PerformClick()
                      End Sub, Sub() f.UltraButton12.PerformClick())
            Assert.Equal(2, listed)
            Dim dt As DataTable = Query("SELECT length, weight, head, date_of_measure FROM tblMeasure ORDER BY ID")
            ' Rows come back in ID order with the date written day first.
            Assert.Equal({"55.5|4.2|36|01/02/2026 10:00:00", "58|5|38|03/03/2026 10:00:00"}, dt.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)))
            ' Chart days count from birth: 31 to the first reading and 31 + 28 + 2 = 61 to the
            ' second.
            Assert.Equal({"31:55.5", "61:58"}, Readings(f))
        End Using
    End Sub

    <Fact>
    Public Sub EditThenCancelKeepsTheReadingEditThenSaveChangesItAndDeleteAsksFirst()
        FreshDatabase()
        AddMeasure(31, 55, 4, 36)
        Using f As New Form1
            f.Show()
            Dim asked As New List(Of String)
            Answering(Sub(d)
                          Dim m As frmMeasure = DirectCast(d, frmMeasure)
                          NewMeasure(m, #3/3/2026 10:00:00 AM#, 58, 5, 38)
                          ' Row 0 is the seeded reading and row 1 the new one. Edit then Cancel
                          ' must drop the length of 99, while Edit then Save keeps the weight of
                          ' 4.5.
                          m.ugMeasure.ActiveRow = m.ugMeasure.Rows(0)
                          m.btnEditCont.PerformClick()
                          m.ugMeasure.ActiveRow.Cells("length").Value = 99
                          m.btnCancel.PerformClick()
                          m.btnEditCont.PerformClick()
                          m.ugMeasure.ActiveRow.Cells("weight").Value = 4.5
                          m.btnSave.PerformClick()
                          m.ugMeasure.ActiveRow = m.ugMeasure.Rows(1)
                          For Each answer As String In {"No", "Yes"}
                              Answering(Sub(b)
                                            asked.Add(b.Text)
                                            ' The answer button is searched among the box's
                                            ' controls and their children; the first whose text
                                            ' matches is clicked.
                                            Click(b.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.Cast(Of Control)().Concat({c})).First(Function(c) c.Text = answer))
                                        End Sub, Sub() m.btnDelCont.PerformClick())
                              asked.Add(m.ugMeasure.Rows.Count.ToString())
                          Next
                          m.UltraButton1.PerformClick()
                      End Sub, Sub() f.UltraButton12.PerformClick())
            ' Each round records the box caption, then the row count: No leaves both rows, Yes
            ' removes row 1.
            Assert.Equal({"Warning", "2", "Warning", "1"}, asked)
            Dim dt As DataTable = Query("SELECT length, weight, head FROM tblMeasure")
            Assert.Equal({"55|4.5|36"}, dt.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)))
            Assert.Equal({"31:55"}, Readings(f))
        End Using
    End Sub

    <Fact>
    Public Sub TheHomeChartShowsTheChosenMeasureForThePeriodFromTheTablesOfTheChildsSex()
        FreshDatabase()
        AddCurves("tblDailyWeightGirl", 10)
        AddCurves("tblDailyWeightBoy", 20)
        AddMeasure(100, 60, 6.5, 40)
        ' Female must pick the girl table, whose P50 starts at 10 rather than the boy table's 20.
        Execute("UPDATE tblMyDetails SET sex = 'Female'")
        Using f As New Form1
            f.Show()
            ' Index 1 of each picker gives weight over a shorter period, and Commit follows each
            ' change before the next is made.
            f.ucFrontChart.SelectedIndex = 1
            Commit(f.ucFrontChart)
            f.ucePeriod.SelectedIndex = 1
            Commit(f.ucePeriod)
            Dim chart As Infragistics.Win.UltraWinChart.UltraChart = HomeChart(f)
            Assert.Equal("Weight (Kilograms)", chart.TitleLeft.Text)
            Dim p50 As NumericSeries = chart.CompositeChart.Series.OfType(Of NumericSeries)().Single(Function(x) x.Label = "50th Percentile")
            ' Only girl rows up to day 200 are drawn for this period; days 400 and 600 fall
            ' outside it.
            Assert.Equal({"0:10", "100:11", "200:12"}, CType(p50.Data.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) $"{r("Day")}:{r("P50")}"))
            Assert.Equal({"100:6.5"}, Readings(f))
        End Using
    End Sub

    <Fact>
    Public Sub TheFullChartsButtonDrawsTheCurvesOfTheChildsSexAndTheReadings()
        FreshDatabase()
        AddCurves("tblDailyGrowthHeightGirl", 50)
        AddCurves("tblDailyGrowthHeightBoy", 60)
        AddMeasure(30, 55, 4, 36)
        Using f As New Form1
            f.Show()
            Dim seen As New List(Of String)
            Answering(Sub(d)
                          Dim g As frmGrowthCharts = DirectCast(d, frmGrowthCharts)
                          For Each measure As String In {"Length", "Head"}
                              g.cboMeasure.Text = measure
                              ' dtCurves is read after each change of cboMeasure. Head has no
                              ' seeded table, so its P50 list is empty and the entry holds two
                              ' spaces.
                              Dim curves As DataTable = GetType(frmGrowthCharts).GetField("dtCurves", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(g)
                              seen.Add(measure & " " & String.Join(",", curves.Rows.Cast(Of DataRow)().Select(Function(r) r("P50"))) & " " & RedDots(g.pnlChart))
                          Next
                          g.Close()
                      End Sub, Sub() Click(f.btnFullCharts))
            ' Length follows the girl P50 of 50 + day/100 over days 0 to 600. The red dots appear
            ' for both measures because the one reading carries length and head.
            Assert.Equal({"Length 50,51,52,54,56 True", "Head  True"}, seen)
        End Using
    End Sub

    ' Whether the panel paints the red reading dots.
    Private Shared Function RedDots(ByVal c As Control) As Boolean
        ' DrawToBitmap renders the control off-screen. The scan stops at the first pixel exactly
        ' equal to pure red and returns False if none is found.
        Using bmp As New Bitmap(c.Width, c.Height)
            c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
            For x As Integer = 0 To bmp.Width - 1
                For y As Integer = 0 To bmp.Height - 1
                    If bmp.GetPixel(x, y).ToArgb() = Color.Red.ToArgb() Then Return True
                Next
            Next
        End Using
        Return False
    End Function

End Class
