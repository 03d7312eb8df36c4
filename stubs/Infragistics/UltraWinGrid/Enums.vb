' Stand-in for the Infragistics grid (Infragistics.Win.UltraWinGrid): its enums and event args,
' written from BabyMonitor's callers. Only the names the callers use.

Namespace Infragistics.Win.UltraWinGrid

    Public Enum Activation
        AllowEdit = 0
        ActivateOnly
        NoEdit
        Disabled
    End Enum

    Public Enum CellClickAction
        [Default] = 0
        Edit
        EditAndSelectText
        RowSelect
        CellSelect
    End Enum

    Public Enum SelectType
        [Default] = 0
        None
        [Single]
        Extended
    End Enum

    Public Enum HeaderClickAction
        [Default] = 0
        [Select]
        SortMulti
    End Enum

    Public Enum LabelPosition
        [Default] = 0
        None
        LabelOnly
        Left
    End Enum

    Public Enum ColumnStyle
        [Default] = 0
        CheckBox
        DateTimeWithSpin
        DropDownList
    End Enum

    Public Enum Scrollbars
        [Default] = 0
        None
        Horizontal
        Vertical
        Both
        Automatic
    End Enum

    Public Enum ScrollBounds
        ScrollToLastItem = 0
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        [Default] = 0
        Immediate
    End Enum

    Public Enum ViewStyle
        [Default] = 0
        SingleBand
    End Enum

    Public Enum ViewStyleBand
        [Default] = 0
        OutlookGroupBy
    End Enum

    Public Enum RowLayoutSizing
        [Default] = 0
        None
        Horizontal
    End Enum

    Public Enum HeaderPlacement
        [Default] = 0
        FixedOnTop
        OncePerGroupedRowIsland
    End Enum

    Public Enum AllowMultiCellOperation
        [Default] = 0
        None
    End Enum

    Public Enum AllowAddNew
        [Default] = 0
        No
        Yes
    End Enum

    Public Enum AllowColMoving
        [Default] = 0
        NotAllowed
    End Enum

    Public Enum AllowColSizing
        [Default] = 0
        None
    End Enum

    Public Enum AllowGroupMoving
        [Default] = 0
        NotAllowed
    End Enum

    Public Enum AllowGroupSwapping
        [Default] = 0
        NotAllowed
    End Enum

    Public Enum CellDisplayStyle
        [Default] = 0
        FullEditorDisplay
    End Enum

    Public Enum SortIndicator
        None = 0
        Ascending
        Descending
    End Enum

    Public Enum SummaryType
        Sum = 0
    End Enum

    Public Enum SummaryPosition
        UseSummaryPositionColumn = 0
    End Enum

    Public Enum UltraGridAction
        EnterEditMode = 0
    End Enum

    ' What Rows.Refresh does besides repainting: 1 raises InitializeRow for every row again.
    Public Enum RefreshRow
        RefreshDisplay = 0
        FireInitializeRow = 1
    End Enum

    Public Class InitializeRowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal row As UltraGridRow, ByVal reInitialize As Boolean)
            Me.Row = row
            Me.ReInitialize = reInitialize
        End Sub
        Public ReadOnly Property Row As UltraGridRow
        Public ReadOnly Property ReInitialize As Boolean
    End Class

    Public Class RowEventArgs
        Inherits EventArgs
        Public Sub New(ByVal row As UltraGridRow)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As UltraGridRow
    End Class

    Public Class DoubleClickRowEventArgs
        Inherits RowEventArgs
        Public Sub New(ByVal row As UltraGridRow)
            MyBase.New(row)
        End Sub
    End Class

    Public Class CancelableRowEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(ByVal row As UltraGridRow)
            Me.Row = row
        End Sub
        Public ReadOnly Property Row As UltraGridRow
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public Sub New(ByVal cell As UltraGridCell)
            Me.Cell = cell
        End Sub
        Public ReadOnly Property Cell As UltraGridCell
    End Class

    Public Class CancelableCellEventArgs
        Inherits System.ComponentModel.CancelEventArgs
        Public Sub New(ByVal cell As UltraGridCell)
            Me.Cell = cell
        End Sub
        Public ReadOnly Property Cell As UltraGridCell
    End Class

    Public Class InitializeLayoutEventArgs
        Inherits EventArgs
        Public Sub New(ByVal layout As UltraGridLayout)
            Me.Layout = layout
        End Sub
        Public ReadOnly Property Layout As UltraGridLayout
    End Class

    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs
        Public Sub New(ByVal type As Type)
            Me.Type = type
        End Sub
        ' UltraGridCell or UltraGridRow: what kind of selection changed.
        Public ReadOnly Property Type As Type
    End Class

End Namespace
