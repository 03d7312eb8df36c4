' Test helpers: a fresh Default.mdb from the shipped schema where the program looks for it, and reads of it.
Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestDb

    Public ReadOnly Property DbPath As String
        Get
            Return Path.Combine(Application.StartupPath, "Default.mdb")
        End Get
    End Property

    ' Makes Default.mdb (and BabyGallery, default.gif) afresh in the program's startup folder from Default.sql.
    Public Sub FreshDatabase()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
        SqliteConnection.ClearAllPools()
        If File.Exists(DbPath) Then File.Delete(DbPath)
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "BabyGallery"))
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.gif"), Path.Combine(Application.StartupPath, "default.gif"), True)
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Default.sql")))
    End Sub

    Public Sub Execute(ByVal sql As String)
        Using cn As New SqliteConnection("Data Source=" & DbPath)
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Raises a control's Click as a user's click does (buttons, labels, check boxes).
    Public Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {EventArgs.Empty})
    End Sub

    ' Raises a control's KeyUp for key, as the end of a user's keystroke does (the search boxes filter on it).
    Public Sub KeyUp(ByVal c As Control, ByVal key As Keys)
        GetType(Control).GetMethod("OnKeyUp", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {New KeyEventArgs(key)})
    End Sub

    ' Raises a combo's SelectionChangeCommitted, as a user's choice of an item does.
    Public Sub Commit(ByVal combo As ComboBox)
        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(combo, New Object() {EventArgs.Empty})
    End Sub

    ' Runs action; each form that opens meanwhile (a dialog or a message box) is handed once to answer,
    ' from a timer that the modal loops keep running. A failure in answer closes its form (and any form
    ' that opens after it) and is thrown here once action returns.
    Public Sub Answering(ByVal answer As Action(Of Form), ByVal action As Action)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim failure As Exception = Nothing
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not f.Visible OrElse Not seen.Add(f) Then Continue For
                                       Try
                                           If failure Is Nothing Then answer(f) Else f.Close()
                                       Catch ex As Exception
                                           failure = ex
                                           f.Close()
                                       End Try
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        If failure IsNot Nothing Then Throw New Exception("In a dialog: " & failure.Message, failure)
    End Sub

    ' The view a user clicks in: the grid's DataGridView.
    Public Function View(ByVal grid As Control) As DataGridView
        Return grid.Controls.OfType(Of DataGridView)().First()
    End Function

    ' What a user reads along a row of a grid: the header (where headers show) and text of each column in sight.
    Public Function Shown(ByVal grid As Control, ByVal row As Integer) As String()
        Dim v As DataGridView = View(grid)
        Return v.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) v.GetCellDisplayRectangle(c.Index, row, True).Width > 0).Select(Function(c) If(v.ColumnHeadersVisible, c.HeaderText & ": ", "") & CStr(v(c.Index, row).FormattedValue)).ToArray()
    End Function

    ' Raises a control's mouse event (OnMouseDown, OnMouseMove, OnMouseUp, OnMouseClick) with the button at p, as the user's mouse does.
    Public Sub Mouse(ByVal c As Control, ByVal what As String, ByVal button As MouseButtons, ByVal p As Drawing.Point)
        GetType(Control).GetMethod(what, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(c, New Object() {New MouseEventArgs(button, 1, p.X, p.Y, 0)})
    End Sub

    ' Presses and lets go of the left button at p on a control, as a user's click does.
    Private Sub Press(ByVal c As Control, ByVal p As Drawing.Point)
        Mouse(c, "OnMouseDown", MouseButtons.Left, p)
        Mouse(c, "OnMouseUp", MouseButtons.Left, p)
    End Sub

    ' The picker of a calendar combo: its Text is the date the user sees.
    Public Function Picker(ByVal combo As Control) As DateTimePicker
        Return combo.Controls.OfType(Of DateTimePicker)().First()
    End Function

    ' Picks a day in a calendar combo's drop-down as a user does: a click on the picker's arrow, on the month
    ' arrows until the day's month shows, then on the day. Mono's drop-down is the picker's month_calendar.
    Public Sub PickDate(ByVal combo As Control, ByVal d As Date)
        Dim p As DateTimePicker = Picker(combo)
        Press(p, New Drawing.Point(p.Width - 6, p.Height \ 2))
        Dim cal As MonthCalendar = CType(GetType(DateTimePicker).GetField("month_calendar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(p), MonthCalendar)
        For months As Integer = 0 To 24
            Dim hits = (From y In Enumerable.Range(0, cal.Height \ 2) From x In Enumerable.Range(0, cal.Width \ 2)
                        Select At = New Drawing.Point(2 * x, 2 * y), Hit = cal.HitTest(2 * x, 2 * y)).ToList()
            Dim day = hits.FirstOrDefault(Function(t) t.Hit.HitArea = MonthCalendar.HitArea.Date AndAlso t.Hit.Time.Date = d.Date)
            If day IsNot Nothing Then
                Press(cal, day.At)
                Return
            End If
            Dim arrow As MonthCalendar.HitArea = If(d < cal.SelectionStart, MonthCalendar.HitArea.PrevMonthButton, MonthCalendar.HitArea.NextMonthButton)
            Press(cal, hits.First(Function(t) t.Hit.HitArea = arrow).At)
        Next
        Throw New InvalidOperationException("The drop-down never showed " & d.ToString("d"))
    End Sub

    ' Types into a calendar combo as a user does: a click on the picker's first part (the day), then each key: a
    ' digit, or Right (">") or Up ("^"). Mono finds the part clicked where it last painted it.
    Public Sub TypeKeys(ByVal combo As Control, ByVal keys As String)
        Dim p As DateTimePicker = Picker(combo)
        p.Refresh()
        Press(p, New Drawing.Point(4, p.Height \ 2))
        For Each c As Char In keys
            If Char.IsDigit(c) Then
                GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(p, New Object() {New KeyPressEventArgs(c)})
            Else
                GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(p, New Object() {New KeyEventArgs(If(c = ">"c, Windows.Forms.Keys.Right, Windows.Forms.Keys.Up))})
            End If
        Next
    End Sub

    ' Types a date into a short-date calendar combo: the digits of the day, month and year with Right after each.
    Public Sub TypeDate(ByVal combo As Control, ByVal d As Date)
        TypeKeys(combo, d.ToString("dd>MM>yyyy>"))
    End Sub

    Public Function Query(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqliteDataAdapter(sql, "Data Source=" & DbPath)
            da.Fill(dt)
        End Using
        Return dt
    End Function

End Module
