''' <summary>
''' Shows a month as a grid with one row per day, summarising feeds, nappies, sleep, measurements,
''' gallery items, medication and diary entries for each day. The chosen month exists only as "MMMM
''' yyyy" text in lblSleepMonth, and every method gets it back by putting "1 " in front and
''' converting the result to a Date. Loading and the two month-arrow labels set that text and then
''' call PrepareSummaryGrid. PrepareSummaryGrid rebuilds the blank day rows and then calls
''' UpdateSummaryGrid, which runs one query per category through daQuery and writes each result into
''' the grid row at index day − 1. This means the day rows must already be in place, in day order,
''' before any values are written.
''' </summary>
Public Class frmSummary

    Private Sub frmSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string has to be set before UpdateSummaryGrid fills from daQuery. That
        ' fill runs during this same Load through PrepareSummaryGrid.
        OleDbConnection1.ConnectionString = MyConnectionString
        Dim sDate As Date = "1 " & lblSleepMonth.Text
        sDate = Now
        ' This sets the current month as the label text. Every later step reads that text back, so
        ' the format must stay "MMMM yyyy" for the "1 " prefix to form a date that can be parsed.
        lblSleepMonth.Text = Format(sDate, "MMMM yyyy")

        PrepareSummaryGrid()
    End Sub

    ''' <summary>
    ''' Rebuilds the day rows for the month shown in the label, sizes the grid to fit them, and then
    ''' fills them. For a 30-day month, iCount runs from 0 to 29 and adds rows for day 1 to day 30
    ''' of that month.
    ''' </summary>
    Private Sub PrepareSummaryGrid()
        Dim iCount As Integer
        Dim sDate As Date = "1 " & lblSleepMonth.Text
        Dim iNoOfDaysInMonth As Integer = NoOfDays(sDate.Year, sDate.Month)
        Dim dr As DataRow

        ' Clearing removes the previous month's rows, so the row count equals the new month's day
        ' count. Without it, the rows would pile up and indexes would no longer match days.
        DsBBSummary1.Clear()

        For iCount = 0 To iNoOfDaysInMonth - 1
            dr = DsBBSummary1.Tables(0).NewRow
            ' The date is stored as "dd/MM/yyyy" text. ugSummary_InitializeRow compares it with
            ' today's date in that same format to pick the row to highlight, so both formats must
            ' change together.
            dr("sum_date") = Format(DateAdd(DateInterval.Day, iCount, sDate), "dd/MM/yyyy")
            DsBBSummary1.Tables(0).Rows.Add(dr)
        Next

        Dim iGridHeight As Integer = 0
        ' The grid height is the sum of all row heights plus 16. This lets every day show without
        ' the grid's own scrolling.
        For iCount = 0 To ugSummary.Rows.Count - 1
            iGridHeight = iGridHeight + ugSummary.Rows(iCount).Height
        Next
        ugSummary.Height = iGridHeight + 16

        ' The fill comes last because it writes into existing rows by index. If a row is missing
        ' for a day, the write to it would fail.
        UpdateSummaryGrid()
    End Sub

    ''' <summary>
    ''' Runs a fixed series of date-range queries, one per category. Each query groups by
    ''' Format(...,"yyyy/mm/dd") in the SQL, which gives one result row per day. Each returned day
    ''' string is converted to a Date, and its Day picks the grid row. Before every block,
    ''' izdt.Clear removes the earlier block's rows so they are not applied again. Columns from
    ''' earlier fills stay in izdt, and each fill matches columns by name.
    ''' </summary>
    Private Sub UpdateSummaryGrid()
        Dim izdt As New DataTable
        Dim sSql As String

        ''*************************************************
        Dim sFCriteria As String
        Dim iCount1 As Integer
        Dim dtDateLoop As Date = Format(ugSummary.Rows(0).Cells("sum_date").Value, "Long Date")
        Dim dMonthDate As Date = "1 " & lblSleepMonth.Text
        ' The upper bound is built from the month's day count followed by the label text, then
        ' moved forward one day. Every block below rebuilds its two bounds the same way before its
        ' query.
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)


        ''''''''''''''''''''''''''''''''''''''
        ''***********bottle feed*************
        izdt.Clear()
        ' The # delimiters mark date literals for the database. Both ends use >= and <=, so the
        ' range includes its first and last day.
        sFCriteria = "(feed_time >=#" & Format(dMonthDate, "Long Date") & "#) and (feed_time <=#" & Format(dtDateLoop, "Long Date") & "#) and feed_type='BottleF' "
        ' sum(amount) totals the bottle amounts per day. Days with no matching rows return
        ' nothing, so their cells keep whatever value they already have.
        sSql = " SELECT Format(feed_time,""yyyy/mm/dd"") as feed_time, sum(amount) as amount FROM tblBaby WHERE " & sFCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)
        For iCount1 = 0 To izdt.Rows.Count - 1

            ' The "yyyy/mm/dd" text from the query is converted to a Date on assignment. From it
            ' only the day of the month is used.
            dtDateLoop = izdt.Rows(iCount1)("feed_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ' Worked example: a result for day 7 goes into grid row index 6, because the rows were
            ' added starting at day 1.
            ugSummary.Rows(dayVal - 1).Cells("bottlef").Value = izdt.Rows(iCount1)("amount")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********bottle feed*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Same as the block above, but it sums rows whose feed_type is 'BottleB' into the bottleb
        ' column.
        sFCriteria = "(feed_time >=#" & Format(dMonthDate, "Long Date") & "#) and (feed_time <=#" & Format(dtDateLoop, "Long Date") & "#) and feed_type='BottleB' "
        sSql = " SELECT Format(feed_time,""yyyy/mm/dd"") as feed_time, sum(amount) as amount FROM tblBaby WHERE " & sFCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)
        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("feed_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("bottleb").Value = izdt.Rows(iCount1)("amount")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********breast left*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Sums the amount of 'BreastL' feeds per day into breastl.
        sFCriteria = "(feed_time >=#" & Format(dMonthDate, "Long Date") & "#) and (feed_time <=#" & Format(dtDateLoop, "Long Date") & "#) and feed_type='BreastL' "
        sSql = " SELECT Format(feed_time,""yyyy/mm/dd"") as feed_time, sum(amount) as amount FROM tblBaby WHERE " & sFCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("feed_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("breastl").Value = izdt.Rows(iCount1)("amount")

        Next


        ''''''''''''''''''''''''''''''''''''''
        ''***********breast right*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Sums the amount of 'BreastR' feeds per day into breastr.
        sFCriteria = "(feed_time >=#" & Format(dMonthDate, "Long Date") & "#) and (feed_time <=#" & Format(dtDateLoop, "Long Date") & "#) and feed_type='BreastR' "
        sSql = " SELECT Format(feed_time,""yyyy/mm/dd"") as feed_time, sum(amount) as amount FROM tblBaby WHERE " & sFCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"

        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("feed_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("breastr").Value = izdt.Rows(iCount1)("amount")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********solids feeding*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Solids are counted, not summed. Any row whose solid_name is neither empty nor null
        ' counts once, whatever its feed_type.
        sFCriteria = "(feed_time >=#" & Format(dMonthDate, "Long Date") & "#) and (feed_time <=#" & Format(dtDateLoop, "Long Date") & "#) and solid_name <> '' and solid_name is not null "
        sSql = " SELECT Format(feed_time,""yyyy/mm/dd"") as feed_time, count(ID) as amount FROM tblBaby WHERE " & sFCriteria & " GROUP BY Format(feed_time,""yyyy/mm/dd"") ORDER BY Format(feed_time,""yyyy/mm/dd"")"

        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("feed_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("solids").Value = izdt.Rows(iCount1)("amount")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********nappy wet*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Counts wet nappy rows per day from tblNappy. The dirty block below counts separately, so
        ' one nappy marked both wet and dirty appears in both columns.
        sFCriteria = "(nappy_time >=#" & Format(dMonthDate, "Long Date") & "#) and (nappy_time <=#" & Format(dtDateLoop, "Long Date") & "#) and wet='Yes' "
        sSql = " SELECT Format(nappy_time,""yyyy/mm/dd"") as nappy_time, count(ID) as nappy FROM tblNappy WHERE " & sFCriteria & " GROUP BY Format(nappy_time,""yyyy/mm/dd"") ORDER BY Format(nappy_time,""yyyy/mm/dd"")"

        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("nappy_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("nappyw").Value = izdt.Rows(iCount1)("nappy")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********nappy dirty*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        sFCriteria = "(nappy_time >=#" & Format(dMonthDate, "Long Date") & "#) and (nappy_time <=#" & Format(dtDateLoop, "Long Date") & "#) and dirty='Yes' "
        sSql = " SELECT Format(nappy_time,""yyyy/mm/dd"") as nappy_time, count(ID) as nappy FROM tblNappy WHERE " & sFCriteria & " GROUP BY Format(nappy_time,""yyyy/mm/dd"") ORDER BY Format(nappy_time,""yyyy/mm/dd"")"

        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("nappy_time")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("nappyd").Value = izdt.Rows(iCount1)("nappy")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********sleep night*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)
        izdt.Clear()
        ' Counts the hour_of_sleep rows per day rather than adding their values. The code below
        ' treats each counted row as half an hour.
        sFCriteria = "(sleep_date >=#" & Format(dMonthDate, "Long Date") & "#) and (sleep_date <=#" & Format(dtDateLoop, "Long Date") & "#) and type_of_sleep='Sleep'"
        sSql = " SELECT Format(sleep_date,""yyyy/mm/dd"") as sleep_date, count(hour_of_sleep) as sleep_hour FROM tblSleep WHERE " & sFCriteria & " GROUP BY Format(sleep_date,""yyyy/mm/dd"")  ORDER BY Format(sleep_date,""yyyy/mm/dd"")"

        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("sleep_date")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day

            Dim intAmount As Integer
            intAmount = izdt.Rows(iCount1)("sleep_hour")
            ' A count of 0 leaves the cell untouched.
            If intAmount = 0 Then
            Else
                ' An even count is shown as whole hours, so 14 half-hours becomes 7. An odd count
                ' drops one and appends the ½ character, so 15 becomes "7½". Tag keeps the raw
                ' half-hour count for the awake calculation.
                If intAmount Mod 2 = 0 Then
                    ugSummary.Rows(dayVal - 1).Cells("sleepnight").Value = intAmount / 2
                    ugSummary.Rows(dayVal - 1).Cells("sleepnight").Tag = intAmount
                Else
                    ugSummary.Rows(dayVal - 1).Cells("sleepnight").Value = CStr((intAmount - 1) / 2) & CStr(ChrW(189))
                    ugSummary.Rows(dayVal - 1).Cells("sleepnight").Tag = intAmount
                End If
            End If
        Next

        ''''''''''''''''''''''''''''''''''''''
        ''***********sleep nap*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Same half-hour counting as the night block, but for 'Nap' rows, written into sleepnap.
        sFCriteria = "(sleep_date >=#" & Format(dMonthDate, "Long Date") & "#) and (sleep_date <=#" & Format(dtDateLoop, "Long Date") & "#) and type_of_sleep='Nap'"
        sSql = " SELECT Format(sleep_date,""yyyy/mm/dd"") as sleep_date, count(hour_of_sleep) as sleep_hour FROM tblSleep WHERE " & sFCriteria & " GROUP BY Format(sleep_date,""yyyy/mm/dd"")  ORDER BY Format(sleep_date,""yyyy/mm/dd"")"

        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("sleep_date")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day

            Dim intAmount As Integer
            intAmount = izdt.Rows(iCount1)("sleep_hour")
            If intAmount = 0 Then
            Else
                If intAmount Mod 2 = 0 Then
                    ugSummary.Rows(dayVal - 1).Cells("sleepnap").Value = intAmount / 2
                    ugSummary.Rows(dayVal - 1).Cells("sleepnap").Tag = intAmount
                Else
                    ugSummary.Rows(dayVal - 1).Cells("sleepnap").Value = CStr((intAmount - 1) / 2) & CStr(ChrW(189))
                    ugSummary.Rows(dayVal - 1).Cells("sleepnap").Tag = intAmount
                End If
            End If
        Next

        Dim iCount2 As Integer
        Dim iAmount As Integer
        For iCount2 = 0 To ugSummary.Rows.Count - 1
            ' Awake time is 48 half-hours minus the night and nap counts stored in the Tags. For
            ' example, tags of 20 and 5 give 23, which is shown as "11½". This loop must run after
            ' both sleep blocks have set their Tags.
            iAmount = 48 - (ugSummary.Rows(iCount2).Cells("sleepnight").Tag + ugSummary.Rows(iCount2).Cells("sleepnap").Tag)
            ' A result of 48 means no sleep was counted for that day, and the awake cell is then
            ' left empty.
            If iAmount = 48 Then
            Else
                If iAmount Mod 2 = 0 Then
                    ugSummary.Rows(iCount2).Cells("sleepawake").Value = iAmount / 2
                Else
                    ugSummary.Rows(iCount2).Cells("sleepawake").Value = CStr((iAmount - 1) / 2) & CStr(ChrW(189))
                End If
            End If
            iAmount = 0
        Next


        ''''''''''''''''''''''''''''''''''''''
        ''***********measurement*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Measurements are not grouped. If a day has several measurement rows, each one overwrites
        ' the last, so the last row returned for that day is the one left in the three measure
        ' cells.
        sFCriteria = "(date_of_measure >=#" & Format(dMonthDate, "Long Date") & "#) and (date_of_measure <=#" & Format(dtDateLoop, "Long Date") & "#)"
        sSql = " SELECT Format(date_of_measure,""yyyy/mm/dd"") as date_of_measure, length,weight,head FROM tblMeasure WHERE " & sFCriteria & " ORDER BY Format(date_of_measure,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("date_of_measure")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day

            ugSummary.Rows(dayVal - 1).Cells("measurehead").Value = izdt.Rows(iCount1)("head")

            ugSummary.Rows(dayVal - 1).Cells("measurelength").Value = izdt.Rows(iCount1)("length")

            ugSummary.Rows(dayVal - 1).Cells("measureweight").Value = izdt.Rows(iCount1)("weight")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''**********gallery pics*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Counts gallery items of type 'Image' per day. The result column is named images and is
        ' read back under that name.
        sFCriteria = "(date_added >=#" & Format(dMonthDate, "Long Date") & "#) and (date_added <=#" & Format(dtDateLoop, "Long Date") & "#) and media_type='Image'"
        sSql = " SELECT Format(date_added,""yyyy/mm/dd"") as date_added, count(ID) as images FROM tblGallery WHERE " & sFCriteria & " GROUP BY Format(date_added,""yyyy/mm/dd"")   ORDER BY Format(date_added,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("date_added")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("gallery_pics").Value = izdt.Rows(iCount1)("images")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''**********gallery vids*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' The same query for 'Video' items. It reuses the alias images, which the loop below reads
        ' into gallery_vids.
        sFCriteria = "(date_added >=#" & Format(dMonthDate, "Long Date") & "#) and (date_added <=#" & Format(dtDateLoop, "Long Date") & "#) and media_type='Video'"
        sSql = " SELECT Format(date_added,""yyyy/mm/dd"") as date_added, count(ID) as images FROM tblGallery WHERE " & sFCriteria & " GROUP BY Format(date_added,""yyyy/mm/dd"")   ORDER BY Format(date_added,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("date_added")

            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("gallery_vids").Value = izdt.Rows(iCount1)("images")

        Next



        ''''''''''''''''''''''''''''''''''''''
        ''**********medication*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Counts only medicine applications whose application_type is 'One', grouped by the day of
        ' time_applied.
        sFCriteria = "(time_applied >=#" & Format(dMonthDate, "Long Date") & "#) and (time_applied <=#" & Format(dtDateLoop, "Long Date") & "#) and application_type ='One' "
        sSql = " SELECT Format(time_applied,""yyyy/mm/dd"") as date_applied, count(ID) as images FROM tblMedicineApplication WHERE " & sFCriteria & " GROUP BY Format(time_applied,""yyyy/mm/dd"")   ORDER BY Format(time_applied,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("date_applied")


            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("medication").Value = izdt.Rows(iCount1)("images")

        Next

        ''''''''''''''''''''''''''''''''''''''
        ''**********diary*************
        dMonthDate = "1 " & lblSleepMonth.Text
        dtDateLoop = NoOfDays(dMonthDate.Year, dMonthDate.Month) & lblSleepMonth.Text
        dtDateLoop = DateAdd(DateInterval.Day, 1, dtDateLoop)

        izdt.Clear()
        ' Diary entries are counted per day, but the loop only marks a day with "Y", so any count
        ' of one or more looks the same.
        sFCriteria = "(actual_date >=#" & Format(dMonthDate, "Long Date") & "#) and (actual_date <=#" & Format(dtDateLoop, "Long Date") & "#)  "
        sSql = " SELECT Format(actual_date,""yyyy/mm/dd"") as date_applied, count(ID) as images FROM tblDaily WHERE " & sFCriteria & " GROUP BY Format(actual_date,""yyyy/mm/dd"")   ORDER BY Format(actual_date,""yyyy/mm/dd"")"
        daQuery.SelectCommand.CommandText = sSql
        daQuery.Fill(izdt)

        For iCount1 = 0 To izdt.Rows.Count - 1

            dtDateLoop = izdt.Rows(iCount1)("date_applied")


            Dim dayVal As Integer
            dayVal = dtDateLoop.Day
            ugSummary.Rows(dayVal - 1).Cells("diary_entry").Value = "Y"

        Next

    End Sub


    ''' <summary>
    ''' Wraps Date.DaysInMonth. For example, month 2 returns 29 in a leap year and 28 otherwise.
    ''' PrepareSummaryGrid uses it to decide how many rows to create.
    ''' </summary>
    Function NoOfDays(ByVal MyYear As Integer, ByVal MyMonth As Integer) As Integer
        Return Date.DaysInMonth(MyYear, MyMonth)
    End Function

    ''' <summary>
    ''' Moves forward one month and rebuilds the grid. Starting from day 1 means adding a month
    ''' never has to adjust for the end of a month, because every month has a first day.
    ''' </summary>
    Private Sub lblSleepForwardMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepForwardMonth.Click
        Dim sDate As Date = "1 " & lblSleepMonth.Text
        sDate = DateAdd(DateInterval.Month, 1, sDate)
        lblSleepMonth.Text = Format(sDate, "MMMM yyyy")
        PrepareSummaryGrid()
    End Sub

    ''' <summary>
    ''' Moves back one month from day 1 of the shown month, then rebuilds rows and values just as
    ''' the forward arrow does.
    ''' </summary>
    Private Sub lblSleepBackMonth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSleepBackMonth.Click
        Dim sDate As Date = "1 " & lblSleepMonth.Text
        sDate = DateAdd(DateInterval.Month, -1, sDate)
        lblSleepMonth.Text = Format(sDate, "MMMM yyyy")
        PrepareSummaryGrid()
    End Sub

    Private Sub UltraButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UltraButton10.Click
        Me.Close()
    End Sub

    Private Sub UltraGrid1_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs)

    End Sub

    ''' <summary>
    ''' Runs as each grid row is set up. It tints the row whose sum_date text equals today's date
    ''' formatted "dd/MM/yyyy", so only a month that contains today gets a highlighted row.
    ''' </summary>
    Private Sub ugSummary_InitializeRow(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinGrid.InitializeRowEventArgs) Handles ugSummary.InitializeRow
        If e.Row.Cells("sum_date").Value = Format(Now, "dd/MM/yyyy") Then
            e.Row.Appearance.BackColor = Color.Lavender
        End If
    End Sub

End Class
