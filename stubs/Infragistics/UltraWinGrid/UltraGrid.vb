' Stand-in for the Infragistics grid (Infragistics.Win.UltraWinGrid): UltraGrid and UltraDropDown,
' written from BabyMonitor's callers. The grid binds through the form's BindingContext (so its
' active row is the CurrencyManager's position) and draws its band's columns with a DataGridView
' in virtual mode; the rows and cells are this grid's own objects over the bound list.
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

    ''' <summary>
    ''' Binds to the data source through the form's CurrencyManager and keeps its own UltraGridRow
    ''' objects in RowList, one per list item. Rows are matched to items by their DataRow, or else
    ''' by the item itself, so each item keeps its Tag, Appearance and unbound values when the list
    ''' changes. The virtual-mode view asks for each value as it paints and hands back each edit.
    ''' These go through CellValue and the cell objects to the bound property, or to a value the
    ''' cell holds itself. On each bind InitializeLayout is raised first, and InitializeRow follows
    ''' for every new row. While the code itself moves the view's current cell, selection or the
    ''' manager's position, mBusy is above zero, and the view and manager handlers then return at
    ''' once, so those changes do not echo back as user activations.
    ''' </summary>
    Public MustInherit Class UltraGridBase
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly View As New DataGridView()
        Friend ReadOnly RowList As New List(Of UltraGridRow)
        Private ReadOnly mLayout As New UltraGridLayout()
        Private ReadOnly mRows As RowsCollection
        Private ReadOnly mViewColumns As New List(Of UltraGridColumn)
        Private ReadOnly mFooter As New Label()
        Private mDataSource As Object
        Private mDataMember As String = ""
        Private mManager As CurrencyManager
        Private mList As IList
        Private mBound As Boolean
        Private mBusy As Integer
        Private mInitializing As Boolean
        Private mActiveRow As UltraGridRow
        Private mActiveCell As UltraGridCell
        Private mSelectText As Boolean
        Private mPushing As Boolean
        Private mDragStart As New Point(-1, -1)
        Private mDragEnd As Point

        Public Event InitializeRow As EventHandler(Of InitializeRowEventArgs)
        Public Event InitializeLayout As EventHandler(Of InitializeLayoutEventArgs)
        Public Event DoubleClickRow As EventHandler(Of DoubleClickRowEventArgs)
        Public Event AfterSelectChange As EventHandler(Of AfterSelectChangeEventArgs)
        Public Event BeforeRowActivate As EventHandler(Of RowEventArgs)
        Public Event AfterRowActivate As EventHandler
        Public Event BeforeCellActivate As EventHandler(Of CancelableCellEventArgs)
        Public Event AfterCellActivate As EventHandler

        Public Sub New()
            mRows = New RowsCollection(Me)
            View.Dock = DockStyle.Fill
            View.VirtualMode = True
            View.AllowUserToAddRows = False
            View.AllowUserToDeleteRows = False
            View.AllowUserToResizeRows = False
            View.RowHeadersVisible = False
            View.BackgroundColor = SystemColors.Window
            Controls.Add(View)
            mFooter.Dock = DockStyle.Bottom
            mFooter.Height = 18
            mFooter.TextAlign = ContentAlignment.MiddleLeft
            mFooter.Visible = False
            Controls.Add(mFooter)
            AddHandler View.CellValueNeeded, AddressOf OnCellValueNeeded
            AddHandler View.CellValuePushed, AddressOf OnCellValuePushed
            AddHandler View.CellFormatting, AddressOf OnCellFormatting
            AddHandler View.CellPainting, AddressOf OnCellPainting
            AddHandler View.CurrentCellChanged, AddressOf OnCurrentCellChanged
            AddHandler View.CurrentCellDirtyStateChanged, AddressOf OnDirtyStateChanged
            AddHandler View.SelectionChanged, AddressOf OnSelectionChanged
            AddHandler View.CellDoubleClick, AddressOf OnCellDoubleClick
            AddHandler View.CellClick, AddressOf OnCellClick
            AddHandler View.DataError, Sub(s As Object, e As DataGridViewDataErrorEventArgs) e.ThrowException = False
            AddHandler View.MouseDown, AddressOf OnViewMouseDown
            AddHandler View.MouseMove, AddressOf OnViewMouseMove
            AddHandler View.MouseUp, Sub(s As Object, e As MouseEventArgs) OnMouseUp(e)
            AddHandler View.Click, Sub(s As Object, e As EventArgs) OnClick(e)
            AddHandler View.DoubleClick, Sub(s As Object, e As EventArgs) OnDoubleClick(e)
            ' Leaving the grid commits a row added by AddNew to its table, as the real grid's update on lost focus does.
            AddHandler View.Leave, Sub(s As Object, e As EventArgs) If mManager IsNot Nothing Then mManager.EndCurrentEdit()
            mLayout.Grid = Me
            ApplySettings()
        End Sub

        Public ReadOnly Property DisplayLayout As UltraGridLayout
            Get
                Return mLayout
            End Get
        End Property

        ''' <summary>
        ''' Stored but never read in this stub, unlike the real grid, where it decides whether the
        ''' grid's elements are drawn with the operating system's theme.
        ''' </summary>
        Public Property UseOsThemes As DefaultableBoolean

        ' A DataSet (its DataMember table, else the table named like the first band, else its
        ' first table), a DataTable, a DataView or a BindingSource (over a DataSet: as the DataSet).
        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                mBound = False
                Bind(False)
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return mDataMember
            End Get
            Set(ByVal value As String)
                mDataMember = If(value, "")
                mBound = False
                Bind(False)
            End Set
        End Property

        Public ReadOnly Property Rows As RowsCollection
            Get
                EnsureBound()
                Return mRows
            End Get
        End Property

        Public ReadOnly Property Selected As Selected
            Get
                Return New Selected(Me)
            End Get
        End Property

        Public Property ActiveRow As UltraGridRow
            Get
                EnsureBound()
                If mActiveRow IsNot Nothing AndAlso Not RowList.Contains(mActiveRow) Then mActiveRow = Nothing
                ' Until a row is activated, the active row is the one at the binding manager's position.
                If mActiveRow Is Nothing AndAlso mManager IsNot Nothing AndAlso mManager.Position >= 0 AndAlso mManager.Position < RowList.Count Then Return RowList(mManager.Position)
                Return mActiveRow
            End Get
            Set(ByVal value As UltraGridRow)
                If value Is Nothing Then Return
                Dim col As Integer = If(View.CurrentCell IsNot Nothing, View.CurrentCell.ColumnIndex, -1)
                SetCurrent(value.Index, col)
                If mActiveRow IsNot value Then Activate(value, Nothing)
            End Set
        End Property

        Public Property ActiveCell As UltraGridCell
            Get
                EnsureBound()
                If mActiveCell IsNot Nothing AndAlso Not RowList.Contains(mActiveCell.Row) Then mActiveCell = Nothing
                Return mActiveCell
            End Get
            Set(ByVal value As UltraGridCell)
                If value Is Nothing Then
                    mActiveCell = Nothing
                    Return
                End If
                ' Made active from code, as in the real grid, the cell is not selected: the selection stays as it
                ' was (the view's current cell would take its place) and no AfterSelectChange is raised.
                Dim rows() As DataGridViewRow = View.SelectedRows.Cast(Of DataGridViewRow)().ToArray()
                Dim cells() As DataGridViewCell = View.SelectedCells.Cast(Of DataGridViewCell)().ToArray()
                mBusy += 1
                Try
                    SetCurrent(value.Row.Index, value.Column.ViewIndex)
                    View.ClearSelection()
                    If View.SelectionMode = DataGridViewSelectionMode.FullRowSelect Then
                        For Each r As DataGridViewRow In rows
                            r.Selected = True
                        Next
                    Else
                        For Each c As DataGridViewCell In cells
                            c.Selected = True
                        Next
                    End If
                Finally
                    mBusy -= 1
                End Try
                If mActiveCell IsNot value Then Activate(value.Row, value)
            End Set
        End Property

        ''' <summary>
        ''' Only EnterEditMode does anything here: every other action is ignored and gives False.
        ''' The real grid carries out its other actions, such as moving to the next or previous row
        ''' or cell, and toggling edit mode.
        ''' </summary>
        Public Function PerformAction(ByVal action As UltraGridAction, ByVal shift As Boolean, ByVal control As Boolean) As Boolean
            If action = UltraGridAction.EnterEditMode AndAlso View.CurrentCell IsNot Nothing Then
                View.Focus()
                Return View.IsCurrentCellInEditMode OrElse View.BeginEdit(True)
            End If
            Return False
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            mInitializing = True
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            mInitializing = False
            Bind(False)
        End Sub

        Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
            MyBase.OnBindingContextChanged(e)
            Bind(False)
        End Sub

        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            Bind(False)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            EnsureBound()
        End Sub

        ' ---- binding ----

        ' Binds if not done yet, and catches up with the list when it changed before this grid
        ' heard of it (another grid's InitializeRow may read this grid's rows first).
        Friend Sub EnsureBound()
            If Not mBound Then Bind(True)
            If mList IsNot Nothing AndAlso mList.Count <> RowList.Count Then SyncRows()
        End Sub

        ' force: bind even when no BindingContext is reachable yet (a private one is used).
        Private Sub Bind(ByVal force As Boolean)
            If mInitializing AndAlso Not force Then Return
            Dim cm As CurrencyManager = Nothing
            If mDataSource IsNot Nothing Then
                Dim bc As BindingContext = BindingContext
                If bc Is Nothing Then
                    If Not force Then Return
                    bc = New BindingContext()
                End If
                Dim source As Object = mDataSource
                Dim member As String = mDataMember
                ' A BindingSource over a whole DataSet shows a table of that DataSet, as the DataSet would.
                Dim bs As BindingSource = TryCast(source, BindingSource)
                If bs IsNot Nothing AndAlso member = "" AndAlso TypeOf bs.DataSource Is DataSet AndAlso String.IsNullOrEmpty(bs.DataMember) Then source = bs.DataSource
                Dim ds As DataSet = TryCast(source, DataSet)
                If ds IsNot Nothing AndAlso member = "" Then
                    If mLayout.Bands.Count > 0 AndAlso ds.Tables.Contains(mLayout.Bands(0).Key) Then
                        member = mLayout.Bands(0).Key
                    ElseIf ds.Tables.Count > 0 Then
                        member = ds.Tables(0).TableName
                    End If
                End If
                cm = CType(bc(source, member), CurrencyManager)
            End If
            If mBound AndAlso cm Is mManager AndAlso View.ColumnCount > 0 Then Return

            If mManager IsNot Nothing Then RemoveHandler mManager.PositionChanged, AddressOf OnPositionChanged
            If TypeOf mList Is IBindingList Then RemoveHandler CType(mList, IBindingList).ListChanged, AddressOf OnListChanged
            mManager = cm
            mList = If(cm Is Nothing, Nothing, cm.List)
            If mManager IsNot Nothing Then AddHandler mManager.PositionChanged, AddressOf OnPositionChanged
            If TypeOf mList Is IBindingList Then AddHandler CType(mList, IBindingList).ListChanged, AddressOf OnListChanged
            mBound = True

            ' The band's columns are matched to the list's properties by name; the list's other
            ' properties become new columns, and band columns with no property stay unbound.
            Dim band As UltraGridBand = MainBand()
            For Each col As UltraGridColumn In band.Columns
                col.Prop = Nothing
            Next
            If mManager IsNot Nothing Then
                For Each pd As PropertyDescriptor In mManager.GetItemProperties()
                    ' In this stub, list-valued properties such as a DataSet relation's child rows
                    ' are dropped, so only one flat band of rows is ever shown. The real grid
                    ' shows each such property as a child band nested under its parent row.
                    If GetType(IBindingList).IsAssignableFrom(pd.PropertyType) Then Continue For
                    Dim col As UltraGridColumn = band.Columns.Find(pd.Name)
                    If col Is Nothing Then
                        col = New UltraGridColumn(pd.Name)
                        band.Columns.Add(col)
                    End If
                    col.Prop = pd
                Next
            End If
            BuildColumns()
            If mDataSource IsNot Nothing Then RaiseEvent InitializeLayout(Me, New InitializeLayoutEventArgs(mLayout))
            SyncRows()
        End Sub

        Friend Function MainBand() As UltraGridBand
            If mLayout.Bands.Count = 0 Then mLayout.Bands.Add(New UltraGridBand("", -1))
            Return mLayout.Bands(0)
        End Function

        Private Shared Function KeyOf(ByVal item As Object) As Object
            Dim drv As DataRowView = TryCast(item, DataRowView)
            If drv IsNot Nothing Then Return drv.Row
            Return item
        End Function

        ' Makes the rows match the list again, keeping the row objects (Tag, Appearance, unbound
        ' values) of items still there, and raises InitializeRow for the new ones.
        Private Sub SyncRows()
            Dim old As New Dictionary(Of Object, UltraGridRow)
            For Each r As UltraGridRow In RowList
                Dim k As Object = KeyOf(r.ListObject)
                If k IsNot Nothing AndAlso Not old.ContainsKey(k) Then old.Add(k, r)
            Next
            RowList.Clear()
            If mList IsNot Nothing Then
                For i As Integer = 0 To mList.Count - 1
                    Dim item As Object = mList(i)
                    Dim r As UltraGridRow = Nothing
                    Dim k As Object = KeyOf(item)
                    If k Is Nothing OrElse Not old.TryGetValue(k, r) Then r = New UltraGridRow(Me, item)
                    If k IsNot Nothing Then old.Remove(k)
                    r.ListObject = item
                    r.mIndex = i
                    RowList.Add(r)
                Next
            End If
            mBusy += 1
            Try
                If View.ColumnCount > 0 AndAlso View.RowCount <> RowList.Count Then View.RowCount = RowList.Count
            Finally
                mBusy -= 1
            End Try
            RestoreCurrent()
            View.Invalidate()
            For Each r As UltraGridRow In RowList.ToArray()
                If Not r.Initialized Then RaiseInitializeRow(r, False)
            Next
            UpdateSummaries()
        End Sub

        ' The band's summaries (sums of a column) shown in a footer line under the rows.
        Private Sub UpdateSummaries()
            If mLayout.Bands.Count = 0 Then Return
            Dim band As UltraGridBand = mLayout.Bands(0)
            mFooter.Visible = band.Summaries.Count > 0
            If band.Summaries.Count = 0 Then Return
            Dim parts As New List(Of String)
            ' Each summary is computed here as a plain sum of the column's numeric values,
            ' whatever kind of summary it was set up as. The real grid also computes averages,
            ' counts, minimums and maximums from its SummaryType.
            For Each sum As SummarySettings In band.Summaries
                Dim col As UltraGridColumn = band.Columns.Find(sum.SourceColumnKey)
                If col Is Nothing Then Continue For
                Dim total As Double = 0
                For Each r As UltraGridRow In RowList
                    Dim v As Object = CellValue(r, col)
                    If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso IsNumeric(v) Then total += CDbl(v)
                Next
                parts.Add(String.Format(sum.DisplayFormat, total))
            Next
            mFooter.Text = (band.SummaryFooterCaption & " " & String.Join("   ", parts)).Trim()
        End Sub

        Friend Sub RaiseInitializeRow(ByVal r As UltraGridRow, ByVal reInitialize As Boolean)
            If r.InInitialize Then Return
            r.InInitialize = True
            r.Initialized = True
            Try
                RaiseEvent InitializeRow(Me, New InitializeRowEventArgs(r, reInitialize))
            Finally
                r.InInitialize = False
            End Try
            InvalidateRow(r.Index)
        End Sub

        Private Sub OnListChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            Select Case e.ListChangedType
                Case ListChangedType.ItemChanged
                    If e.NewIndex >= 0 AndAlso e.NewIndex < RowList.Count AndAlso e.NewIndex < mList.Count AndAlso
                       KeyOf(RowList(e.NewIndex).ListObject) Is KeyOf(mList(e.NewIndex)) Then
                        RaiseInitializeRow(RowList(e.NewIndex), True)
                        UpdateSummaries()
                    Else
                        SyncRows()
                    End If
                Case ListChangedType.PropertyDescriptorAdded, ListChangedType.PropertyDescriptorChanged, ListChangedType.PropertyDescriptorDeleted
                    mBound = False
                    mManager = Nothing
                    Bind(True)
                Case Else
                    SyncRows()
            End Select
        End Sub

        Private Sub OnPositionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If mBusy > 0 Then Return
            Dim p As Integer = mManager.Position
            If p >= 0 AndAlso p < RowList.Count AndAlso mActiveRow IsNot RowList(p) Then ActiveRow = RowList(p)
        End Sub

        Friend Function ReadBound(ByVal row As UltraGridRow, ByVal col As UltraGridColumn) As Object
            Dim drv As DataRowView = TryCast(row.ListObject, DataRowView)
            If drv IsNot Nothing Then
                If drv.Row.RowState = DataRowState.Deleted Then Return DBNull.Value
                Return drv.Row(col.Prop.Name)
            End If
            Return col.Prop.GetValue(row.ListObject)
        End Function

        Friend Sub WriteBound(ByVal row As UltraGridRow, ByVal col As UltraGridColumn, ByVal value As Object)
            value = ToType(value, col.Prop.PropertyType)
            If Object.Equals(ReadBound(row, col), value) Then Return
            Dim drv As DataRowView = TryCast(row.ListObject, DataRowView)
            If drv IsNot Nothing Then
                drv.Row(col.Prop.Name) = value
            Else
                col.Prop.SetValue(row.ListObject, value)
            End If
        End Sub

        ' Nothing and blank text become DBNull; other values are converted to the column's type.
        Private Shared Function ToType(ByVal value As Object, ByVal t As Type) As Object
            If value Is Nothing Then Return DBNull.Value
            If TypeOf value Is DBNull OrElse t Is GetType(Object) OrElse t.IsInstanceOfType(value) Then Return value
            If TypeOf value Is String AndAlso CStr(value).Trim() = "" Then Return DBNull.Value
            Try
                Return Convert.ChangeType(value, If(Nullable.GetUnderlyingType(t), t), Globalization.CultureInfo.CurrentCulture)
            Catch ex As Exception
                Return value
            End Try
        End Function

        Friend Sub AddNewRow()
            EnsureBound()
            If mManager Is Nothing Then Return
            mManager.AddNew()
            If RowList.Count <> mList.Count Then SyncRows()
            Dim p As Integer = mManager.Position
            If p < 0 OrElse p >= RowList.Count Then p = RowList.Count - 1
            If p >= 0 Then ActiveRow = RowList(p)
        End Sub

        Friend Sub DeleteRow(ByVal r As UltraGridRow)
            Dim drv As DataRowView = TryCast(r.ListObject, DataRowView)
            If drv IsNot Nothing Then
                drv.Delete()
            ElseIf mList IsNot Nothing Then
                mList.Remove(r.ListObject)
            End If
            If RowList.Contains(r) AndAlso Not (TypeOf mList Is IBindingList) Then SyncRows()
        End Sub

        ' ---- the DataGridView that shows the grid ----

        ' Makes a cell of the view current (colIndex: a view column; a hidden one is replaced by the first shown).
        Private Sub SetCurrent(ByVal rowIndex As Integer, ByVal colIndex As Integer)
            If rowIndex < 0 OrElse rowIndex >= View.RowCount Then Return
            If colIndex < 0 OrElse colIndex >= View.ColumnCount OrElse Not View.Columns(colIndex).Visible Then
                colIndex = -1
                For Each dc As DataGridViewColumn In View.Columns
                    If dc.Visible Then
                        colIndex = dc.Index
                        Exit For
                    End If
                Next
                If colIndex < 0 Then Return
            End If
            Try
                View.CurrentCell = View(colIndex, rowIndex)
            Catch ex As InvalidOperationException
            ' Mono's view makes the cell current, then fails to scroll to it where no whole row fits under the headers.
            Catch ex As ArgumentOutOfRangeException
            End Try
        End Sub

        ' The real grid draws the border line between two rows once, and counts it in the height of each.
        Friend Function RowHeight(ByVal index As Integer) As Integer
            If index >= 0 AndAlso index < View.RowCount Then Return View.Rows(index).Height + 1
            Return View.RowTemplate.Height + 1
        End Function

        ' Rows and the header row as high as the real grid's: the font's line, CellPadding above and below it,
        ' 2 px of margin on each side and a border line; but Mono's view draws no text in a row under 18 px,
        ' nor in a first row under 19 px where no header row stands above it.
        Private Sub SizeRows()
            Dim h As Integer = Math.Max(If(View.ColumnHeadersVisible, 18, 19), Font.Height + 2 * Math.Max(0, mLayout.Override.CellPadding) + 5)
            View.RowTemplate.Height = h
            View.ColumnHeadersHeight = h
        End Sub

        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e)
            SizeRows()
        End Sub

        Friend Sub InvalidateRow(ByVal index As Integer)
            If index >= 0 AndAlso index < View.RowCount Then View.InvalidateRow(index)
        End Sub

        ' Shows a value set from code, also in the cell being edited.
        Friend Sub CellValueChanged(ByVal cell As UltraGridCell)
            Dim cc As DataGridViewCell = View.CurrentCell
            If cc IsNot Nothing AndAlso Not mPushing AndAlso View.IsCurrentCellInEditMode AndAlso cc.RowIndex = cell.Row.Index AndAlso ColumnAt(cc.ColumnIndex) Is cell.Column Then
                View.RefreshEdit()
            End If
            InvalidateRow(cell.Row.Index)
        End Sub

        Friend Sub ColumnChanged(ByVal col As UltraGridColumn, ByVal rebuild As Boolean)
            If View.ColumnCount = 0 Then Return
            If rebuild Then BuildColumns() Else UpdateColumns()
            View.Invalidate()
        End Sub

        ' Makes one DataGridView column per band column, in display order (Header.VisiblePosition).
        Private Sub BuildColumns()
            Dim band As UltraGridBand = MainBand()
            mBusy += 1
            Try
                View.Columns.Clear()
                mViewColumns.Clear()
                For Each col As UltraGridColumn In band.Columns
                    mViewColumns.Add(col)
                Next
                mViewColumns.Sort(Function(a, b)
                                      Dim pa As Integer = If(a.Header.VisiblePosition < 0, a.Index, a.Header.VisiblePosition)
                                      Dim pb As Integer = If(b.Header.VisiblePosition < 0, b.Index, b.Header.VisiblePosition)
                                      If pa <> pb Then Return pa.CompareTo(pb)
                                      Return a.Index.CompareTo(b.Index)
                                  End Function)
                For Each col As UltraGridColumn In mViewColumns
                    col.ViewIndex = View.ColumnCount
                    Dim t As Type = If(col.Prop IsNot Nothing, col.Prop.PropertyType, col.DataType)
                    Dim dc As DataGridViewColumn
                    Dim items As List(Of Object) = If(col.Style = ColumnStyle.DropDownList, ValueListItems(col), Nothing)
                    If col.Style = ColumnStyle.CheckBox OrElse t Is GetType(Boolean) Then
                        dc = New DataGridViewCheckBoxColumn()
                    ElseIf items IsNot Nothing Then
                        Dim combo As New DataGridViewComboBoxColumn()
                        combo.Items.AddRange(items.ToArray())
                        combo.DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton
                        dc = combo
                    Else
                        dc = New DataGridViewTextBoxColumn()
                    End If
                    If t IsNot Nothing AndAlso t IsNot GetType(Byte()) Then dc.ValueType = t
                    dc.Name = col.Key
                    dc.SortMode = DataGridViewColumnSortMode.NotSortable
                    View.Columns.Add(dc)
                Next
                If View.ColumnCount > 0 Then View.RowCount = RowList.Count
            Finally
                mBusy -= 1
            End Try
            UpdateColumns()
            RestoreCurrent()
        End Sub

        ' The values of a drop-down list column: the first column of its UltraDropDown's rows.
        Private Function ValueListItems(ByVal col As UltraGridColumn) As List(Of Object)
            Dim source As Object = col.ValueList
            If TypeOf source Is String Then
                Dim f As Form = FindForm()
                If f Is Nothing Then Return Nothing
                Dim found() As Control = f.Controls.Find(CStr(source), True)
                source = If(found.Length > 0, found(0), Nothing)
            End If
            Dim dd As UltraGridBase = TryCast(source, UltraGridBase)
            If dd Is Nothing Then Return Nothing
            Dim items As New List(Of Object)
            For Each r As UltraGridRow In dd.Rows
                ' In this stub, the drop-down's ValueMember and DisplayMember are not consulted:
                ' only the first column's distinct non-null values are offered. The real
                ' UltraDropDown stores the ValueMember column's value and shows the DisplayMember
                ' column's text.
                Dim v As Object = r.Cells(0).Value
                If v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso Not items.Contains(v) Then items.Add(v)
            Next
            Return items
        End Function

        ' Width, caption, hidden and read-only of the columns, kept in step with the band.
        Private Sub UpdateColumns()
            If mLayout.Bands.Count = 0 Then Return
            Dim band As UltraGridBand = mLayout.Bands(0)
            If View.ColumnCount <> band.Columns.Count Then Return
            mBusy += 1
            Try
                For Each col As UltraGridColumn In band.Columns
                    If col.ViewIndex < 0 OrElse col.ViewIndex >= View.ColumnCount Then Continue For
                    Dim dc As DataGridViewColumn = View.Columns(col.ViewIndex)
                    Dim g As UltraGridGroup = col.Group
                    ' A grouped column is headed by its group's caption (the group kept as the Tag, for OnCellPainting),
                    ' or by its own caption where column headers show one.
                    dc.Tag = If(g Is Nothing OrElse (band.ColHeadersVisible AndAlso col.Header.Caption <> ""), Nothing, g)
                    dc.HeaderText = If(dc.Tag Is Nothing, col.Header.Caption, If(g.Header.Caption, g.Key))
                    dc.Width = Math.Max(col.Width, 5)
                    ' Where the band has groups, only the columns of its groups are laid out.
                    dc.Visible = Not col.Hidden AndAlso (g IsNot Nothing OrElse band.Groups.Count = 0)
                    dc.ReadOnly = View.ReadOnly OrElse col.CellActivation <> Activation.AllowEdit
                Next
            Finally
                mBusy -= 1
            End Try
        End Sub

        ' Click action, editing, selection, row selectors, headers and scrollbars on the view.
        Friend Sub ApplySettings()
            Dim layoutOverride As UltraGridOverride = mLayout.Override
            Dim bandOverride As UltraGridOverride = If(mLayout.Bands.Count > 0, mLayout.Bands(0).Override, Nothing)
            Dim action As CellClickAction = layoutOverride.CellClickAction
            Dim allowUpdate As DefaultableBoolean = layoutOverride.AllowUpdate
            Dim rowSelectors As DefaultableBoolean = layoutOverride.RowSelectors
            Dim selectType As SelectType
            If bandOverride IsNot Nothing Then
                If bandOverride.CellClickAction <> CellClickAction.Default Then action = bandOverride.CellClickAction
                If bandOverride.AllowUpdate <> DefaultableBoolean.Default Then allowUpdate = bandOverride.AllowUpdate
                If bandOverride.RowSelectors <> DefaultableBoolean.Default Then rowSelectors = bandOverride.RowSelectors
            End If
            If action = CellClickAction.RowSelect Then
                selectType = If(bandOverride IsNot Nothing AndAlso bandOverride.SelectTypeRow <> SelectType.Default, bandOverride.SelectTypeRow, layoutOverride.SelectTypeRow)
            Else
                selectType = If(bandOverride IsNot Nothing AndAlso bandOverride.SelectTypeCell <> SelectType.Default, bandOverride.SelectTypeCell, layoutOverride.SelectTypeCell)
            End If
            Dim editable As Boolean = action <> CellClickAction.RowSelect AndAlso action <> CellClickAction.CellSelect AndAlso allowUpdate <> DefaultableBoolean.False
            mBusy += 1
            Try
                View.ReadOnly = Not editable
                View.EditMode = If(editable, DataGridViewEditMode.EditOnKeystrokeOrF2, DataGridViewEditMode.EditProgrammatically)
                mSelectText = action = CellClickAction.EditAndSelectText
                Dim mode As DataGridViewSelectionMode = If(action = CellClickAction.RowSelect, DataGridViewSelectionMode.FullRowSelect, DataGridViewSelectionMode.CellSelect)
                If View.SelectionMode <> mode Then View.SelectionMode = mode
                View.MultiSelect = selectType <> SelectType.Single
                View.RowHeadersVisible = rowSelectors = DefaultableBoolean.True
                ' The group captions show even where the column headers do not.
                View.ColumnHeadersVisible = mLayout.Bands.Count = 0 OrElse mLayout.Bands(0).ColHeadersVisible OrElse mLayout.Bands(0).Groups.Count > 0
                ' Without headers Mono's view would take clicks near a cell's edge as column sizing.
                View.AllowUserToResizeColumns = View.ColumnHeadersVisible
                Select Case mLayout.Scrollbars
                    Case Scrollbars.None : View.ScrollBars = System.Windows.Forms.ScrollBars.None
                    Case Scrollbars.Horizontal : View.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
                    Case Scrollbars.Vertical : View.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
                    Case Else : View.ScrollBars = System.Windows.Forms.ScrollBars.Both
                End Select
                If mLayout.Appearance IsNot Nothing AndAlso mLayout.Appearance.BackColor <> Color.Empty Then View.BackgroundColor = mLayout.Appearance.BackColor
            Finally
                mBusy -= 1
            End Try
            SizeRows()
            UpdateColumns()
        End Sub

        Private Function CellValue(ByVal row As UltraGridRow, ByVal col As UltraGridColumn) As Object
            If col.Prop IsNot Nothing AndAlso row.ListObject IsNot Nothing Then Return ReadBound(row, col)
            Dim c As UltraGridCell = row.Cells.Existing(col)
            Return If(c Is Nothing, col.DefaultCellValue, c.Value)
        End Function

        ' The band column shown by a view column.
        Friend Function ColumnAt(ByVal viewIndex As Integer) As UltraGridColumn
            If viewIndex < 0 OrElse viewIndex >= mViewColumns.Count OrElse View.ColumnCount <> mViewColumns.Count Then Return Nothing
            Return mViewColumns(viewIndex)
        End Function

        Private Sub OnCellValueNeeded(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            Dim col As UltraGridColumn = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= RowList.Count Then Return
            e.Value = CellValue(RowList(e.RowIndex), col)
        End Sub

        Private Sub OnCellValuePushed(ByVal sender As Object, ByVal e As DataGridViewCellValueEventArgs)
            Dim col As UltraGridColumn = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= RowList.Count Then Return
            mPushing = True
            Try
                RowList(e.RowIndex).Cells.GetCell(col).Value = e.Value
            Finally
                mPushing = False
            End Try
        End Sub

        Private Sub OnDirtyStateChanged(ByVal sender As Object, ByVal e As EventArgs)
            If View.IsCurrentCellDirty AndAlso TypeOf View.CurrentCell Is DataGridViewCheckBoxCell Then
                View.CommitEdit(DataGridViewDataErrorContexts.Commit)
            End If
        End Sub

        ' The first colour set among the appearances given, else Color.Empty.
        Private Shared Function FirstColor(ByVal fore As Boolean, ByVal ParamArray list() As Appearance) As Color
            For Each a As Appearance In list
                If a Is Nothing Then Continue For
                Dim c As Color = If(fore, a.ForeColor, a.BackColor)
                If c <> Color.Empty Then Return c
            Next
            Return Color.Empty
        End Function

        ' A group's caption heads its columns once, drawn across them, where it heads more than one.
        Private Sub OnCellPainting(ByVal sender As Object, ByVal e As DataGridViewCellPaintingEventArgs)
            If e.RowIndex <> -1 OrElse e.ColumnIndex < 0 OrElse View.Columns(e.ColumnIndex).Tag Is Nothing Then Return
            Dim span As Rectangle = e.CellBounds
            For Each other As DataGridViewColumn In View.Columns
                Dim r As Rectangle = View.GetCellDisplayRectangle(other.Index, -1, False)
                If r.Width > 0 AndAlso other.Tag Is View.Columns(e.ColumnIndex).Tag Then span = Rectangle.Union(span, r)
            Next
            If span.Width = e.CellBounds.Width Then Return
            e.PaintBackground(e.CellBounds, False)
            Dim state As Drawing2D.GraphicsState = e.Graphics.Save()
            e.Graphics.SetClip(e.CellBounds)
            TextRenderer.DrawText(e.Graphics, CStr(e.Value), e.CellStyle.Font, span, e.CellStyle.ForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            e.Graphics.Restore(state)
            e.Handled = True
        End Sub

        ' Shows the cell, row and column appearances and the column's Format.
        Private Sub OnCellFormatting(ByVal sender As Object, ByVal e As DataGridViewCellFormattingEventArgs)
            Dim col As UltraGridColumn = ColumnAt(e.ColumnIndex)
            If col Is Nothing OrElse e.RowIndex < 0 OrElse e.RowIndex >= RowList.Count Then Return
            Dim row As UltraGridRow = RowList(e.RowIndex)
            Dim cell As UltraGridCell = row.Cells.Existing(col)
            Dim cellLook As Appearance = If(cell IsNot Nothing AndAlso cell.HasAppearance, cell.Appearance, Nothing)
            Dim rowLook As Appearance = If(row.HasAppearance, row.Appearance, Nothing)
            Dim bandOverride As UltraGridOverride = col.Band.Override
            Dim lo As UltraGridOverride = mLayout.Override
            Dim back As Color = FirstColor(False, cellLook, rowLook, col.CellAppearance, bandOverride.CellAppearance, lo.CellAppearance, lo.RowAppearance)
            Dim fore As Color = FirstColor(True, cellLook, rowLook, col.CellAppearance, bandOverride.CellAppearance, lo.CellAppearance, lo.RowAppearance)
            If back <> Color.Empty Then e.CellStyle.BackColor = back
            If fore <> Color.Empty Then e.CellStyle.ForeColor = fore
            Dim active As Boolean = mActiveCell IsNot Nothing AndAlso mActiveCell.Row Is row AndAlso mActiveCell.Column Is col
            Dim selBack As Color = If(active, FirstColor(False, bandOverride.ActiveCellAppearance, lo.ActiveCellAppearance), FirstColor(False, bandOverride.SelectedCellAppearance, lo.SelectedCellAppearance))
            Dim selFore As Color = If(active, FirstColor(True, bandOverride.ActiveCellAppearance, lo.ActiveCellAppearance), FirstColor(True, bandOverride.SelectedCellAppearance, lo.SelectedCellAppearance))
            ' A transparent highlight lets the cell's own colour show.
            If selBack = Color.Transparent Then selBack = e.CellStyle.BackColor
            If selFore = Color.Transparent Then selFore = e.CellStyle.ForeColor
            If selBack <> Color.Empty Then e.CellStyle.SelectionBackColor = selBack
            If selFore <> Color.Empty Then e.CellStyle.SelectionForeColor = selFore
            Dim align As HAlign = HAlign.Default
            For Each a As Appearance In New Appearance() {cellLook, col.CellAppearance}
                If a IsNot Nothing AndAlso a.TextHAlign <> HAlign.Default Then
                    align = a.TextHAlign
                    Exit For
                End If
            Next
            Select Case align
                Case HAlign.Center : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                Case HAlign.Right : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                Case HAlign.Left : e.CellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            End Select
            If TypeOf View.Columns(e.ColumnIndex) Is DataGridViewTextBoxColumn Then
                If TypeOf e.Value Is Byte() Then
                    e.Value = ""
                    e.FormattingApplied = True
                ElseIf Not String.IsNullOrEmpty(col.Format) AndAlso TypeOf e.Value Is IFormattable Then
                    e.Value = CType(e.Value, IFormattable).ToString(col.Format, Globalization.CultureInfo.CurrentCulture)
                    e.FormattingApplied = True
                End If
            End If
        End Sub

        ' Keeps ActiveRow and ActiveCell in step with the cell the user makes current.
        Private Sub OnCurrentCellChanged(ByVal sender As Object, ByVal e As EventArgs)
            If mBusy > 0 Then Return
            Dim cc As DataGridViewCell = View.CurrentCell
            If cc Is Nothing OrElse cc.RowIndex < 0 OrElse cc.RowIndex >= RowList.Count Then Return
            Dim col As UltraGridColumn = ColumnAt(cc.ColumnIndex)
            If col Is Nothing Then Return
            Dim row As UltraGridRow = RowList(cc.RowIndex)
            Activate(row, row.Cells.GetCell(col))
        End Sub

        ' Makes row (and cell, when given) active, raising the activate events, and moves the
        ' CurrencyManager to the row.
        Private Sub Activate(ByVal row As UltraGridRow, ByVal cell As UltraGridCell)
            If row IsNot mActiveRow Then
                RaiseEvent BeforeRowActivate(Me, New RowEventArgs(row))
                mActiveRow = row
                If cell Is Nothing OrElse (mActiveCell IsNot Nothing AndAlso mActiveCell.Row IsNot row) Then mActiveCell = Nothing
                If mManager IsNot Nothing AndAlso row.Index < mManager.Count AndAlso mManager.Position <> row.Index Then
                    mBusy += 1
                    Try
                        mManager.Position = row.Index
                    Finally
                        mBusy -= 1
                    End Try
                End If
                RaiseEvent AfterRowActivate(Me, EventArgs.Empty)
            End If
            If cell IsNot Nothing AndAlso cell IsNot mActiveCell Then
                RaiseEvent BeforeCellActivate(Me, New CancelableCellEventArgs(cell))
                mActiveCell = cell
                RaiseEvent AfterCellActivate(Me, EventArgs.Empty)
            End If
            View.Invalidate()
        End Sub

        ' After the rows or columns were made again, shows the active cell as current again (or
        ' none, so that the view does not make a row active on its own).
        Private Sub RestoreCurrent()
            If mActiveRow IsNot Nothing AndAlso Not RowList.Contains(mActiveRow) Then
                mActiveRow = Nothing
                mActiveCell = Nothing
            End If
            mBusy += 1
            Try
                If mActiveRow Is Nothing Then
                    View.CurrentCell = Nothing
                Else
                    SetCurrent(mActiveRow.Index, If(mActiveCell IsNot Nothing, mActiveCell.Column.ViewIndex, -1))
                End If
            Catch ex As InvalidOperationException
            Finally
                mBusy -= 1
            End Try
        End Sub

        Private Sub OnSelectionChanged(ByVal sender As Object, ByVal e As EventArgs)
            If mBusy > 0 Then Return
            Dim kind As Type = If(View.SelectionMode = DataGridViewSelectionMode.FullRowSelect, GetType(UltraGridRow), GetType(UltraGridCell))
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs(kind))
            View.Invalidate()
        End Sub

        Private Sub OnViewMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            Dim hit As DataGridView.HitTestInfo = View.HitTest(e.X, e.Y)
            mDragStart = If(e.Button = MouseButtons.Left AndAlso hit.Type = DataGridViewHitTestType.Cell, New Point(hit.ColumnIndex, hit.RowIndex), New Point(-1, -1))
            mDragEnd = mDragStart
            OnMouseDown(e)
        End Sub

        ' Dragging over cells selects the block of cells from where the drag started.
        Private Sub OnViewMouseMove(ByVal sender As Object, ByVal e As MouseEventArgs)
            If e.Button <> MouseButtons.Left OrElse mDragStart.X < 0 OrElse Not View.MultiSelect OrElse
               View.SelectionMode <> DataGridViewSelectionMode.CellSelect OrElse View.IsCurrentCellInEditMode Then Return
            Dim hit As DataGridView.HitTestInfo = View.HitTest(e.X, e.Y)
            If hit.Type <> DataGridViewHitTestType.Cell Then Return
            Dim p As New Point(hit.ColumnIndex, hit.RowIndex)
            If p = mDragEnd Then Return
            mDragEnd = p
            mBusy += 1
            Try
                View.ClearSelection()
                For r As Integer = Math.Min(mDragStart.Y, p.Y) To Math.Max(mDragStart.Y, p.Y)
                    For c As Integer = Math.Min(mDragStart.X, p.X) To Math.Max(mDragStart.X, p.X)
                        If View.Columns(c).Visible Then View(c, r).Selected = True
                    Next
                Next
            Finally
                mBusy -= 1
            End Try
            OnSelectionChanged(Me, EventArgs.Empty)
        End Sub

        ' A click on an editable cell starts editing it.
        Private Sub OnCellClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso View.EditMode <> DataGridViewEditMode.EditProgrammatically AndAlso Not View.IsCurrentCellInEditMode Then
                View.BeginEdit(mSelectText)
            End If
        End Sub

        Private Sub OnCellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs)
            If e.RowIndex >= 0 AndAlso e.RowIndex < RowList.Count Then
                RaiseEvent DoubleClickRow(Me, New DoubleClickRowEventArgs(RowList(e.RowIndex)))
            End If
        End Sub
    End Class

    Public Class UltraGrid
        Inherits UltraGridBase
    End Class

    ' A grid used as the list of a drop-down column (its first column gives the values).
    Public Class UltraDropDown
        Inherits UltraGridBase
    End Class

End Namespace
