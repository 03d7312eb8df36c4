<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMedicalApplication
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.DsTasks = New BabyMonitor.dsTasks
        Me.DsTasksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        CType(Me.DsTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTasksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsTasks
        '
        Me.DsTasks.DataSetName = "dsTasks"
        Me.DsTasks.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsTasksBindingSource
        '
        Me.DsTasksBindingSource.DataSource = Me.DsTasks
        Me.DsTasksBindingSource.Position = 0
        '
        'frmMedicalApplication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 810)
        Me.Name = "frmMedicalApplication"
        Me.Text = "frmMedicalApplication"
        CType(Me.DsTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTasksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsTasks As BabyMonitor.dsTasks
    Friend WithEvents DsTasksBindingSource As System.Windows.Forms.BindingSource
End Class
