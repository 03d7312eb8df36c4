' Stand-in for the Infragistics.Win.UltraWinTabControl controls (UltraTabControl, UltraTab,
' UltraTabPageControl, UltraTabSharedControlsPage), written from BabyMonitor's callers:
' a painted strip of tab headers above the page of the selected tab.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinTabControl

    ' The styles the designers name. A style given only as a number (Form1's main tab control,
    ' which its buttons drive) shows no tab strip.
    Public Enum UltraTabControlStyle
        [Default] = 0
        Office
        Office2007Ribbon
        StateButtons
        VisualStudio
        VisualStudio2005
    End Enum

    Public Class SelectedTabChangedEventArgs
        Inherits EventArgs

        Public Sub New(ByVal tab As UltraTab, ByVal previousSelectedTab As UltraTab)
            Me.Tab = tab
            Me.PreviousSelectedTab = previousSelectedTab
        End Sub

        Public ReadOnly Property Tab As UltraTab
        Public ReadOnly Property PreviousSelectedTab As UltraTab
    End Class

    Public Class UltraTab
        Friend Owner As UltraTabControl
        Private mVisible As Boolean = True
        Private mText As String = ""

        Public Property Key As String = ""
        Private mPage As UltraTabPageControl

        Public Property TabPage As UltraTabPageControl
            Get
                Return mPage
            End Get
            Set(ByVal value As UltraTabPageControl)
                mPage = value
                If Owner IsNot Nothing Then Owner.TabsChanged()
            End Set
        End Property
        Public Property Appearance As Appearance

        Public Property Text As String
            Get
                Return mText
            End Get
            Set(ByVal value As String)
                mText = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return mVisible
            End Get
            Set(ByVal value As Boolean)
                mVisible = value
                If Owner IsNot Nothing Then Owner.TabsChanged()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return Owner IsNot Nothing AndAlso Owner.SelectedTab Is Me
            End Get
            Set(ByVal value As Boolean)
                If value AndAlso Owner IsNot Nothing Then Owner.SelectedTab = Me
            End Set
        End Property

        Public ReadOnly Property Index As Integer
            Get
                If Owner Is Nothing Then Return -1
                Return Owner.Tabs.IndexOf(Me)
            End Get
        End Property
    End Class

    Public Class UltraTabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraTab)

        Private ReadOnly mOwner As UltraTabControl

        Friend Sub New(ByVal owner As UltraTabControl)
            mOwner = owner
        End Sub

        Default Public Overloads ReadOnly Property Item(ByVal key As String) As UltraTab
            Get
                For Each t As UltraTab In Me
                    If String.Equals(t.Key, key, StringComparison.OrdinalIgnoreCase) Then Return t
                Next
                Throw New ArgumentException("No tab with key " & key)
            End Get
        End Property

        Public Sub AddRange(ByVal tabs() As UltraTab)
            For Each t As UltraTab In tabs
                Add(t)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As UltraTab)
            item.Owner = mOwner
            MyBase.InsertItem(index, item)
            mOwner.TabsChanged()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Item(index).Owner = Nothing
            MyBase.RemoveItem(index)
            mOwner.TabsChanged()
        End Sub
    End Class

    Public Class UltraTabPageControl
        Inherits Panel
    End Class

    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

    Public Class UltraTabControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly mTabs As UltraTabsCollection
        Private mSelected As UltraTab
        Private mStyle As UltraTabControlStyle
        Private ReadOnly mShared As New List(Of Control)

        ''' <summary>
        ''' Only this event is raised, after the new page is already shown. The Infragistics control
        ''' also raises a cancelable SelectedTabChanging event before the switch, and this stub has
        ''' nothing like it, so a handler cannot veto a tab change here.
        ''' </summary>
        Public Event SelectedTabChanged As EventHandler(Of SelectedTabChangedEventArgs)

        Public Sub New()
            mTabs = New UltraTabsCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public ReadOnly Property Tabs As UltraTabsCollection
            Get
                Return mTabs
            End Get
        End Property

        Public Property SharedControlsPage As UltraTabSharedControlsPage

        ' Used to paint the tab strip; kept as set otherwise.
        Public Property Appearance As Appearance
        Public Property ActiveTabAppearance As Appearance
        Public Property TabHeaderAreaAppearance As Appearance

        Public Property Style As UltraTabControlStyle
            Get
                Return mStyle
            End Get
            Set(ByVal value As UltraTabControlStyle)
                mStyle = value
                PerformLayout()
                Invalidate()
            End Set
        End Property

        Private ReadOnly Property ShowTabs As Boolean
            Get
                Return [Enum].IsDefined(GetType(UltraTabControlStyle), mStyle)
            End Get
        End Property

        Private ReadOnly Property StripHeight As Integer
            Get
                Return If(ShowTabs, Font.Height + 10, 0)
            End Get
        End Property

        Public Property SelectedTab As UltraTab
            Get
                Return mSelected
            End Get
            Set(ByVal value As UltraTab)
                If value Is mSelected Then Return
                Dim previous As UltraTab = mSelected
                mSelected = value
                ShowSelected()
                RaiseEvent SelectedTabChanged(Me, New SelectedTabChangedEventArgs(value, previous))
            End Set
        End Property

        Friend Sub TabsChanged()
            If mSelected Is Nothing OrElse Not mSelected.Visible OrElse mSelected.Owner IsNot Me Then
                Dim first As UltraTab = Nothing
                For Each t As UltraTab In mTabs
                    If t.Visible Then first = t : Exit For
                Next
                If first IsNot Nothing Then SelectedTab = first
            End If
            ShowSelected()
        End Sub

        ' Shows the selected tab's page (with the shared controls on it) and hides the others.
        Private Sub ShowSelected()
            Dim page As UltraTabPageControl = If(mSelected Is Nothing, Nothing, mSelected.TabPage)
            If SharedControlsPage IsNot Nothing Then
                For Each c As Control In SharedControlsPage.Controls
                    If Not mShared.Contains(c) Then mShared.Add(c)
                Next
                SharedControlsPage.Visible = False
            End If
            For Each t As UltraTab In mTabs
                If t.TabPage IsNot Nothing AndAlso t.TabPage IsNot page Then t.TabPage.Visible = False
            Next
            If page IsNot Nothing Then
                For Each c As Control In mShared
                    page.Controls.Add(c)
                    c.BringToFront()
                Next
                page.Visible = True
                page.BringToFront()
            End If
            PerformLayout()
            Invalidate()
        End Sub

        Protected Overrides Sub OnLayout(ByVal levent As LayoutEventArgs)
            Dim top As Integer = StripHeight
            For Each c As Control In Controls
                If TypeOf c Is UltraTabPageControl OrElse TypeOf c Is UltraTabSharedControlsPage Then
                    c.SetBounds(0, top, Width, Math.Max(0, Height - top))
                End If
            Next
            MyBase.OnLayout(levent)
        End Sub

        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If TypeOf e.Control Is UltraTabPageControl Then e.Control.Visible = mSelected IsNot Nothing AndAlso mSelected.TabPage Is e.Control
        End Sub

        ' The header rectangles of the visible tabs, left to right.
        Private Function TabRects() As List(Of KeyValuePair(Of UltraTab, Rectangle))
            Dim list As New List(Of KeyValuePair(Of UltraTab, Rectangle))
            Dim x As Integer = 2
            For Each t As UltraTab In mTabs
                If Not t.Visible Then Continue For
                Dim w As Integer = TextRenderer.MeasureText(t.Text, TabFont).Width + 20
                list.Add(New KeyValuePair(Of UltraTab, Rectangle)(t, New Rectangle(x, 2, w, StripHeight - 2)))
                x += w + 2
            Next
            Return list
        End Function

        Private ReadOnly Property TabFont As Font
            Get
                If Appearance Is Nothing Then Return Font
                Return Appearance.FontData.MakeFont(Font)
            End Get
        End Property

        Private Shared Function ColorOf(ByVal a As Appearance, ByVal back As Boolean, ByVal fallback As Color) As Color
            If a Is Nothing Then Return fallback
            Dim c As Color = If(back, a.BackColor, a.ForeColor)
            Return If(c = Color.Empty, fallback, c)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not ShowTabs Then Return
            Using b As New SolidBrush(ColorOf(TabHeaderAreaAppearance, True, SystemColors.Control))
                e.Graphics.FillRectangle(b, 0, 0, Width, StripHeight)
            End Using
            For Each kv As KeyValuePair(Of UltraTab, Rectangle) In TabRects()
                Dim active As Boolean = kv.Key Is mSelected
                Dim a As Appearance = If(active AndAlso ActiveTabAppearance IsNot Nothing, ActiveTabAppearance, If(kv.Key.Appearance, Appearance))
                Using b As New SolidBrush(ColorOf(a, True, If(active, SystemColors.Window, SystemColors.ControlLight)))
                    e.Graphics.FillRectangle(b, kv.Value)
                End Using
                e.Graphics.DrawRectangle(SystemPens.ControlDark, kv.Value)
                TextRenderer.DrawText(e.Graphics, kv.Key.Text, TabFont, kv.Value, ColorOf(a, False, SystemColors.ControlText),
                                      TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            If Not ShowTabs Then Return
            For Each kv As KeyValuePair(Of UltraTab, Rectangle) In TabRects()
                If kv.Value.Contains(e.Location) Then SelectedTab = kv.Key
            Next
        End Sub

        ''' <summary>
        ''' BeginInit and EndInit are empty in this stub. Tabs, pages and styles set between them
        ''' therefore re-select and re-lay out the control at once. The Infragistics control instead
        ''' holds that work back until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
