<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGrowthCharts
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
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblMeasure = New System.Windows.Forms.Label
        Me.cboMeasure = New System.Windows.Forms.ComboBox
        Me.pnlChart = New System.Windows.Forms.Panel
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cboMeasure)
        Me.Panel1.Controls.Add(Me.lblMeasure)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(884, 36)
        Me.Panel1.TabIndex = 0
        '
        'lblMeasure
        '
        Me.lblMeasure.Location = New System.Drawing.Point(12, 10)
        Me.lblMeasure.Name = "lblMeasure"
        Me.lblMeasure.Size = New System.Drawing.Size(60, 18)
        Me.lblMeasure.TabIndex = 0
        Me.lblMeasure.Text = "Chart:"
        '
        'cboMeasure
        '
        Me.cboMeasure.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMeasure.Items.AddRange(New Object() {"Length", "Weight", "Head"})
        Me.cboMeasure.Location = New System.Drawing.Point(78, 7)
        Me.cboMeasure.Name = "cboMeasure"
        Me.cboMeasure.Size = New System.Drawing.Size(150, 21)
        Me.cboMeasure.TabIndex = 1
        '
        'pnlChart
        '
        Me.pnlChart.BackColor = System.Drawing.Color.White
        Me.pnlChart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlChart.Location = New System.Drawing.Point(0, 36)
        Me.pnlChart.Name = "pnlChart"
        Me.pnlChart.Size = New System.Drawing.Size(884, 526)
        Me.pnlChart.TabIndex = 1
        '
        'frmGrowthCharts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 562)
        Me.Controls.Add(Me.pnlChart)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmGrowthCharts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Growth Charts"
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblMeasure As System.Windows.Forms.Label
    Friend WithEvents cboMeasure As System.Windows.Forms.ComboBox
    Friend WithEvents pnlChart As System.Windows.Forms.Panel
End Class
