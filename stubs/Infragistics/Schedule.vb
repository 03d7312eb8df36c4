' Stand-in for the Infragistics.Win.UltraWinSchedule types (UltraCalendarCombo, UltraCalendarInfo,
' UltraCalendarLook, UltraMonthViewSingle, UltraMonthViewMulti, UltraDayView and their event args),
' written from BabyMonitor's callers. The calendar info reads the notes and appointments from the
' bound task tables; the views paint a plain grid of days (or hours) with their text.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinSchedule.CalendarCombo
    ' A button of the drop-down; the designers only create and add it.
    Public Class DateButton
    End Class
End Namespace

Namespace Infragistics.Win.UltraWinSchedule

    ' Set by the designers as numbers only; kept as set.
    Public Enum ViewStyle
        [Default] = 0
    End Enum

    Public Enum SelectType
        [Default] = 0
    End Enum

    Public Enum TipStyleActivity
        [Default] = 0
    End Enum

    Public Enum WeekendDisplayStyleEnum
        [Default] = 0
    End Enum

    Public Enum TimeSlotInterval
        SixtyMinutes = 60
    End Enum

    Public Class BeforeMonthScrollEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class BeforeNoteEditEventArgs
        Inherits CancelEventArgs
    End Class

    Public Class BeforeDayViewPerformActionEventArgs
        Inherits CancelEventArgs
    End Class

    ' A date picker whose Value is a date without its time (callers add the hour and minute themselves),
    ' unless its Format shows the time ("f", the child's birth).
    Public Class UltraCalendarCombo
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly mPicker As New DateTimePicker()
        Private ReadOnly mAppearance As AppearanceLink
        Private ReadOnly mDateButtons As New List(Of CalendarCombo.DateButton)
        Private mNullValue As Object
        Private mIsNull As Boolean
        Private mSetting As Boolean
        Private mFormat As String = ""
        Private mDropped, mPicked As Boolean

        Public Event ValueChanged As EventHandler
        Public Event AfterCloseUp As EventHandler

        Public Sub New()
            mPicker.Dock = DockStyle.Fill
            mPicker.Format = DateTimePickerFormat.Short
            Controls.Add(mPicker)
            mAppearance = New AppearanceLink(mPicker, ContentAlignment.MiddleLeft, Nothing)
            AddHandler DataBindings.CollectionChanged, AddressOf UltraWinEditors.EditorValues.ReadOnRollback
            AddHandler mPicker.ValueChanged, AddressOf PickerValueChanged
            ' A digit typed into a blank box's date part takes the date, as a change of value does.
            AddHandler mPicker.KeyPress, Sub(s, e) If mIsNull AndAlso Char.IsDigit(e.KeyChar) Then PickerValueChanged(s, e)
            AddHandler mPicker.Paint, AddressOf PickerPaint
            AddHandler mPicker.DropDown, Sub(s, e) mDropped = True
            AddHandler mPicker.CloseUp, AddressOf PickerClosed
            ' Mono raises no CloseUp: its picker takes the focus back when the drop-down closes. Its drop-down
            ' (month_calendar) raises DateSelected also for the day it marks, which changes no value.
            AddHandler mPicker.GotFocus, AddressOf PickerClosed
            Dim calendar As MonthCalendar = TryCast(GetType(DateTimePicker).GetField("month_calendar", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)?.GetValue(mPicker), MonthCalendar)
            If calendar IsNot Nothing Then AddHandler calendar.DateSelected, Sub(s, e) If mIsNull Then PickerValueChanged(s, e)
        End Sub

        ' A date the user types is chosen at once; one picked in the drop-down when the drop-down closes.
        Private Sub PickerValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            If mSetting Then Return
            If mIsNull Then mIsNull = False : mPicker.Invalidate()
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
            UltraWinEditors.EditorValues.PushValue(Me, Value)
            OnTextChanged(EventArgs.Empty)
            If mDropped Then mPicked = True Else RaiseEvent AfterCloseUp(Me, EventArgs.Empty)
        End Sub

        ' While there is no value, Mono's picker has drawn its date parts: they are painted over, and stay there to type into.
        Private Sub PickerPaint(ByVal sender As Object, ByVal e As PaintEventArgs)
            If Not mIsNull Then Return
            Dim area As Object = GetType(DateTimePicker).GetProperty("date_area_rect", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)?.GetValue(mPicker)
            If area Is Nothing Then Return
            Using b As New SolidBrush(mPicker.BackColor)
                e.Graphics.FillRectangle(b, CType(area, Rectangle))
            End Using
        End Sub

        Private Sub PickerClosed(ByVal sender As Object, ByVal e As EventArgs)
            If Not mDropped Then Return
            mDropped = False
            If mPicked Then mPicked = False : RaiseEvent AfterCloseUp(Me, EventArgs.Empty)
        End Sub

        Public Property Value As Object
            Get
                If mIsNull Then Return mNullValue
                If mFormat = "f" Then Return mPicker.Value
                Return mPicker.Value.Date
            End Get
            Set(ByVal v As Object)
                mSetting = True
                mIsNull = v Is Nothing OrElse TypeOf v Is DBNull OrElse (TypeOf v Is String AndAlso CStr(v) = "")
                If mIsNull Then
                    mNullValue = v
                    mPicker.Value = Date.Today
                Else
                    mPicker.Value = CDate(v)
                End If
                mPicker.Invalidate()
                mSetting = False
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                UltraWinEditors.EditorValues.PushValue(Me, Value)
                OnTextChanged(EventArgs.Empty)
            End Set
        End Property

        ' The date as shown (Format, or the short date); empty when there is no date.
        Public Overrides Property Text As String
            Get
                If mIsNull OrElse mPicker Is Nothing Then Return ""
                Return CDate(Value).ToString(If(mFormat = "", "d", mFormat))
            End Get
            Set(ByVal v As String)
                If mPicker IsNot Nothing Then Value = v
            End Set
        End Property

        Public Property Format As String
            Get
                Return mFormat
            End Get
            Set(ByVal v As String)
                mFormat = If(v, "")
                If mFormat = "" OrElse mFormat = "d" Then
                    mPicker.Format = DateTimePickerFormat.Short
                ElseIf mFormat = "D" Then
                    mPicker.Format = DateTimePickerFormat.Long
                Else
                    mPicker.Format = DateTimePickerFormat.Custom
                    mPicker.CustomFormat = If(mFormat.Length = 1, CultureInfo.CurrentCulture.DateTimeFormat.GetAllDateTimePatterns(mFormat(0))(0), mFormat)
                End If
            End Set
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Not mPicker.Enabled
            End Get
            Set(ByVal v As Boolean)
                mPicker.Enabled = Not v
            End Set
        End Property

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal v As Appearance)
                mAppearance.Value = v
            End Set
        End Property

        Public ReadOnly Property DateButtons As List(Of CalendarCombo.DateButton)
            Get
                Return mDateButtons
            End Get
        End Property

        ' Kept as set; not drawn.
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property NonAutoSizeHeight As Integer
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Day
        Public Sub New(ByVal d As Date)
            [Date] = d.Date
        End Sub

        Public ReadOnly Property [Date] As Date
    End Class

    ' Where a kind of calendar item comes from: a table of DataSource (DataMember, or its first table).
    Public Class CalendarDataBinding
        Friend Event Changed As EventHandler
        Private mHooked As DataTable

        Public Property BindingContextControl As Control
        Public Property DataSource As Object
        Public Property DataMember As String = ""
        Public Property DataKeyMember As String = ""

        Friend Function Table() As DataTable
            Dim t As DataTable = TryCast(DataSource, DataTable)
            Dim ds As DataSet = TryCast(DataSource, DataSet)
            If ds IsNot Nothing Then
                If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then
                    t = ds.Tables(DataMember)
                ElseIf ds.Tables.Count > 0 Then
                    t = ds.Tables(0)
                End If
            End If
            If t IsNot mHooked Then
                If mHooked IsNot Nothing Then
                    RemoveHandler mHooked.RowChanged, AddressOf TableChanged
                    RemoveHandler mHooked.RowDeleted, AddressOf TableChanged
                    RemoveHandler mHooked.TableCleared, AddressOf TableChanged
                End If
                mHooked = t
                If t IsNot Nothing Then
                    AddHandler t.RowChanged, AddressOf TableChanged
                    AddHandler t.RowDeleted, AddressOf TableChanged
                    AddHandler t.TableCleared, AddressOf TableChanged
                End If
            End If
            Return t
        End Function

        Private Sub TableChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class AppointmentsDataBinding
        Inherits CalendarDataBinding
        Public Property StartDateTimeMember As String = ""
        Public Property EndDateTimeMember As String = ""
        Public Property SubjectMember As String = ""
    End Class

    Public Class NotesDataBinding
        Inherits CalendarDataBinding
        Public Property DateMember As String = ""
        Public Property DescriptionMember As String = ""
        Public Property DateTimeFormatString As String = ""
        Public Property OwnerKeyMember As String = ""
    End Class

    Public Class OwnersDataBinding
        Inherits CalendarDataBinding
        Public Property KeyMember As String = ""
    End Class

    ' A note or appointment of a day, with the row and column its text comes from.
    Friend Class CalendarEntry
        Public Start As Date
        Public HasTime As Boolean
        Public Text As String
        Public Row As DataRow
        Public TextMember As String
        Public IsNote As Boolean
    End Class

    ' The days, the active day, and the notes and appointments read from the bound tables.
    Public Class UltraCalendarInfo
        Inherits Component

        Private mActiveDay As New Day(Date.Today)

        Friend Event Changed As EventHandler

        Public Sub New()
            AddHandler DataBindingsForAppointments.Changed, AddressOf OnDataChanged
            AddHandler DataBindingsForNotes.Changed, AddressOf OnDataChanged
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property DataBindingsForAppointments As New AppointmentsDataBinding()
        Public ReadOnly Property DataBindingsForNotes As New NotesDataBinding()
        Public ReadOnly Property DataBindingsForOwners As New OwnersDataBinding()
        Public Property AlternateSelectTypeDay As SelectType

        Public Property ActiveDay As Day
            Get
                Return mActiveDay
            End Get
            Set(ByVal value As Day)
                mActiveDay = If(value, New Day(Date.Today))
                OnDataChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>
        ''' The create argument is ignored here: each call builds a new Day for the date's midnight,
        ''' so two calls for one date give two different objects. In Infragistics, the calendar info
        ''' keeps the days it creates and gives back the same one.
        ''' </summary>
        Public Function GetDay(ByVal d As Date, ByVal create As Boolean) As Day
            Return New Day(d)
        End Function

        Private Sub OnDataChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Private Shared Function AsDate(ByVal v As Object, ByRef d As Date) As Boolean
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return False
            If TypeOf v Is Date Then d = CDate(v) : Return True
            Return Date.TryParse(v.ToString(), d)
        End Function

        ' The notes and appointments on a day: notes first, then appointments by start time.
        Friend Function GetEntries(ByVal day As Date) As List(Of CalendarEntry)
            Dim list As New List(Of CalendarEntry)
            Dim d As Date
            Dim notes As DataTable = DataBindingsForNotes.Table()
            Dim n As NotesDataBinding = DataBindingsForNotes
            If notes IsNot Nothing AndAlso notes.Columns.Contains(n.DateMember) Then
                For Each r As DataRow In notes.Rows
                    If r.RowState = DataRowState.Deleted OrElse Not AsDate(r(n.DateMember), d) OrElse d.Date <> day.Date Then Continue For
                    Dim text As String = If(notes.Columns.Contains(n.DescriptionMember), r(n.DescriptionMember).ToString(), "")
                    list.Add(New CalendarEntry With {.Start = d, .Text = text, .Row = r, .TextMember = n.DescriptionMember, .IsNote = True})
                Next
            End If
            Dim apps As DataTable = DataBindingsForAppointments.Table()
            Dim a As AppointmentsDataBinding = DataBindingsForAppointments
            If apps IsNot Nothing AndAlso apps.Columns.Contains(a.StartDateTimeMember) Then
                Dim timed As New List(Of CalendarEntry)
                For Each r As DataRow In apps.Rows
                    If r.RowState = DataRowState.Deleted OrElse Not AsDate(r(a.StartDateTimeMember), d) OrElse d.Date <> day.Date Then Continue For
                    Dim text As String = If(apps.Columns.Contains(a.SubjectMember), r(a.SubjectMember).ToString(), "")
                    timed.Add(New CalendarEntry With {.Start = d, .HasTime = True, .Text = text, .Row = r, .TextMember = a.SubjectMember})
                Next
                timed.Sort(Function(x, y) x.Start.CompareTo(y.Start))
                list.AddRange(timed)
            End If
            Return list
        End Function
    End Class

    ' The colours the views paint with.
    Public Class UltraCalendarLook
        Inherits Component

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ActiveDayAppearance As Appearance
        Public Property AlternateMonthAppearance As Appearance
        Public Property AlternateMonthDayAppearance As Appearance
        Public Property AlternateMonthDayHeaderAppearance As Appearance
        Public Property AppointmentAppearance As Appearance
        Public Property DayWithActivityAppearance As Appearance
        Public Property NoteAppearance As Appearance
        Public Property TodayAppearance As Appearance
        Public Property TodayHeaderAppearance As Appearance
        Public Property ViewStyle As ViewStyle
    End Class

    Friend Module ScheduleDrawing
        ' The colour an appearance gives, or the fallback when it gives none (or a transparent one).
        Friend Function BackOf(ByVal a As Appearance, ByVal fallback As Color) As Color
            If a Is Nothing OrElse a.BackColor = Color.Empty OrElse a.BackColor.A = 0 Then Return fallback
            Return a.BackColor
        End Function

        Friend Function ForeOf(ByVal a As Appearance, ByVal fallback As Color) As Color
            If a Is Nothing OrElse a.ForeColor = Color.Empty Then Return fallback
            Return a.ForeColor
        End Function

        ' The first day of the six-week grid that shows a month.
        Friend Function FirstCellDate(ByVal month As Date) As Date
            Dim first As New Date(month.Year, month.Month, 1)
            Dim firstDay As Integer = CInt(CultureInfo.CurrentCulture.DateTimeFormat.FirstDayOfWeek)
            Return first.AddDays(-((CInt(first.DayOfWeek) - firstDay + 7) Mod 7))
        End Function

        Friend Function Look(ByVal l As UltraCalendarLook) As UltraCalendarLook
            Return If(l, New UltraCalendarLook())
        End Function

        Friend Function ActiveDate(ByVal info As UltraCalendarInfo) As Date
            If info Is Nothing Then Return Date.Today
            Return info.ActiveDay.Date
        End Function
    End Module

    ' What the month and day views share: the calendar info they show (repainted when it changes) and the look.
    Public MustInherit Class CalendarView
        Inherits Control
        Implements ISupportInitialize

        Protected mInfo As UltraCalendarInfo

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.Window
        End Sub

        Public Property CalendarInfo As UltraCalendarInfo
            Get
                Return mInfo
            End Get
            Set(ByVal value As UltraCalendarInfo)
                If mInfo IsNot Nothing Then RemoveHandler mInfo.Changed, AddressOf InfoChanged
                mInfo = value
                If mInfo IsNot Nothing Then AddHandler mInfo.Changed, AddressOf InfoChanged
                Invalidate()
            End Set
        End Property

        Private Sub InfoChanged(ByVal sender As Object, ByVal e As EventArgs)
            Invalidate()
        End Sub

        Public Property CalendarLook As UltraCalendarLook

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' One month as a grid of day cells, each with its notes and appointments written in it.
    Public Class UltraMonthViewSingle
        Inherits CalendarView

        Private mMonth As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private ReadOnly mDayRects As New List(Of KeyValuePair(Of Rectangle, Date))
        Private ReadOnly mEntryRects As New List(Of KeyValuePair(Of Rectangle, CalendarEntry))
        Private mEditor As TextBox

        Public Event BeforeNoteEdit As EventHandler(Of BeforeNoteEditEventArgs)

        ' Kept as set.
        Public Property AutoAppointmentDialog As Boolean
        Public Property ScrollChangeSmall As Integer
        Public Property ScrollbarVisible As Boolean
        Public Property ShowClickToAddIndicator As DefaultableBoolean
        Public Property TipStyleActivity As TipStyleActivity
        Public Property UseAppStyling As Boolean
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean
        Public Property WeekendDisplayStyle As WeekendDisplayStyleEnum

        Public Sub ScrollDayIntoView(ByVal d As Date)
            ScrollDayIntoView(d, False)
        End Sub

        ' Shows the month of the day; activate makes it the calendar's active day.
        Public Sub ScrollDayIntoView(ByVal d As Date, ByVal activate As Boolean)
            mMonth = New Date(d.Year, d.Month, 1)
            If activate AndAlso mInfo IsNot Nothing Then mInfo.ActiveDay = mInfo.GetDay(d, True)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim lk As UltraCalendarLook = Look(CalendarLook)
            mDayRects.Clear()
            mEntryRects.Clear()
            Dim headerH As Integer = Font.Height + 4
            Dim cellW As Single = Width / 7.0F, cellH As Single = (Height - headerH) / 6.0F
            Dim first As Date = FirstCellDate(mMonth)
            For c As Integer = 0 To 6
                Dim r As New Rectangle(CInt(c * cellW), 0, CInt(cellW), headerH)
                TextRenderer.DrawText(g, CultureInfo.CurrentCulture.DateTimeFormat.GetDayName(first.AddDays(c).DayOfWeek), Font, r, ForeColor,
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
            For i As Integer = 0 To 41
                Dim d As Date = first.AddDays(i)
                Dim r As New Rectangle(CInt((i Mod 7) * cellW), headerH + CInt((i \ 7) * cellH), CInt(cellW), CInt(cellH))
                mDayRects.Add(New KeyValuePair(Of Rectangle, Date)(r, d))
                Dim back As Color = BackColor
                If d.Month <> mMonth.Month Then back = BackOf(lk.AlternateMonthDayAppearance, SystemColors.Control)
                If d = Date.Today Then back = BackOf(lk.TodayAppearance, back)
                If d = ActiveDate(mInfo) Then back = BackOf(lk.ActiveDayAppearance, back)
                Using b As New SolidBrush(back)
                    g.FillRectangle(b, r)
                End Using
                g.DrawRectangle(SystemPens.ControlDark, r)
                Dim lineH As Integer = Font.Height + 2
                Dim headR As New Rectangle(r.X, r.Y, r.Width, lineH)
                If d = Date.Today Then
                    Using b As New SolidBrush(BackOf(lk.TodayHeaderAppearance, back))
                        g.FillRectangle(b, headR)
                    End Using
                End If
                TextRenderer.DrawText(g, d.Day.ToString(), Font, headR, ForeColor, TextFormatFlags.Right)
                If mInfo Is Nothing Then Continue For
                Dim y As Integer = r.Y + lineH
                For Each entry As CalendarEntry In mInfo.GetEntries(d)
                    If y + lineH > r.Bottom Then Exit For
                    Dim er As New Rectangle(r.X + 2, y, r.Width - 4, lineH)
                    Dim a As Appearance = If(entry.IsNote, lk.NoteAppearance, lk.AppointmentAppearance)
                    Using b As New SolidBrush(BackOf(a, SystemColors.Info))
                        g.FillRectangle(b, er)
                    End Using
                    Dim text As String = If(entry.HasTime, entry.Start.ToString("t") & " ", "") & entry.Text
                    TextRenderer.DrawText(g, text, Font, er, ForeOf(a, SystemColors.InfoText), TextFormatFlags.EndEllipsis Or TextFormatFlags.SingleLine)
                    mEntryRects.Add(New KeyValuePair(Of Rectangle, CalendarEntry)(er, entry))
                    y += lineH + 1
                Next
            Next
        End Sub

        ' A click on a day makes it the active day.
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            For Each kv As KeyValuePair(Of Rectangle, Date) In mDayRects
                If kv.Key.Contains(e.Location) AndAlso mInfo IsNot Nothing Then mInfo.ActiveDay = mInfo.GetDay(kv.Value, True)
            Next
            MyBase.OnMouseDown(e)
        End Sub

        ' A double click on a note edits its text in place, unless BeforeNoteEdit cancels.
        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            For Each kv As KeyValuePair(Of Rectangle, CalendarEntry) In mEntryRects
                If Not kv.Key.Contains(e.Location) OrElse Not kv.Value.IsNote Then Continue For
                Dim args As New BeforeNoteEditEventArgs()
                RaiseEvent BeforeNoteEdit(Me, args)
                If args.Cancel Then Return
                EditEntry(kv.Key, kv.Value)
                Return
            Next
        End Sub

        Private Sub EditEntry(ByVal r As Rectangle, ByVal entry As CalendarEntry)
            mEditor = New TextBox With {.Bounds = r, .Text = entry.Text}
            Dim editor As TextBox = mEditor
            Dim done As Boolean = False
            Dim finish As Action(Of Boolean) =
                Sub(save)
                    If done Then Return
                    done = True
                    If save AndAlso entry.Row.Table.Columns.Contains(entry.TextMember) Then entry.Row(entry.TextMember) = editor.Text
                    Controls.Remove(editor)
                    editor.Dispose()
                End Sub
            AddHandler editor.KeyDown, Sub(s, ke)
                                           If ke.KeyCode = Keys.Enter OrElse ke.KeyCode = Keys.Escape Then finish(ke.KeyCode = Keys.Enter)
                                       End Sub
            AddHandler editor.Leave, Sub(s, le) finish(True)
            Controls.Add(editor)
            editor.Focus()
            editor.SelectAll()
        End Sub

    End Class

    ' MonthDimensions months side by side, days with notes or appointments marked; the arrows in
    ' the first and last month headers scroll a month unless BeforeMonthScroll cancels.
    Public Class UltraMonthViewMulti
        Inherits CalendarView

        Private mFirstMonth As Date = New Date(Date.Today.Year, Date.Today.Month, 1)
        Private ReadOnly mAppearance As AppearanceLink
        Private ReadOnly mDayRects As New List(Of KeyValuePair(Of Rectangle, Date))
        Private mPrevRect, mNextRect As Rectangle

        Public Event BeforeMonthScroll As EventHandler(Of BeforeMonthScrollEventArgs)

        Public Sub New()
            mAppearance = New AppearanceLink(Me, ContentAlignment.MiddleCenter, Nothing)
        End Sub

        Public Property MonthDimensions As Size = New Size(1, 1)

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal v As Appearance)
                mAppearance.Value = v
            End Set
        End Property

        ' Kept as set.
        Public Property ButtonStyle As UIElementButtonStyle

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim lk As UltraCalendarLook = Look(CalendarLook)
            mDayRects.Clear()
            Dim cols As Integer = Math.Max(1, MonthDimensions.Width), rows As Integer = Math.Max(1, MonthDimensions.Height)
            Dim mw As Single = Width / CSng(cols), mh As Single = Height / CSng(rows)
            Dim lineH As Single = mh / 8.0F
            For m As Integer = 0 To cols * rows - 1
                Dim month As Date = mFirstMonth.AddMonths(m)
                Dim x0 As Single = (m Mod cols) * mw, y0 As Single = (m \ cols) * mh
                Dim title As New Rectangle(CInt(x0), CInt(y0), CInt(mw), CInt(lineH))
                g.FillRectangle(SystemBrushes.Control, title)
                TextRenderer.DrawText(g, month.ToString("MMMM yyyy"), Font, title, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                If m = 0 Then
                    mPrevRect = New Rectangle(title.X, title.Y, title.Height, title.Height)
                    TextRenderer.DrawText(g, "<", Font, mPrevRect, ForeColor)
                End If
                If m = cols * rows - 1 Then
                    mNextRect = New Rectangle(title.Right - title.Height, title.Y, title.Height, title.Height)
                    TextRenderer.DrawText(g, ">", Font, mNextRect, ForeColor)
                End If
                Dim first As Date = FirstCellDate(month)
                For c As Integer = 0 To 6
                    Dim r As New Rectangle(CInt(x0 + c * mw / 7), CInt(y0 + lineH), CInt(mw / 7), CInt(lineH))
                    TextRenderer.DrawText(g, CultureInfo.CurrentCulture.DateTimeFormat.GetShortestDayName(first.AddDays(c).DayOfWeek), Font, r, SystemColors.GrayText,
                                          TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                Next
                For i As Integer = 0 To 41
                    Dim d As Date = first.AddDays(i)
                    If d.Month <> month.Month Then Continue For
                    Dim r As New Rectangle(CInt(x0 + (i Mod 7) * mw / 7), CInt(y0 + (2 + i \ 7) * lineH), CInt(mw / 7), CInt(lineH))
                    mDayRects.Add(New KeyValuePair(Of Rectangle, Date)(r, d))
                    Dim back As Color = Color.Empty
                    If mInfo IsNot Nothing AndAlso mInfo.GetEntries(d).Count > 0 Then back = BackOf(lk.DayWithActivityAppearance, BackOf(lk.AppointmentAppearance, SystemColors.Info))
                    If d = ActiveDate(mInfo) Then back = BackOf(lk.ActiveDayAppearance, SystemColors.Highlight)
                    If back <> Color.Empty Then
                        Using b As New SolidBrush(back)
                            g.FillRectangle(b, r)
                        End Using
                    End If
                    If d = Date.Today Then g.DrawRectangle(Pens.Red, r.X, r.Y, r.Width - 1, r.Height - 1)
                    TextRenderer.DrawText(g, d.Day.ToString(), Font, r, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                Next
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If mPrevRect.Contains(e.Location) OrElse mNextRect.Contains(e.Location) Then
                Dim args As New BeforeMonthScrollEventArgs()
                RaiseEvent BeforeMonthScroll(Me, args)
                If Not args.Cancel Then
                    mFirstMonth = mFirstMonth.AddMonths(If(mPrevRect.Contains(e.Location), -1, 1))
                    Invalidate()
                End If
            Else
                For Each kv As KeyValuePair(Of Rectangle, Date) In mDayRects
                    If kv.Key.Contains(e.Location) AndAlso mInfo IsNot Nothing Then mInfo.ActiveDay = mInfo.GetDay(kv.Value, True)
                Next
            End If
            MyBase.OnMouseDown(e)
        End Sub

    End Class

    ' The active day as rows of time slots, with the notes above them and each appointment in the
    ' slot of its start. Up and Down move the selected slot unless BeforePerformAction cancels.
    Public Class UltraDayView
        Inherits CalendarView

        Private ReadOnly mAppearance As AppearanceLink
        Private mFirstSlot As Integer = 8
        Private mSelectedSlot As Integer = 8

        Public Event BeforePerformAction As EventHandler(Of BeforeDayViewPerformActionEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.Selectable, True)
            mAppearance = New AppearanceLink(Me, ContentAlignment.MiddleLeft, Nothing)
        End Sub

        Public Property DayTextFormat As String = "D"
        Public Property TimeSlotInterval As TimeSlotInterval = TimeSlotInterval.SixtyMinutes

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal v As Appearance)
                mAppearance.Value = v
            End Set
        End Property

        ' Kept as set.
        Public Property AutoAppointmentDialog As Boolean
        Public Property BorderStyle As UIElementBorderStyle

        Private ReadOnly Property SlotCount As Integer
            Get
                Return 24 * 60 \ Math.Max(1, CInt(TimeSlotInterval))
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim lk As UltraCalendarLook = Look(CalendarLook)
            Dim day As Date = ActiveDate(mInfo)
            Dim lineH As Integer = Font.Height + 6
            Dim head As New Rectangle(0, 0, Width, lineH)
            g.FillRectangle(SystemBrushes.Control, head)
            TextRenderer.DrawText(g, day.ToString(DayTextFormat), Font, head, ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Dim entries As List(Of CalendarEntry) = If(mInfo Is Nothing, New List(Of CalendarEntry), mInfo.GetEntries(day))
            Dim y As Integer = lineH
            For Each entry As CalendarEntry In entries
                If entry.HasTime Then Continue For
                Dim r As New Rectangle(0, y, Width, lineH)
                Using b As New SolidBrush(BackOf(lk.NoteAppearance, SystemColors.Info))
                    g.FillRectangle(b, r)
                End Using
                TextRenderer.DrawText(g, entry.Text, Font, r, ForeOf(lk.NoteAppearance, SystemColors.InfoText), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                y += lineH
            Next
            Dim minutes As Integer = Math.Max(1, CInt(TimeSlotInterval))
            Dim labelW As Integer = TextRenderer.MeasureText("00:00", Font).Width + 6
            For slot As Integer = mFirstSlot To SlotCount - 1
                If y > Height Then Exit For
                Dim r As New Rectangle(0, y, Width, lineH)
                Dim start As Date = day.AddMinutes(slot * minutes)
                If slot = mSelectedSlot Then g.FillRectangle(SystemBrushes.ControlLight, r)
                g.DrawLine(SystemPens.ControlDark, 0, r.Bottom - 1, Width, r.Bottom - 1)
                TextRenderer.DrawText(g, start.ToString("HH:mm"), Font, New Rectangle(0, y, labelW, lineH), SystemColors.GrayText, TextFormatFlags.VerticalCenter)
                Dim x As Integer = labelW
                For Each entry As CalendarEntry In entries
                    If Not entry.HasTime OrElse entry.Start < start OrElse entry.Start >= start.AddMinutes(minutes) Then Continue For
                    Dim w As Integer = Math.Max(40, TextRenderer.MeasureText(entry.Text, Font).Width + 8)
                    Dim er As New Rectangle(x, y + 1, w, lineH - 3)
                    Using b As New SolidBrush(BackOf(lk.AppointmentAppearance, SystemColors.Info))
                        g.FillRectangle(b, er)
                    End Using
                    TextRenderer.DrawText(g, entry.Text, Font, er, ForeOf(lk.AppointmentAppearance, SystemColors.InfoText), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis)
                    x += w + 2
                Next
                y += lineH
            Next
        End Sub

        Protected Overrides Function IsInputKey(ByVal keyData As Keys) As Boolean
            Return keyData = Keys.Up OrElse keyData = Keys.Down OrElse MyBase.IsInputKey(keyData)
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode <> Keys.Up AndAlso e.KeyCode <> Keys.Down Then Return
            Dim args As New BeforeDayViewPerformActionEventArgs()
            RaiseEvent BeforePerformAction(Me, args)
            If args.Cancel Then Return
            mSelectedSlot = Math.Max(0, Math.Min(SlotCount - 1, mSelectedSlot + If(e.KeyCode = Keys.Up, -1, 1)))
            mFirstSlot = Math.Min(mFirstSlot, mSelectedSlot)
            Invalidate()
        End Sub

        ' The wheel scrolls the hours.
        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            mFirstSlot = Math.Max(0, Math.Min(SlotCount - 1, mFirstSlot - Math.Sign(e.Delta)))
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Focus()
            MyBase.OnMouseDown(e)
        End Sub

    End Class

End Namespace
