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

    ' What a user reads along a row of a grid: the header (where headers show) and text of each column in sight.
    Public Function Shown(ByVal grid As Control, ByVal row As Integer) As String()
        Dim v As DataGridView = grid.Controls.OfType(Of DataGridView)().First()
        Return v.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) v.GetCellDisplayRectangle(c.Index, row, True).Width > 0).Select(Function(c) If(v.ColumnHeadersVisible, c.HeaderText & ": ", "") & CStr(v(c.Index, row).FormattedValue)).ToArray()
    End Function

    Public Function Query(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using da As New SqliteDataAdapter(sql, "Data Source=" & DbPath)
            da.Fill(dt)
        End Using
        Return dt
    End Function

End Module
