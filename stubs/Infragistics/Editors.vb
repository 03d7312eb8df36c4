' Stand-in for the Infragistics.Win.UltraWinEditors controls (UltraTextEditor, UltraComboEditor,
' UltraNumericEditor, UltraCheckEditor, UltraPictureBox), written from BabyMonitor's callers:
' WinForms TextBox, ComboBox, CheckBox and PictureBox with the Value members the callers bind and read.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win.UltraWinEditors

    Friend Module EditorValues
        Friend Function IsNull(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        ' Loose match of a value with an item's DataValue (an ID read as Integer, String or Double).
        Friend Function SameValue(ByVal a As Object, ByVal b As Object) As Boolean
            If IsNull(a) OrElse IsNull(b) Then Return IsNull(a) AndAlso IsNull(b)
            Return a.Equals(b) OrElse String.Equals(a.ToString(), b.ToString())
        End Function

        ' Mono's EndCurrentEdit does not pull bound values, so a value set from code is written through its
        ' "Value" binding here when it differs from the row's (a date by its day, an empty text as null).
        Friend Sub PushValue(ByVal c As Control, ByVal v As Object)
            For Each b As Binding In c.DataBindings
                If b.PropertyName = "Value" AndAlso b.BindingManagerBase IsNot Nothing AndAlso b.BindingManagerBase.Position >= 0 Then
                    Dim row As System.Data.DataRowView = TryCast(b.BindingManagerBase.Current, System.Data.DataRowView)
                    If row Is Nothing Then Continue For
                    Dim old As Object = row(b.BindingMemberInfo.BindingField)
                    If IsNull(old) AndAlso (IsNull(v) OrElse v.ToString() = "") Then Continue For
                    If TypeOf old Is Date AndAlso TypeOf v Is Date AndAlso CDate(old).Date = CDate(v).Date Then Continue For
                    If Not SameValue(old, v) Then b.WriteValue()
                End If
            Next
        End Sub

        ' Nor does Mono's binding show a row that RejectChanges restores, so each binding added to an editor
        ' reads its row again when a row of its table is rolled back.
        Friend Sub ReadOnRollback(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            Dim b As Binding = TryCast(e.Element, Binding)
            Dim ds As System.Data.DataSet = If(b Is Nothing, Nothing, TryCast(b.DataSource, System.Data.DataSet))
            If ds Is Nothing OrElse Not ds.Tables.Contains(b.BindingMemberInfo.BindingPath) Then Return
            AddHandler ds.Tables(b.BindingMemberInfo.BindingPath).RowChanged,
                Sub(s, r) If r.Action = System.Data.DataRowAction.Rollback AndAlso b.BindingManagerBase IsNot Nothing Then b.ReadValue()
        End Sub
    End Module

    ' A TextBox whose Value (the bound property) and Text stay in step.
    Public Class UltraTextEditor
        Inherits TextBox
        Implements ISupportInitialize

        Private mValue As Object
        Private mSetting As Boolean

        Public Event ValueChanged As EventHandler

        Public Sub New()
            AddHandler DataBindings.CollectionChanged, AddressOf ReadOnRollback
        End Sub

        ' The value last set while the text still shows it (keeps DBNull and numbers as they came); else the text.
        Public Property Value As Object
            Get
                If mValue IsNot Nothing Then Return mValue
                Return Text
            End Get
            Set(ByVal v As Object)
                mSetting = True
                Text = If(IsNull(v), "", v.ToString())
                mSetting = False
                mValue = v
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                PushValue(Me, Value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            If Not mSetting Then
                mValue = Nothing
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                PushValue(Me, Value)
            End If
            MyBase.OnTextChanged(e)
        End Sub

        ' Kept as set; not drawn.
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A ComboBox of ValueListItems: Value is the selected item's DataValue, and setting it selects.
    Public Class UltraComboEditor
        Inherits ComboBox
        Implements ISupportInitialize

        Private ReadOnly mItems As New ValueListItemsCollection()
        Private mValue As Object
        Private mSetting As Boolean
        Private mStyle As DropDownStyle
        Private mSortStyle As ValueListSortStyle

        Public Event ValueChanged As EventHandler

        Public Sub New()
            AddHandler mItems.ListChanged, AddressOf ItemsChanged
            AddHandler DataBindings.CollectionChanged, AddressOf ReadOnRollback
        End Sub

        Public Shadows ReadOnly Property Items As ValueListItemsCollection
            Get
                Return mItems
            End Get
        End Property

        Private Sub ItemsChanged(ByVal sender As Object, ByVal e As EventArgs)
            Dim selected As Object = MyBase.SelectedItem
            BeginUpdate()
            MyBase.Items.Clear()
            For Each item As ValueListItem In mItems
                MyBase.Items.Add(item)
            Next
            If selected IsNot Nothing AndAlso MyBase.Items.Contains(selected) Then MyBase.SelectedItem = selected
            EndUpdate()
            ' A value set before its item was added selects the item now.
            If MyBase.SelectedItem Is Nothing AndAlso Not IsNull(mValue) Then Value = mValue
        End Sub

        Public Shadows ReadOnly Property SelectedItem As ValueListItem
            Get
                Return TryCast(MyBase.SelectedItem, ValueListItem)
            End Get
        End Property

        Public Property Value As Object
            Get
                If SelectedItem IsNot Nothing Then Return SelectedItem.DataValue
                If mValue IsNot Nothing Then Return mValue
                If MyBase.DropDownStyle = ComboBoxStyle.DropDownList OrElse Text = "" Then Return Nothing
                Return Text
            End Get
            Set(ByVal v As Object)
                mSetting = True
                Dim index As Integer = -1
                For i As Integer = 0 To MyBase.Items.Count - 1
                    If SameValue(DirectCast(MyBase.Items(i), ValueListItem).DataValue, v) Then index = i : Exit For
                Next
                SelectedIndex = index
                If index < 0 Then
                    If MyBase.DropDownStyle <> ComboBoxStyle.DropDownList Then Text = If(IsNull(v), "", v.ToString())
                    mValue = v
                Else
                    mValue = Nothing
                End If
                mSetting = False
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                PushValue(Me, Value)
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not mSetting Then
                mValue = Nothing
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                PushValue(Me, Value)
            End If
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            If Not mSetting AndAlso SelectedIndex < 0 Then
                mValue = Nothing
                RaiseEvent ValueChanged(Me, EventArgs.Empty)
                PushValue(Me, Value)
            End If
        End Sub

        Public Shadows Property DropDownStyle As DropDownStyle
            Get
                Return mStyle
            End Get
            Set(ByVal v As DropDownStyle)
                mStyle = v
                MyBase.DropDownStyle = If(v = Infragistics.Win.DropDownStyle.DropDownList, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
            End Set
        End Property

        Public Property SortStyle As ValueListSortStyle
            Get
                Return mSortStyle
            End Get
            Set(ByVal v As ValueListSortStyle)
                mSortStyle = v
                ' Only Ascending sorts the list in this stub; any other sort style leaves items in
                ' insertion order, whereas Infragistics also sorts descending for
                ' ValueListSortStyle.Descending.
                Sorted = (v = ValueListSortStyle.Ascending)
            End Set
        End Property

        ' A read-only combo takes no input.
        Public Property [ReadOnly] As Boolean
            Get
                Return Not Enabled
            End Get
            Set(ByVal v As Boolean)
                ' In this stub a read-only combo is simply disabled, so it greys out and cannot
                ' take focus. The Infragistics ReadOnly property blocks changes but leaves the
                ' control enabled.
                Enabled = Not v
            End Set
        End Property

        ' Kept as set; not drawn.
        Public Shadows Property AutoCompleteMode As AutoCompleteMode
        Public Property BorderStyle As UIElementBorderStyle
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ' A TextBox holding a number: Value parses the text, the arrow keys and the wheel step it
    ' by SpinIncrement within MinValue..MaxValue.
    Public Class UltraNumericEditor
        Inherits TextBox
        Implements ISupportInitialize

        Private ReadOnly mAppearance As AppearanceLink

        Public Event ValueChanged As EventHandler

        Public Sub New()
            mAppearance = New AppearanceLink(Me, ContentAlignment.MiddleLeft, Nothing)
            AddHandler DataBindings.CollectionChanged, AddressOf ReadOnRollback
        End Sub

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal v As Appearance)
                mAppearance.Value = v
            End Set
        End Property

        Public Property FormatString As String = ""
        Public Property MinValue As Object
        Public Property MaxValue As Object
        Public Property SpinIncrement As Object = 1

        Public Property Value As Object
            Get
                Dim i As Integer, d As Double
                If Integer.TryParse(Text, i) Then Return i
                If Double.TryParse(Text, d) Then Return d
                Return DBNull.Value
            End Get
            Set(ByVal v As Object)
                If IsNull(v) OrElse Not IsNumeric(v) Then
                    Text = If(IsNull(v), "", v.ToString())
                Else
                    Text = CDbl(v).ToString(FormatString)
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ValueChanged(Me, EventArgs.Empty)
            PushValue(Me, Value)
        End Sub

        Private Sub StepBy(ByVal sign As Integer)
            Dim v As Double = If(IsNumeric(Text), CDbl(Text), 0)
            Value = Clamp(v + sign * CDbl(SpinIncrement))
            SelectAll()
        End Sub

        Private Function Clamp(ByVal v As Double) As Double
            If MinValue IsNot Nothing AndAlso v < CDbl(MinValue) Then v = CDbl(MinValue)
            If MaxValue IsNot Nothing AndAlso v > CDbl(MaxValue) Then v = CDbl(MaxValue)
            Return v
        End Function

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Up OrElse e.KeyCode = Keys.Down Then
                StepBy(If(e.KeyCode = Keys.Up, 1, -1))
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            StepBy(Math.Sign(e.Delta))
            MyBase.OnMouseWheel(e)
        End Sub

        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            If IsNumeric(Text) AndAlso Clamp(CDbl(Text)) <> CDbl(Text) Then Value = Clamp(CDbl(Text))
            MyBase.OnLeave(e)
        End Sub

        ' Kept as set; not drawn.
        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        Public Property MaskClipMode As UltraWinMaskedEdit.MaskMode
        Public Property NullText As String = ""
        Public Property PromptChar As Char
        Public Property SpinButtonDisplayStyle As ButtonDisplayStyle
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraCheckEditor
        Inherits CheckBox
        Implements ISupportInitialize

        Private ReadOnly mAppearance As AppearanceLink

        Public Sub New()
            mAppearance = New AppearanceLink(Me, ContentAlignment.MiddleLeft, Sub(a) TextAlign = a)
        End Sub

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal v As Appearance)
                mAppearance.Value = v
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraPictureBox
        Inherits PictureBox

        ' Kept as set; not drawn.
        Public Property BorderShadowColor As Color
    End Class

End Namespace
