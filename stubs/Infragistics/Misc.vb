' Stand-in for the Infragistics.Win.Misc controls (UltraLabel, UltraButton),
' written from BabyMonitor's callers: a WinForms Label and Button that show their Appearance.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Infragistics.Win.Misc

    Public Class UltraLabel
        Inherits Label
        Implements ISupportInitialize

        Private ReadOnly mAppearance As AppearanceLink

        Public Sub New()
            mAppearance = New AppearanceLink(Me, ContentAlignment.TopLeft, Sub(a) TextAlign = a)
        End Sub

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal value As Appearance)
                mAppearance.Value = value
            End Set
        End Property

        ' Kept as set; not drawn.
        Public Property BorderStyleInner As UIElementBorderStyle
        Public Property BorderStyleOuter As UIElementBorderStyle
        Public Property UseFlatMode As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraButton
        Inherits Button
        Implements ISupportInitialize

        Private ReadOnly mAppearance As AppearanceLink

        Public Sub New()
            mAppearance = New AppearanceLink(Me, ContentAlignment.MiddleCenter, Sub(a) TextAlign = a)
        End Sub

        Public Property Appearance As Appearance
            Get
                Return mAppearance.Value
            End Get
            Set(ByVal value As Appearance)
                mAppearance.Value = value
            End Set
        End Property

        ' Kept as set; not drawn.
        Public Property ButtonStyle As UIElementButtonStyle
        Public Property HotTrackAppearance As Appearance
        Public Property UseHotTracking As DefaultableBoolean
        Public Property UseOsThemes As DefaultableBoolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
