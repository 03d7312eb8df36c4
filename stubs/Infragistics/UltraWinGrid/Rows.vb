' Stand-in for the Infragistics grid (Infragistics.Win.UltraWinGrid): rows, cells and the
' selection, written from BabyMonitor's callers. A bound cell reads and writes its row of the
' data source; an unbound cell keeps its own value. Tag and Appearance stay with the row.
Imports System.Data
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

    Public Class RowsCollection
        Implements IEnumerable
        Private ReadOnly mGrid As UltraGridBase

        Friend Sub New(ByVal grid As UltraGridBase)
            mGrid = grid
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mGrid.RowList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridRow
            Get
                Return mGrid.RowList(index)
            End Get
        End Property

        Public ReadOnly Property Band As UltraGridBand
            Get
                Return mGrid.MainBand()
            End Get
        End Property

        ' Repaints the rows; FireInitializeRow (1) raises InitializeRow for each row again.
        Public Sub Refresh(Optional ByVal action As RefreshRow = RefreshRow.RefreshDisplay)
            If action = RefreshRow.FireInitializeRow Then
                For Each r As UltraGridRow In mGrid.RowList.ToArray()
                    mGrid.RaiseInitializeRow(r, True)
                Next
            End If
            mGrid.View.Invalidate()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mGrid.RowList.GetEnumerator()
        End Function
    End Class

    ' A row or cell whose Appearance is made when first asked for; a change to it redraws its owner.
    Public MustInherit Class AppearanceHolder
        Private mAppearance As Appearance

        Friend ReadOnly Property HasAppearance As Boolean
            Get
                Return mAppearance IsNot Nothing
            End Get
        End Property

        Public Property Appearance As Appearance
            Get
                If mAppearance Is Nothing Then
                    mAppearance = New Appearance()
                    AddHandler mAppearance.Changed, AddressOf OnAppearanceChanged
                End If
                Return mAppearance
            End Get
            Set(ByVal value As Appearance)
                mAppearance = value
                If value IsNot Nothing Then AddHandler value.Changed, AddressOf OnAppearanceChanged
                Redraw()
            End Set
        End Property

        Private Sub OnAppearanceChanged(ByVal sender As Object, ByVal e As EventArgs)
            Redraw()
        End Sub

        Protected MustOverride Sub Redraw()
    End Class

    Public Class UltraGridRow
        Inherits AppearanceHolder
        Friend ReadOnly Grid As UltraGridBase
        ' The list item this row shows (a DataRowView for DataSet, DataTable and BindingSource).
        Friend ListObject As Object
        Friend mIndex As Integer
        Friend Initialized As Boolean
        Friend InInitialize As Boolean
        Private mCells As CellsCollection

        Friend Sub New(ByVal grid As UltraGridBase, ByVal item As Object)
            Me.Grid = grid
            ListObject = item
        End Sub

        Public ReadOnly Property Index As Integer
            Get
                Return mIndex
            End Get
        End Property

        Public ReadOnly Property Band As UltraGridBand
            Get
                ' Every row reports the grid's main band, unlike Infragistics, where a row of a
                ' child band reports that child band.
                Return Grid.MainBand()
            End Get
        End Property

        Public ReadOnly Property Cells As CellsCollection
            Get
                If mCells Is Nothing Then mCells = New CellsCollection(Me)
                Return mCells
            End Get
        End Property

        Protected Overrides Sub Redraw()
            Grid.InvalidateRow(mIndex)
        End Sub

        Public Property Tag As Object

        Public Property Height As Integer
            Get
                Return Grid.RowHeight(mIndex)
            End Get
            Set(ByVal value As Integer)
                If mIndex < Grid.View.Rows.Count Then Grid.View.Rows(mIndex).Height = value - 1
            End Set
        End Property

        ' With row selection, whether the row is selected; with cell selection, whether one of its
        ' cells is (and setting it leaves the cells alone).
        Public Property Selected As Boolean
            Get
                If mIndex >= Grid.View.Rows.Count Then Return False
                If Grid.View.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect Then Return Grid.View.Rows(mIndex).Selected
                For Each c As System.Windows.Forms.DataGridViewCell In Grid.View.Rows(mIndex).Cells
                    If c.Selected Then Return True
                Next
                Return False
            End Get
            Set(ByVal value As Boolean)
                If mIndex < Grid.View.Rows.Count AndAlso Grid.View.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect Then
                    Grid.View.Rows(mIndex).Selected = value
                End If
            End Set
        End Property

        Public Sub Activate()
            Grid.ActiveRow = Me
        End Sub

        ' Deletes the row from the bound data (a DataRow is marked deleted until the adapter's Update).
        Public Sub Delete()
            ' No confirmation is asked before the row goes. This differs from Infragistics, whose
            ' parameterless Delete shows a prompt to the user first.
            Grid.DeleteRow(Me)
        End Sub
    End Class

    Public Class CellsCollection
        Implements IEnumerable
        Private ReadOnly mRow As UltraGridRow
        Private mCells As New List(Of UltraGridCell)

        Friend Sub New(ByVal row As UltraGridRow)
            mRow = row
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mRow.Grid.MainBand().Columns.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridCell
            Get
                Return GetCell(mRow.Grid.MainBand().Columns(index))
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridCell
            Get
                Return GetCell(mRow.Grid.MainBand().Columns(key))
            End Get
        End Property

        Friend Function GetCell(ByVal column As UltraGridColumn) As UltraGridCell
            Dim c As UltraGridCell = Existing(column)
            If c Is Nothing Then
                c = New UltraGridCell(mRow, column)
                mCells.Add(c)
            End If
            Return c
        End Function

        ' The cell of that column if it was ever used, else Nothing.
        Friend Function Existing(ByVal column As UltraGridColumn) As UltraGridCell
            For Each c As UltraGridCell In mCells
                If c.Column Is column Then Return c
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Dim all As New List(Of UltraGridCell)
            For Each col As UltraGridColumn In mRow.Grid.MainBand().Columns
                all.Add(GetCell(col))
            Next
            Return all.GetEnumerator()
        End Function
    End Class

    Public Class UltraGridCell
        Inherits AppearanceHolder
        Private ReadOnly mRow As UltraGridRow
        Private ReadOnly mColumn As UltraGridColumn
        Private mValue As Object
        Private mHasValue As Boolean

        Friend Sub New(ByVal row As UltraGridRow, ByVal column As UltraGridColumn)
            mRow = row
            mColumn = column
        End Sub

        Public ReadOnly Property Row As UltraGridRow
            Get
                Return mRow
            End Get
        End Property

        Public ReadOnly Property Column As UltraGridColumn
            Get
                Return mColumn
            End Get
        End Property

        Public Property Tag As Object

        ' A bound cell reads and writes the data source; an unbound one keeps the value itself
        ' (starting from the column's DefaultCellValue).
        Public Property Value As Object
            Get
                If mColumn.Prop IsNot Nothing AndAlso mRow.ListObject IsNot Nothing Then
                    Return mRow.Grid.ReadBound(mRow, mColumn)
                End If
                If mHasValue Then Return mValue
                Return mColumn.DefaultCellValue
            End Get
            Set(ByVal value As Object)
                If mColumn.Prop IsNot Nothing AndAlso mRow.ListObject IsNot Nothing Then
                    mRow.Grid.WriteBound(mRow, mColumn, value)
                Else
                    mValue = value
                    mHasValue = True
                    ' As for a bound cell's change, the row is initialized again (not while its handler runs).
                    If mRow.Initialized Then mRow.Grid.RaiseInitializeRow(mRow, True)
                End If
                mRow.Grid.CellValueChanged(Me)
            End Set
        End Property

        Public ReadOnly Property Text As String
            Get
                ' The column's Format and NullText are ignored here. A null or DBNull value gives
                ' an empty string, and anything else gives its ToString. In Infragistics, Text is
                ' the text the cell displays, so Format and NullText do apply.
                Dim v As Object = Value
                If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
                Return v.ToString()
            End Get
        End Property

        Protected Overrides Sub Redraw()
            mRow.Grid.InvalidateRow(mRow.Index)
        End Sub

        Public Sub Activate()
            mRow.Grid.ActiveCell = Me
        End Sub
    End Class

    ' The selected rows and cells, read from what is selected on screen.
    Public Class Selected
        Private ReadOnly mGrid As UltraGridBase

        Friend Sub New(ByVal grid As UltraGridBase)
            mGrid = grid
        End Sub

        Public ReadOnly Property Rows As SelectedRowsCollection
            Get
                ' Each read builds a new snapshot of the rows selected at that moment. A
                ' collection kept in a variable does not follow later selection changes. In
                ' Infragistics, Selected.Rows is the grid's own collection and follows them.
                Return New SelectedRowsCollection(mGrid)
            End Get
        End Property

        Public ReadOnly Property Cells As SelectedCellsCollection
            Get
                Return New SelectedCellsCollection(mGrid)
            End Get
        End Property
    End Class

    ' The selected rows (with cell selection: the rows that hold selected cells).
    Public Class SelectedRowsCollection
        Implements IEnumerable
        Private ReadOnly mGrid As UltraGridBase
        Private ReadOnly mList As New List(Of UltraGridRow)

        Friend Sub New(ByVal grid As UltraGridBase)
            mGrid = grid
            For Each r As UltraGridRow In grid.RowList
                If r.Selected Then mList.Add(r)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridRow
            Get
                Return mList(index)
            End Get
        End Property

        ' Unselects the selected rows only; selected cells stay selected.
        Public Sub Clear()
            For Each r As UltraGridRow In mList
                r.Selected = False
            Next
            mList.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ' Selected cells in reading order: by row, then by column position on screen.
    Public Class SelectedCellsCollection
        Implements IEnumerable
        Private ReadOnly mGrid As UltraGridBase
        Private ReadOnly mList As New List(Of UltraGridCell)

        Friend Sub New(ByVal grid As UltraGridBase)
            mGrid = grid
            Dim found As New List(Of System.Windows.Forms.DataGridViewCell)
            ' With full-row selection the DataGridView also counts every cell of a selected row as
            ' selected, so a selected row puts all of its cells in this list. Infragistics keeps
            ' selected rows out of Selected.Cells.
            For Each c As System.Windows.Forms.DataGridViewCell In grid.View.SelectedCells
                If c.RowIndex >= 0 AndAlso c.RowIndex < grid.RowList.Count Then found.Add(c)
            Next
            found.Sort(Function(a, b)
                           If a.RowIndex <> b.RowIndex Then Return a.RowIndex.CompareTo(b.RowIndex)
                           Return a.ColumnIndex.CompareTo(b.ColumnIndex)
                       End Function)
            For Each c As System.Windows.Forms.DataGridViewCell In found
                Dim col As UltraGridColumn = grid.ColumnAt(c.ColumnIndex)
                If col IsNot Nothing Then mList.Add(grid.RowList(c.RowIndex).Cells.GetCell(col))
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridCell
            Get
                Return mList(index)
            End Get
        End Property

        Public Sub Clear()
            ' This unselects everything on screen, selected rows included. In Infragistics,
            ' clearing Selected.Cells leaves selected rows as they are.
            mGrid.View.ClearSelection()
            mList.Clear()
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

End Namespace
