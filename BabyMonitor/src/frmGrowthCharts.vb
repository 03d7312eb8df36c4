Imports System.Data.OleDb

Public Class frmGrowthCharts

    'The percentile curves (Day, P1 ... P99) for the child's sex and the child's readings (day, reading)
    'of the measure chosen in cboMeasure, read as the home page's chart reads them.
    Private dtCurves As DataTable
    Private dtReadings As DataTable
    ''' <summary>
    ''' The order matches the columns that LoadChartData selects. Each name is read from every curve
    ''' row and is also the label drawn at that curve's right end.
    ''' </summary>
    Private ReadOnly Percentiles() As String = {"P1", "P3", "P15", "P50", "P85", "P97", "P99"}

    Private Sub frmGrowthCharts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Changing the index raises SelectedIndexChanged, which loads the data and repaints, so
        ' the first chart appears without a separate call.
        cboMeasure.SelectedIndex = 0
    End Sub

    Private Sub cboMeasure_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMeasure.SelectedIndexChanged
        LoadChartData()
        pnlChart.Invalidate()
    End Sub

    Private Sub pnlChart_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlChart.Resize
        ' The plot area is sized from ClientSize, so any resize needs a full repaint.
        pnlChart.Invalidate()
    End Sub

    Private Sub LoadChartData()
        ' One adapter serves all four queries by swapping its command text. Rows(0) is the only
        ' details row read, so tblMyDetails must hold at least one row.
        Dim da As New OleDbDataAdapter("SELECT date_of_birth, sex FROM tblMyDetails", New OleDbConnection(MyConnectionString))
        Dim dtDetails As New DataTable
        Dim girl As Boolean
        Dim curveTable As String
        Dim column As String

        da.Fill(dtDetails)
        ' As on the home page, any sex other than "Female" uses the boy tables.
        girl = (dtDetails.Rows(0)("sex").ToString() = "Female")
        ' Any text other than "Length" or "Weight" falls through to the head-size tables.
        Select Case cboMeasure.Text
            Case "Length"
                curveTable = IIf(girl, "tblDailyGrowthHeightGirl", "tblDailyGrowthHeightBoy")
                column = "length"
            Case "Weight"
                curveTable = IIf(girl, "tblDailyWeightGirl", "tblDailyWeightBoy")
                column = "weight"
            Case Else
                curveTable = IIf(girl, "tblDailyHeadGirl", "tblDailyHeadBoy")
                column = "head"
        End Select

        dtCurves = New DataTable
        da.SelectCommand.CommandText = "SELECT Day,P1,P3,P15,P50,P85,P97,P99 FROM " & curveTable & " ORDER BY Day"
        da.Fill(dtCurves)

        ' Each reading is placed at the child's age in days on the day it was taken.
        Dim dtMeasures As New DataTable
        ' Zero readings are filtered out because the measure form starts each new row at 0, so a
        ' measure left unfilled is not plotted.
        da.SelectCommand.CommandText = "SELECT date_of_measure," & column & " AS reading FROM tblMeasure WHERE " & column & " >0 ORDER BY date_of_measure"
        da.Fill(dtMeasures)
        dtReadings = New DataTable
        dtReadings.Columns.Add("day", GetType(Double))
        dtReadings.Columns.Add("reading", GetType(Double))
        For Each dr As DataRow In dtMeasures.Rows
            ' DateDiff counts day boundaries; for example, a birth on the 1st and a measure on the
            ' 11th of the same month give day 10.
            dtReadings.Rows.Add(New Object() {DateDiff(DateInterval.Day, CDate(dtDetails.Rows(0)("date_of_birth")), CDate(dr("date_of_measure"))), CDbl(dr("reading"))})
        Next
    End Sub

    'Draws the percentile curves as lines and the child's readings as dots, over the whole table's days.
    Private Sub pnlChart_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlChart.Paint
        ' LoadChartData sets dtReadings together with dtCurves, so one null check covers both
        ' tables.
        If dtCurves Is Nothing OrElse dtCurves.Rows.Count + dtReadings.Rows.Count = 0 Then Exit Sub
        Dim g As Graphics = e.Graphics
        ' The margins are 60 on the left and right, 20 on top and 40 below for labels; a 600x400
        ' panel gives an area at (60,20) sized 480x340.
        Dim area As New Rectangle(60, 20, pnlChart.ClientSize.Width - 120, pnlChart.ClientSize.Height - 60)
        If area.Width < 10 OrElse area.Height < 10 Then Exit Sub
        ' maxDay starts at 1 so the later divisions by maxDay never divide by zero. The y range
        ' comes from P1, P99 and the readings, and P1 and P99 are taken as the lowest and highest
        ' curves.
        Dim maxDay As Double = 1
        Dim minY As Double = Double.MaxValue
        Dim maxY As Double = Double.MinValue
        Dim dr As DataRow
        Dim i As Integer

        For Each dr In dtCurves.Rows
            maxDay = Math.Max(maxDay, CDbl(dr("Day")))
            minY = Math.Min(minY, CDbl(dr("P1")))
            maxY = Math.Max(maxY, CDbl(dr("P99")))
        Next
        For Each dr In dtReadings.Rows
            maxDay = Math.Max(maxDay, CDbl(dr("day")))
            minY = Math.Min(minY, CDbl(dr("reading")))
            maxY = Math.Max(maxY, CDbl(dr("reading")))
        Next
        ' A flat range would make (maxY - minY) zero in the y mapping.
        If maxY <= minY Then maxY = minY + 1

        Dim font As New Font("Calibri", 8)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' Grid and axis labels: five steps on each axis.
        For i = 0 To 5
            Dim x As Single = area.Left + CSng(area.Width * i / 5)
            Dim y As Single = area.Bottom - CSng(area.Height * i / 5)
            g.DrawLine(Pens.LightGray, x, area.Top, x, area.Bottom)
            g.DrawLine(Pens.LightGray, area.Left, y, area.Right, y)
            g.DrawString(Format(maxDay * i / 5, "0"), font, Brushes.DimGray, x - 10, area.Bottom + 4)
            g.DrawString(Format(minY + (maxY - minY) * i / 5, "0.0"), font, Brushes.DimGray, 4, y - 6)
        Next
        g.DrawRectangle(Pens.Gray, area)
        g.DrawString("Day", font, Brushes.DimGray, area.Left + area.Width \ 2, area.Bottom + 20)

        For Each p As String In Percentiles
            Dim pts As New List(Of PointF)
            For Each dr In dtCurves.Rows
                ' Screen y grows downward, so values are flipped from area.Bottom. With a width of
                ' 480 and maxDay 364, day 182 maps to x = 60 + 240 = 300. Rows with DBNull are
                ' skipped, so the line joins the points on either side.
                If Not IsDBNull(dr(p)) Then pts.Add(New PointF(area.Left + CSng(area.Width * CDbl(dr("Day")) / maxDay), area.Bottom - CSng(area.Height * (CDbl(dr(p)) - minY) / (maxY - minY))))
            Next
            Dim pen As Pen = IIf(p = "P50", New Pen(Color.FromArgb(59, 89, 152), 2), New Pen(Color.FromArgb(181, 197, 230), 1))
            ' DrawLines needs at least two points, while a single point can still take a label.
            If pts.Count > 1 Then g.DrawLines(pen, pts.ToArray())
            If pts.Count > 0 Then g.DrawString(p, font, Brushes.DimGray, area.Right + 4, pts(pts.Count - 1).Y - 6)
        Next

        For Each dr In dtReadings.Rows
            Dim x As Single = area.Left + CSng(area.Width * CDbl(dr("day")) / maxDay)
            Dim y As Single = area.Bottom - CSng(area.Height * (CDbl(dr("reading")) - minY) / (maxY - minY))
            ' Each dot is 6 pixels wide and centred on the reading.
            g.FillEllipse(Brushes.Red, x - 3, y - 3, 6, 6)
        Next
    End Sub

End Class
