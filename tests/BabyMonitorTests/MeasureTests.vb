' The measurement jobs: the full-size growth charts (frmGrowthCharts, the "^" button beside the home page's chart).
' The percentile tables ship empty; the tests put a few made-up rows in them.
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms
Imports BabyMonitor

Public Class MeasureTests

    ' Made-up curve rows (Day, P1 ... P99 around mid) for a table, on days 0, 100, 200, 400 and 600.
    Private Shared Sub AddCurves(ByVal table As String, ByVal mid As Double)
        For Each d As Integer In {0, 100, 200, 400, 600}
            Dim m As Double = mid + d / 100
            Execute("INSERT INTO " & table & " VALUES (" & d & ", " & (m - 3) & ", " & (m - 2) & ", " & (m - 1) & ", " & m & ", " & (m + 1) & ", " & (m + 2) & ", " & (m + 3) & ")")
        Next
    End Sub

    ' A reading taken the given number of days after the seeded birth (2026-01-01).
    Private Shared Sub AddMeasure(ByVal day As Integer, ByVal length As Double, ByVal weight As Double, ByVal head As Double)
        Execute("INSERT INTO tblMeasure (length, weight, head, date_of_measure, comment) VALUES (" & length & ", " & weight & ", " & head & ", '" & New Date(2026, 1, 1, 10, 0, 0).AddDays(day).ToString("yyyy-MM-dd HH:mm:ss") & "', '')")
    End Sub

    Private Shared Sub OnDialog(ByVal work As Action(Of Form), ByVal open As Action)
        Dim failure As Exception = Nothing
        Answering(Sub(d)
                      Try
                          work(d)
                      Catch ex As Exception
                          failure = ex
                          d.Close()
                      End Try
                  End Sub, open)
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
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
            OnDialog(Sub(d)
                          Dim g As frmGrowthCharts = DirectCast(d, frmGrowthCharts)
                          For Each measure As String In {"Length", "Head"}
                              g.cboMeasure.Text = measure
                              Dim curves As DataTable = GetType(frmGrowthCharts).GetField("dtCurves", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(g)
                              seen.Add(measure & " " & String.Join(",", curves.Rows.Cast(Of DataRow)().Select(Function(r) r("P50"))) & " " & RedDots(g.pnlChart))
                          Next
                          g.Close()
                      End Sub, Sub() Click(f.btnFullCharts))
            Assert.Equal({"Length 50,51,52,54,56 True", "Head  True"}, seen)
        End Using
    End Sub

    ' Whether the panel paints the red reading dots.
    Private Shared Function RedDots(ByVal c As Control) As Boolean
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
