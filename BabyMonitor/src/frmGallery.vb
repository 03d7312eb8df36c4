' Declares the gallery form's controls (search and clear buttons, labels, property list, media
' player, picture box, two tag grids) alongside OLE DB commands, two data adapters and typed tag
' and media-tag datasets. Object creation first runs the field initializers, which fix the gallery
' folder path, and then the constructor builds the controls through InitializeComponent. On
' disposal, the designer container is released before the base form tears itself down.
Option Strict Off
Option Explicit On

Imports System.Drawing
Imports System.Security.Permissions
Imports System.Security.Principal
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Diagnostics

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGallery
#Region " Windows Form Designer generated code "

    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnGallerySearch As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnClear As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblDateTaken As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel26 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lstProperties As System.Windows.Forms.ListBox
    Friend WithEvents acVids As AxMediaPlayer.AxMediaPlayer
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraLabel28 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugTags As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' DsTags1 and DsTags2 are separate dsTags instances, so rows filled into one never appear in
    ''' the other.
    ''' </summary>
    Friend WithEvents DsTags1 As BabyMonitor.dsTags
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daMediaTag As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsMediaTag1 As BabyMonitor.dsMediaTag
    Friend WithEvents OleDbSelectCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand5 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daTags As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ugTagSearch As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents DsTags2 As BabyMonitor.dsTags
    Friend WithEvents btnNewTags As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally guarantees the base form's Dispose still runs even if disposing the
        ' container throws.
        Try
            ' The container is only touched on an explicit Dispose call (disposing True). It is
            ' also skipped when no container was ever created, since it is then still Nothing.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
#End Region

    Public myTag As String
    ''' <summary>
    ''' Computed once per form instance from Application.StartupPath, which has no trailing
    ''' separator. The trailing backslash here lets file names be appended directly, so C:\App
    ''' yields C:\App\BabyGallery\.
    ''' </summary>
    Private GalleryPath As String = Application.StartupPath & "\BabyGallery\"

    ''' <summary>
    ''' Field initializers such as GalleryPath have already run before InitializeComponent creates
    ''' the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
