' Stand-in for the Infragistics grid (Infragistics.Win.UltraWinGrid): the layout, override, band,
' column, group and summary types, written from BabyMonitor's callers. Settings the designer
' writes are kept; those that show (column width, caption, order, hidden, group, format, activation,
' style, click action, scrollbars) are passed to the grid, which draws them with a DataGridView.
Imports System.Drawing
Imports Infragistics.Win

Namespace Infragistics.Win.UltraWinGrid

    Public Class UltraGridLayout
        Friend Grid As UltraGridBase
        Private mScrollbars As Scrollbars

        Public Sub New()
            Bands = New BandsCollection(Me)
            Override = New UltraGridOverride(Me)
        End Sub

        Public ReadOnly Property Bands As BandsCollection
        ' The designer adds its bands through this.
        Public ReadOnly Property BandsSerializer As BandsCollection
            Get
                Return Bands
            End Get
        End Property
        Public ReadOnly Property Override As UltraGridOverride
        ''' <summary>
        ''' Unlike Scrollbars, these layout setters do not call Changed, so a new value does not
        ''' make the grid apply its settings again. In Infragistics the change shows at once; for
        ''' example, ViewStyleBand set to OutlookGroupBy shows the group-by box.
        ''' </summary>
        Public ReadOnly Property GroupByBox As New GroupByBox()
        Public Property Appearance As New Appearance()
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property ViewStyle As ViewStyle
        Public Property ViewStyleBand As ViewStyleBand

        Public Property Scrollbars As Scrollbars
            Get
                Return mScrollbars
            End Get
            Set(ByVal value As Scrollbars)
                mScrollbars = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Grid IsNot Nothing Then Grid.ApplySettings()
        End Sub
    End Class

    Public Class GroupByBox
        Public Property Appearance As New Appearance()
        Public Property BandLabelAppearance As New Appearance()
        Public Property PromptAppearance As New Appearance()
        Public Property BorderStyle As UIElementBorderStyle
        Public Property Hidden As Boolean
    End Class

    ' Settings of the layout or of one band; a band's setting wins over the layout's when set.
    Public Class UltraGridOverride
        Friend Layout As UltraGridLayout
        Private mCellClickAction As CellClickAction
        Private mAllowUpdate As DefaultableBoolean
        Private mRowSelectors As DefaultableBoolean

        Friend Sub New(ByVal layout As UltraGridLayout)
            Me.Layout = layout
        End Sub

        Public Property CellClickAction As CellClickAction
            Get
                Return mCellClickAction
            End Get
            Set(ByVal value As CellClickAction)
                mCellClickAction = value
                If Layout IsNot Nothing Then Layout.Changed()
            End Set
        End Property

        Public Property AllowUpdate As DefaultableBoolean
            Get
                Return mAllowUpdate
            End Get
            Set(ByVal value As DefaultableBoolean)
                mAllowUpdate = value
                If Layout IsNot Nothing Then Layout.Changed()
            End Set
        End Property

        Public Property RowSelectors As DefaultableBoolean
            Get
                Return mRowSelectors
            End Get
            Set(ByVal value As DefaultableBoolean)
                mRowSelectors = value
                If Layout IsNot Nothing Then Layout.Changed()
            End Set
        End Property

        ''' <summary>
        ''' From here down, the override's properties are plain stored values whose setters do not
        ''' call Layout.Changed, so setting one does not make the grid apply its settings again. In
        ''' Infragistics, appearances, Allow settings and selection types take effect at once.
        ''' </summary>
        Public Property ActiveCellAppearance As New Appearance()
        Public Property ActiveRowAppearance As New Appearance()
        Public Property ActiveRowCellAppearance As New Appearance()
        Public Property CardAreaAppearance As New Appearance()
        Public Property CellAppearance As New Appearance()
        Public Property GroupByRowAppearance As New Appearance()
        Public Property HeaderAppearance As New Appearance()
        Public Property HotTrackHeaderAppearance As New Appearance()
        Public Property RowAppearance As New Appearance()
        Public Property SelectedCellAppearance As New Appearance()
        Public Property SelectedRowAppearance As New Appearance()
        Public Property TemplateAddRowAppearance As New Appearance()
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowColMoving As AllowColMoving
        Public Property AllowColSizing As AllowColSizing
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowGroupMoving As AllowGroupMoving
        Public Property AllowGroupSwapping As AllowGroupSwapping
        Public Property AllowMultiCellOperations As AllowMultiCellOperation
        Public Property AllowRowLayoutCellSizing As RowLayoutSizing
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CellMultiLine As DefaultableBoolean
        Public Property CellPadding As Integer
        Public Property GroupHeaderTextOrientation As TextOrientationInfo
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderPlacement As HeaderPlacement
        Public Property HeaderStyle As HeaderStyle
        Public Property MaxSelectedCells As Integer
        Public Property MaxSelectedRows As Integer
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeGroupByRow As SelectType
        Public Property SelectTypeRow As SelectType
    End Class

    Public Class BandsCollection
        Implements IEnumerable
        Private ReadOnly mLayout As UltraGridLayout
        Private ReadOnly mList As New List(Of UltraGridBand)

        Friend Sub New(ByVal layout As UltraGridLayout)
            mLayout = layout
        End Sub

        Public Sub Add(ByVal band As UltraGridBand)
            band.Layout = mLayout
            band.Override.Layout = mLayout
            mList.Add(band)
            mLayout.Changed()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridBand
            Get
                Return mList(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridBand
            Get
                For Each b As UltraGridBand In mList
                    If String.Equals(b.Key, key, StringComparison.OrdinalIgnoreCase) Then Return b
                Next
                Throw New ArgumentException("No band with key '" & key & "'.")
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    Public Class UltraGridBand
        Friend Layout As UltraGridLayout
        Private mColHeadersVisible As Boolean = True

        Public Sub New(ByVal key As String, ByVal parentIndex As Integer)
            Me.Key = key
            Columns = New ColumnsCollection(Me)
            ' parentIndex is ignored, so bands are not linked as parent and child. In Infragistics
            ' it gives the index of the parent band, with -1 for the root band.
            Override = New UltraGridOverride(Nothing)
        End Sub

        Public Property Key As String
        Public ReadOnly Property Columns As ColumnsCollection
        Public ReadOnly Property Groups As New GroupsCollection()
        Public ReadOnly Property Summaries As New SummariesCollection()
        Public ReadOnly Property Override As UltraGridOverride
        Public ReadOnly Property Header As New HeaderBase()
        ''' <summary>
        ''' RowLayoutLabelPosition, UseRowLayout and CardView are only stored and their setters call
        ''' no Changed. In Infragistics, UseRowLayout lays cells out by each column's
        ''' RowLayoutColumnInfo, and CardView shows rows as cards.
        ''' </summary>
        Public Property RowLayoutLabelPosition As LabelPosition
        Public Property UseRowLayout As Boolean
        Public Property CardView As Boolean
        Public Property SummaryFooterCaption As String = ""

        Public Property ColHeadersVisible As Boolean
            Get
                Return mColHeadersVisible
            End Get
            Set(ByVal value As Boolean)
                mColHeadersVisible = value
                Changed()
            End Set
        End Property

        ' Adds a row to the bound data and makes it the active row.
        Public Sub AddNew()
            If Layout IsNot Nothing AndAlso Layout.Grid IsNot Nothing Then Layout.Grid.AddNewRow()
        End Sub

        Friend Sub Changed()
            If Layout IsNot Nothing Then Layout.Changed()
        End Sub
    End Class

    Public Class ColumnsCollection
        Implements IEnumerable
        Private ReadOnly mBand As UltraGridBand
        Private ReadOnly mList As New List(Of UltraGridColumn)

        Friend Sub New(ByVal band As UltraGridBand)
            mBand = band
        End Sub

        Public Sub AddRange(ByVal columns() As Object)
            For Each c As UltraGridColumn In columns
                Add(c)
            Next
            mBand.Changed()
        End Sub

        Friend Sub Add(ByVal column As UltraGridColumn)
            column.Band = mBand
            column.mIndex = mList.Count
            mList.Add(column)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UltraGridColumn
            Get
                Return mList(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal key As String) As UltraGridColumn
            Get
                Dim c As UltraGridColumn = Find(key)
                If c Is Nothing Then Throw New ArgumentException("No column with key '" & key & "'.")
                Return c
            End Get
        End Property

        Friend Function Find(ByVal key As String) As UltraGridColumn
            For Each c As UltraGridColumn In mList
                If String.Equals(c.Key, key, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    ' Header of a column, group or band.
    Public Class HeaderBase
        Friend Owner As UltraGridColumn
        Private mCaption As String
        Private mVisiblePosition As Integer = -1

        Public Property Appearance As New Appearance()

        Public Property Caption As String
            Get
                If mCaption Is Nothing AndAlso Owner IsNot Nothing Then Return Owner.Key
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value
                If Owner IsNot Nothing Then Owner.Changed(False)
            End Set
        End Property

        Public Property VisiblePosition As Integer
            Get
                Return mVisiblePosition
            End Get
            Set(ByVal value As Integer)
                mVisiblePosition = value
                If Owner IsNot Nothing Then Owner.Changed(True)
            End Set
        End Property
    End Class

    Public Class RowLayoutColumnInfo
        Public Property OriginX As Integer
        Public Property OriginY As Integer
        Public Property SpanX As Integer
        Public Property SpanY As Integer
        Public Property PreferredCellSize As Size
        Public Property LabelPosition As LabelPosition
    End Class

    Public Class UltraGridColumn
        Friend Band As UltraGridBand
        Friend mIndex As Integer
        ' The bound data's property for this column; Nothing for an unbound column.
        Friend Prop As System.ComponentModel.PropertyDescriptor
        ' Index of the DataGridView column that shows this column (columns are made in display order).
        Friend ViewIndex As Integer = -1
        Private mWidth As Integer = 100
        Private mHidden As Boolean
        Private mFormat As String
        Private mActivation As Activation
        Private mStyle As ColumnStyle
        Private mValueList As Object
        Private mGroupId As Integer

        Public Sub New(ByVal key As String)
            Me.Key = key
            Header.Owner = Me
        End Sub

        Public Sub New(ByVal key As String, ByVal index As Integer)
            Me.New(key)
        End Sub

        ' valueList: an UltraDropDown, or the name of one on the same form.
        Public Sub New(ByVal key As String, ByVal index As Integer, ByVal valueList As Object)
            Me.New(key)
            mValueList = valueList
        End Sub

        ' groupId: the id of the band's group that lays the column out (0 in a band without groups).
        Public Sub New(ByVal key As String, ByVal index As Integer, ByVal valueList As Object, ByVal groupId As Integer, ByVal sortIndicator As SortIndicator, ByVal hidden As Boolean)
            Me.New(key)
            mValueList = valueList
            mGroupId = groupId
            Me.SortIndicator = sortIndicator
            mHidden = hidden
        End Sub

        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New HeaderBase()
        Public ReadOnly Property RowLayoutColumnInfo As New RowLayoutColumnInfo()
        Public Property CellAppearance As New Appearance()
        Public Property AutoCompleteMode As AutoCompleteMode
        Public Property DataType As Type
        Public Property DefaultCellValue As Object
        Public Property NullText As String = ""
        Public Property HiddenWhenGroupBy As DefaultableBoolean
        Public Property CellDisplayStyle As CellDisplayStyle
        Public Property SortIndicator As SortIndicator

        Public ReadOnly Property Index As Integer
            Get
                Return mIndex
            End Get
        End Property

        Public Property Width As Integer
            Get
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                Changed(False)
            End Set
        End Property

        Public Property Hidden As Boolean
            Get
                Return mHidden
            End Get
            Set(ByVal value As Boolean)
                mHidden = value
                Changed(False)
            End Set
        End Property

        Public Property Format As String
            Get
                Return mFormat
            End Get
            Set(ByVal value As String)
                mFormat = value
                Changed(False)
            End Set
        End Property

        Public Property CellActivation As Activation
            Get
                Return mActivation
            End Get
            Set(ByVal value As Activation)
                mActivation = value
                Changed(False)
            End Set
        End Property

        Public Property Style As ColumnStyle
            Get
                Return mStyle
            End Get
            Set(ByVal value As ColumnStyle)
                mStyle = value
                Changed(True)
            End Set
        End Property

        Public Property ValueList As Object
            Get
                Return mValueList
            End Get
            Set(ByVal value As Object)
                mValueList = value
                Changed(True)
            End Set
        End Property

        ' The band's group named by the column's group id; Nothing for a column in no group.
        Friend ReadOnly Property Group As UltraGridGroup
            Get
                If Band Is Nothing Then Return Nothing
                For Each g As UltraGridGroup In Band.Groups
                    If g.Id = mGroupId Then Return g
                Next
                Return Nothing
            End Get
        End Property

        ' rebuild: the kind of cell changes, so the grid makes its columns again.
        Friend Sub Changed(ByVal rebuild As Boolean)
            If Band IsNot Nothing AndAlso Band.Layout IsNot Nothing AndAlso Band.Layout.Grid IsNot Nothing Then
                Band.Layout.Grid.ColumnChanged(Me, rebuild)
            End If
        End Sub
    End Class

    Public Class UltraGridGroup
        Public Sub New()
        End Sub

        Public Sub New(ByVal key As String, ByVal id As Integer)
            Me.Key = key
            Me.Id = id
        End Sub

        Friend Id As Integer
        Public Property Key As String
        Public ReadOnly Property Header As New HeaderBase()
        Public Property CellAppearance As New Appearance()
    End Class

    ' A designer-filled list of groups or summaries, read by index.
    Public Class ItemsCollection(Of T)
        Implements IEnumerable
        Private ReadOnly mList As New List(Of T)

        Public Sub AddRange(ByVal items() As T)
            mList.AddRange(items)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return mList.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As T
            Get
                Return mList(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mList.GetEnumerator()
        End Function
    End Class

    Public Class GroupsCollection
        Inherits ItemsCollection(Of UltraGridGroup)
    End Class

    ' A total shown under the grid: the sum of one column's values, written with DisplayFormat.
    Public Class SummarySettings
        Public Sub New()
        End Sub

        Public Sub New(ByVal key As String, ByVal summaryType As SummaryType, ByVal customSummaryCalculator As Object,
                       ByVal sourceColumnKey As String, ByVal sourceColumnIndex As Integer, ByVal sourceColumnIsInBand As Boolean,
                       ByVal bandKey As String, ByVal bandIndex As Integer, ByVal summaryPosition As SummaryPosition,
                       ByVal summaryPositionColumnKey As String, ByVal summaryPositionColumnIndex As Integer,
                       ByVal summaryPositionColumnIsInBand As Boolean)
            ' Only the key, summary type, source column key and position are kept. The calculator,
            ' the indexes, the band and the position-column arguments are ignored, whereas
            ' Infragistics uses them to find the source column and the place where the total is
            ' shown.
            Me.Key = key
            Me.SummaryType = summaryType
            Me.SourceColumnKey = sourceColumnKey
            Me.SummaryPosition = summaryPosition
        End Sub

        Public Property Key As String
        Public Property SummaryType As SummaryType
        Public Property SourceColumnKey As String
        Public Property SummaryPosition As SummaryPosition
        Public Property Appearance As New Appearance()
        Public Property GroupBySummaryValueAppearance As New Appearance()
        Public Property DisplayFormat As String = "{0}"
    End Class

    Public Class SummariesCollection
        Inherits ItemsCollection(Of SummarySettings)
    End Class

End Namespace
