Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts False, so no reminder is flagged when the form opens.
    ''' </summary>
    Dim PlayReminder As Boolean = False
    ''' <summary>
    ''' Built from the executable's folder rather than the working directory, so the gallery path is
    ''' the same however the app is launched. The trailing backslash lets a file name be appended
    ''' directly.
    ''' </summary>
    Dim GalleryPath As String = Application.StartupPath & "\BabyGallery\"
    ''' <summary>
    ''' This ToolTip is not added to the components container, so the Dispose override below does
    ''' not release it.
    ''' </summary>
    Dim tooltip As New System.Windows.Forms.ToolTip

    Sub New()
        ' In Visual Basic the field initializers above run right after this call and before
        ' InitializeComponent, so GalleryPath and tooltip are already set if designer code raises
        ' events that use them.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when called through Dispose; on the finalizer path
        ' they may already be finalized and must not be touched.
        If disposing Then
            ' components stays Nothing when the designer created nothing that needs it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base form always releases its own resources, including the
        ' window handle.
        MyBase.Dispose(disposing)
    End Sub
End Class
