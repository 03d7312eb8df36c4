' Declares the designer-side fields of a medicine form: OleDb commands and a data adapter, two
' typed datasets, a grid, a calendar combo, labels, text editors and a context menu. The
' constructor runs InitializeComponent before the form is used, and Dispose releases the component
' container before the base form cleans up.
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMedicine
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers elsewhere in the class attach to these objects through
    ''' Handles clauses.
    ''' </summary>
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daApplication As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsApplication1 As dsApplication
    Friend WithEvents DsApplicationChart1 As dsApplicationChart
    ''' <summary>
    ''' The menu items here offer a whole dose, a half dose, a planned time, deleting an entry and
    ''' cancelling.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OneDoseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HalfDoseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CancelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents odcApplication As System.Data.OleDb.OleDbCommand
    Friend WithEvents PlannedApplicationTimeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ugMedical As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTask As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents uccDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel

    ''' <summary>
    ''' Starts as an empty string rather than Nothing, so code that reads Med before anything
    ''' assigns it gets "".
    ''' </summary>
    Public Med As String = ""

    ''' <summary>
    ''' Controls and components are only created by InitializeComponent, so it must run before any
    ''' member touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose still runs if disposing the components throws.
        Try
            ' When disposing is False, the container is left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
