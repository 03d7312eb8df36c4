' Stand-in for the Infragistics.Win root types (Appearance, ValueListItem, the enums),
' written from BabyMonitor's callers. Only what the callers use.
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win

    Public Enum DefaultableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    Public Enum HAlign
        [Default] = 0
        Left = 1
        Center = 2
        Right = 3
    End Enum

    Public Enum VAlign
        [Default] = 0
        Top = 1
        Middle = 2
        Bottom = 3
    End Enum

    Public Enum GradientStyle
        [Default] = 0
        None
        Vertical
        Horizontal
        BackwardDiagonal
        ForwardDiagonal
        Elliptical
        Rectangular
        Circular
        CircularDiamond
        VerticalBump
        HorizontalBump
        Vertical3D
        Horizontal3D
        GlassTop
        GlassBottom
        GlassBottom20
        GlassBottom20Bright
        GlassBottom37
        GlassBottom50
        GlassTop20Bright
        GlassTop50
        GlassTop50Bright
        VerticalSolid
        HorizontalWithMirror
        DarkenHorizontal
    End Enum

    Public Enum GradientAlignment
        [Default] = 0
        Element
        Client
        Form
        Container
    End Enum

    Public Enum UIElementButtonStyle
        [Default] = 0
        Borland
        ButtonSoft
        ButtonSoftExtended
        Office
        Office2003
        Office2007Button
        Office2007RibbonButton
        VisualStudio2005Button
        OfficeXPToolbarButton
        RectangularSoftEdge
        VistaButton
        VistaButtonCommand
        VistaToolbarButton
        VisualStudio
        WindowsVista
        WindowsVistaButton
        WindowsVistaToolbarButton
        WindowsXPCommandButton
    End Enum

    Public Enum UIElementBorderStyle
        [Default] = 0
        None
        Solid
        Dotted
        Inset
        Raised
        RaisedSoft
        Rounded
        Rounded1Etched
        Rounded3
        Rounded4
        Rounded4Thick
        Rounded5
        [Double]
        ThemedCorners
        WindowsVista
    End Enum

    Public Enum EmbeddableElementDisplayStyle
        [Default] = 0
        Standard
        StandardAdvanced
        Office
        Office2007
        VisualStudio2005
        OfficeLiveScheduler
        VisualStudio
        WindowsVista
    End Enum

    Public Enum ButtonDisplayStyle
        Always = 0
        OnMouseEnter
    End Enum

    Public Enum AutoCompleteMode
        [Default] = 0
        None
        Append
    End Enum

    Public Enum DropDownStyle
        [Default] = 0
        DropDown
        DropDownList
    End Enum

    Public Enum HeaderStyle
        [Default] = 0
        Office
        Office2007
        WindowsVista
        WindowsXPCommand
        XPThemed
    End Enum

    ''' <summary>
    ''' This stub's TextTrimming has only Default and EllipsisCharacter, while the library's enum
    ''' has more values, such as None, Character, Word and EllipsisWord.
    ''' </summary>
    Public Enum TextTrimming
        [Default] = 0
        EllipsisCharacter
    End Enum

    Public Enum TextFlowDirection
        Horizontal = 0
    End Enum

    Public Enum ValueListSortStyle
        None = 0
        Ascending
    End Enum

    Public Class TextOrientationInfo
        Public Property Degrees As Integer
        Public Property FlowDirection As TextFlowDirection
        Public Sub New(ByVal degrees As Integer, ByVal flowDirection As TextFlowDirection)
            Me.Degrees = degrees
            Me.FlowDirection = flowDirection
        End Sub
    End Class

    ' Font settings of an Appearance; strings as the designer writes them ("True", "False").
    Public Class FontData
        Friend Owner As Appearance
        Private mBold As String = ""
        Private mName As String = ""
        Private mSize As Single

        ''' <summary>
        ''' The bold setting exists here only in string form; the library's FontData also has a Bold
        ''' property of type DefaultableBoolean.
        ''' </summary>
        Public Property BoldAsString As String
            Get
                Return mBold
            End Get
            Set(ByVal value As String)
                mBold = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Property Name As String
            Get
                Return mName
            End Get
            Set(ByVal value As String)
                mName = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        Public Property SizeInPoints As Single
            Get
                Return mSize
            End Get
            Set(ByVal value As Single)
                mSize = value
                If Owner IsNot Nothing Then Owner.OnChanged()
            End Set
        End Property

        ' The font these settings make from a base font; the base font when nothing is set.
        Public Function MakeFont(ByVal baseFont As Font) As Font
            If mBold = "" AndAlso mName = "" AndAlso mSize <= 0 Then Return baseFont
            Dim style As FontStyle = baseFont.Style
            If String.Equals(mBold, "True", StringComparison.OrdinalIgnoreCase) Then style = style Or FontStyle.Bold
            If String.Equals(mBold, "False", StringComparison.OrdinalIgnoreCase) Then style = style And Not FontStyle.Bold
            Dim family As String = If(mName = "", baseFont.Name, mName)
            Dim size As Single = If(mSize > 0, mSize, baseFont.SizeInPoints)
            Return New Font(family, size, style, GraphicsUnit.Point)
        End Function
    End Class

    ' Look of a control, cell or row. Changes raise Changed so the owner can show them.
    Public Class Appearance
        Private mBackColor As Color = Color.Empty
        Private mForeColor As Color = Color.Empty
        Private mTextHAlign As HAlign
        Private mTextVAlign As VAlign

        Public Event Changed As EventHandler

        Public Sub New()
            FontData = New FontData()
            FontData.Owner = Me
        End Sub

        Public ReadOnly Property FontData As FontData

        Public Property BackColor As Color
            Get
                Return mBackColor
            End Get
            Set(ByVal value As Color)
                mBackColor = value
                OnChanged()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return mForeColor
            End Get
            Set(ByVal value As Color)
                mForeColor = value
                OnChanged()
            End Set
        End Property

        Public Property TextHAlign As HAlign
            Get
                Return mTextHAlign
            End Get
            Set(ByVal value As HAlign)
                mTextHAlign = value
                OnChanged()
            End Set
        End Property

        Public Property TextVAlign As VAlign
            Get
                Return mTextVAlign
            End Get
            Set(ByVal value As VAlign)
                mTextVAlign = value
                OnChanged()
            End Set
        End Property

        Public Property TextHAlignAsString As String
            Get
                Return mTextHAlign.ToString()
            End Get
            Set(ByVal value As String)
                TextHAlign = CType([Enum].Parse(GetType(HAlign), value, True), HAlign)
            End Set
        End Property

        Public Property TextVAlignAsString As String
            Get
                Return mTextVAlign.ToString()
            End Get
            Set(ByVal value As String)
                TextVAlign = CType([Enum].Parse(GetType(VAlign), value, True), VAlign)
            End Set
        End Property

        ' Kept as set; not drawn.
        Public Property BackColor2 As Color = Color.Empty
        Public Property BorderColor As Color = Color.Empty
        Public Property BackGradientStyle As GradientStyle
        Public Property BackGradientAlignment As GradientAlignment
        Public Property TextTrimming As TextTrimming
        Public Property ImageHAlign As HAlign
        Public Property ImageVAlign As VAlign
        Public Property Cursor As Cursor

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        ' The ContentAlignment the text alignments make; what is not set comes from defaultAlign.
        Public Function GetTextAlign(ByVal defaultAlign As ContentAlignment) As ContentAlignment
            Dim bit As Integer = CInt(Math.Log(CInt(defaultAlign), 2))
            Dim row As Integer = bit \ 4, col As Integer = bit Mod 4
            If mTextHAlign <> HAlign.Default Then col = CInt(mTextHAlign) - 1
            If mTextVAlign <> VAlign.Default Then row = CInt(mTextVAlign) - 1
            Return CType(1 << (row * 4 + col), ContentAlignment)
        End Function

        ' Shows the colours, font and text alignment on a WinForms control (what is set).
        Public Sub ApplyTo(ByVal c As Control)
            If mBackColor <> Color.Empty Then
                Try
                    c.BackColor = mBackColor
                Catch ex As ArgumentException
                    ' A transparent colour on a control that cannot show one: keep the control's own.
                End Try
            End If
            If mForeColor <> Color.Empty Then c.ForeColor = mForeColor
            Dim f As Font = FontData.MakeFont(c.Font)
            If f IsNot c.Font Then c.Font = f
        End Sub
    End Class

    Public Class ValueListItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal dataValue As Object, ByVal displayText As String)
            Me.DataValue = dataValue
            Me.DisplayText = displayText
        End Sub

        Public Sub New(ByVal dataValue As Object)
            Me.DataValue = dataValue
        End Sub

        Public Property DataValue As Object
        Public Property Tag As Object

        Private mDisplayText As String
        Public Property DisplayText As String
            Get
                If mDisplayText Is Nothing AndAlso DataValue IsNot Nothing Then Return DataValue.ToString()
                Return mDisplayText
            End Get
            Set(ByVal value As String)
                mDisplayText = value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return DisplayText
        End Function
    End Class

    ' The items of an UltraComboEditor; each change is passed to the owner's list.
    Public Class ValueListItemsCollection
        Inherits System.Collections.ObjectModel.Collection(Of ValueListItem)

        Friend Event ListChanged As EventHandler

        Public Overloads Function Add(ByVal dataValue As Object, ByVal displayText As String) As ValueListItem
            Dim item As New ValueListItem(dataValue, displayText)
            Add(item)
            Return item
        End Function

        Public Overloads Function Insert(ByVal index As Integer, ByVal dataValue As Object, ByVal displayText As String) As ValueListItem
            Dim item As New ValueListItem(dataValue, displayText)
            Insert(index, item)
            Return item
        End Function

        Public Sub AddRange(ByVal items() As ValueListItem)
            For Each item As ValueListItem In items
                Add(item)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ValueListItem)
            MyBase.InsertItem(index, item)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As ValueListItem)
            MyBase.SetItem(index, item)
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent ListChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    ' Ties a control's Appearance property to the control: shows it when set and when it changes.
    Friend Class AppearanceLink
        Private ReadOnly mOwner As Control
        Private ReadOnly mDefaultAlign As ContentAlignment
        Private ReadOnly mSetAlign As Action(Of ContentAlignment)
        Private mAppearance As Appearance
        Private mApplying As Boolean

        Public Sub New(ByVal owner As Control, ByVal defaultAlign As ContentAlignment, ByVal setAlign As Action(Of ContentAlignment))
            mOwner = owner
            mDefaultAlign = defaultAlign
            mSetAlign = setAlign
            AddHandler owner.FontChanged, AddressOf Apply
        End Sub

        Public Property Value As Appearance
            Get
                If mAppearance Is Nothing Then Value = New Appearance()
                Return mAppearance
            End Get
            Set(ByVal v As Appearance)
                If mAppearance IsNot Nothing Then RemoveHandler mAppearance.Changed, AddressOf Apply
                mAppearance = v
                If v IsNot Nothing Then AddHandler v.Changed, AddressOf Apply
                Apply(Nothing, EventArgs.Empty)
            End Set
        End Property

        ' Also after the control's Font is set, since the Appearance's font settings win over it.
        Private Sub Apply(ByVal sender As Object, ByVal e As EventArgs)
            If mAppearance Is Nothing OrElse mApplying Then Return
            mApplying = True
            Try
                mAppearance.ApplyTo(mOwner)
                If mSetAlign IsNot Nothing Then mSetAlign(mAppearance.GetTextAlign(mDefaultAlign))
            Finally
                mApplying = False
            End Try
        End Sub
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinMaskedEdit
    Public Enum MaskMode
        Raw = 0
        IncludeLiterals
        IncludePromptChars
        IncludeBoth
    End Enum
End Namespace
