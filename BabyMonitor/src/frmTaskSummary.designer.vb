<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTaskSummary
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
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Monday", 0)
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Tuesday", 1)
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Wednesday", 2)
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Thursday", 3)
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Friday", 4)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Saturday", 5)
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Sunday", 6)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTaskSummary))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnNotComplete = New Infragistics.Win.Misc.UltraButton
        Me.btnDeleteTask = New Infragistics.Win.Misc.UltraButton
        Me.btnEditTask = New Infragistics.Win.Misc.UltraButton
        Me.btnNewTask = New Infragistics.Win.Misc.UltraButton
        Me.btnCompleteTask = New Infragistics.Win.Misc.UltraButton
        Me.lblSleepForwardMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepBackMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepMonth = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(992, 71)
        Me.Panel1.TabIndex = 1218
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UltraButton10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(740, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(252, 71)
        Me.Panel2.TabIndex = 1216
        '
        'UltraButton10
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.White
        Appearance18.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance18.BorderColor = System.Drawing.Color.Silver
        Appearance18.ForeColor = System.Drawing.Color.Black
        Appearance18.TextVAlignAsString = "Bottom"
        Me.UltraButton10.Appearance = Appearance18
        Me.UltraButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.White
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance20.ForeColor = System.Drawing.Color.White
        Me.UltraButton10.HotTrackAppearance = Appearance20
        Me.UltraButton10.Location = New System.Drawing.Point(180, 17)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 48)
        Me.UltraButton10.TabIndex = 1215
        Me.UltraButton10.Text = "Exit"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 71)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'btnNotComplete
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance4.ForeColor = System.Drawing.Color.Azure
        Me.btnNotComplete.Appearance = Appearance4
        Me.btnNotComplete.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.btnNotComplete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNotComplete.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNotComplete.Location = New System.Drawing.Point(447, 197)
        Me.btnNotComplete.Name = "btnNotComplete"
        Me.btnNotComplete.Size = New System.Drawing.Size(94, 23)
        Me.btnNotComplete.TabIndex = 1225
        Me.btnNotComplete.Text = "Not Complete"
        '
        'btnDeleteTask
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance5.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance5.BorderColor = System.Drawing.Color.Silver
        Appearance5.ForeColor = System.Drawing.Color.Azure
        Me.btnDeleteTask.Appearance = Appearance5
        Me.btnDeleteTask.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.btnDeleteTask.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteTask.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteTask.Location = New System.Drawing.Point(86, 196)
        Me.btnDeleteTask.Name = "btnDeleteTask"
        Me.btnDeleteTask.Size = New System.Drawing.Size(69, 23)
        Me.btnDeleteTask.TabIndex = 1224
        Me.btnDeleteTask.Text = "Delete"
        '
        'btnEditTask
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance10.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance10.BorderColor = System.Drawing.Color.Silver
        Appearance10.ForeColor = System.Drawing.Color.Azure
        Me.btnEditTask.Appearance = Appearance10
        Me.btnEditTask.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.btnEditTask.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditTask.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditTask.Location = New System.Drawing.Point(161, 196)
        Me.btnEditTask.Name = "btnEditTask"
        Me.btnEditTask.Size = New System.Drawing.Size(69, 23)
        Me.btnEditTask.TabIndex = 1223
        Me.btnEditTask.Text = "Edit"
        '
        'btnNewTask
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance3.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance3.BorderColor = System.Drawing.Color.Silver
        Appearance3.ForeColor = System.Drawing.Color.Azure
        Me.btnNewTask.Appearance = Appearance3
        Me.btnNewTask.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.btnNewTask.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewTask.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewTask.Location = New System.Drawing.Point(7, 196)
        Me.btnNewTask.Name = "btnNewTask"
        Me.btnNewTask.Size = New System.Drawing.Size(69, 23)
        Me.btnNewTask.TabIndex = 1222
        Me.btnNewTask.Text = "New Task"
        '
        'btnCompleteTask
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance12.ForeColor = System.Drawing.Color.Azure
        Me.btnCompleteTask.Appearance = Appearance12
        Me.btnCompleteTask.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.btnCompleteTask.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCompleteTask.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompleteTask.Location = New System.Drawing.Point(367, 197)
        Me.btnCompleteTask.Name = "btnCompleteTask"
        Me.btnCompleteTask.Size = New System.Drawing.Size(74, 23)
        Me.btnCompleteTask.TabIndex = 1221
        Me.btnCompleteTask.Text = "Complete"
        '
        'lblSleepForwardMonth
        '
        Appearance15.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance15.BackColor2 = System.Drawing.Color.Lavender
        Appearance15.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance15.FontData.BoldAsString = "True"
        Appearance15.ForeColor = System.Drawing.Color.White
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblSleepForwardMonth.Appearance = Appearance15
        Me.lblSleepForwardMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded5
        Me.lblSleepForwardMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepForwardMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepForwardMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepForwardMonth.Location = New System.Drawing.Point(193, 112)
        Me.lblSleepForwardMonth.Name = "lblSleepForwardMonth"
        Me.lblSleepForwardMonth.Size = New System.Drawing.Size(69, 24)
        Me.lblSleepForwardMonth.TabIndex = 1229
        Me.lblSleepForwardMonth.Text = "Forward >"
        Me.lblSleepForwardMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSleepBackMonth
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.Lavender
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance17.FontData.BoldAsString = "True"
        Appearance17.ForeColor = System.Drawing.Color.White
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblSleepBackMonth.Appearance = Appearance17
        Me.lblSleepBackMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded5
        Me.lblSleepBackMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepBackMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepBackMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepBackMonth.Location = New System.Drawing.Point(7, 112)
        Me.lblSleepBackMonth.Name = "lblSleepBackMonth"
        Me.lblSleepBackMonth.Size = New System.Drawing.Size(64, 24)
        Me.lblSleepBackMonth.TabIndex = 1228
        Me.lblSleepBackMonth.Text = "< Back"
        Me.lblSleepBackMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSleepMonth
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(188, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.Lavender
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance7.FontData.BoldAsString = "True"
        Appearance7.ForeColor = System.Drawing.Color.White
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSleepMonth.Appearance = Appearance7
        Me.lblSleepMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded5
        Me.lblSleepMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepMonth.Location = New System.Drawing.Point(75, 112)
        Me.lblSleepMonth.Name = "lblSleepMonth"
        Me.lblSleepMonth.Size = New System.Drawing.Size(114, 24)
        Me.lblSleepMonth.TabIndex = 1227
        Me.lblSleepMonth.Text = "December 2008"
        Me.lblSleepMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel89
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.White
        Appearance11.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
        Appearance11.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = Appearance11
        Me.UltraLabel89.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded5
        Me.UltraLabel89.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel89.Location = New System.Drawing.Point(7, 82)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(1077, 21)
        Me.UltraLabel89.TabIndex = 1226
        Me.UltraLabel89.Text = "Summary Analysis"
        Me.UltraLabel89.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraGrid1
        '
        Appearance16.BackColor = System.Drawing.SystemColors.Window
        Appearance16.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance16
        UltraGridColumn17.Header.VisiblePosition = 0
        UltraGridColumn17.Width = 162
        UltraGridColumn16.Header.VisiblePosition = 1
        UltraGridColumn16.Width = 140
        UltraGridColumn18.Header.VisiblePosition = 2
        UltraGridColumn18.Width = 163
        UltraGridColumn19.Header.VisiblePosition = 3
        UltraGridColumn19.Width = 148
        UltraGridColumn20.Header.VisiblePosition = 4
        UltraGridColumn20.Width = 120
        UltraGridColumn21.Header.VisiblePosition = 5
        UltraGridColumn22.Header.VisiblePosition = 6
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn17, UltraGridColumn16, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22})
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance19.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance19.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance19.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance19
        Appearance21.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance21
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance1.BackColor2 = System.Drawing.SystemColors.Control
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance1
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Appearance9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance9
        Appearance13.BackColor = System.Drawing.SystemColors.Highlight
        Appearance13.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance13
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance22.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance22
        Appearance14.BorderColor = System.Drawing.Color.Silver
        Appearance14.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance14
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance6.BackColor = System.Drawing.SystemColors.Control
        Appearance6.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance6.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance6.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance6
        Appearance2.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance2
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance8.BackColor = System.Drawing.SystemColors.Window
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance8
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Location = New System.Drawing.Point(2, 278)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(965, 366)
        Me.UltraGrid1.TabIndex = 1230
        Me.UltraGrid1.Text = "UltraGrid1"
        '
        'frmTaskSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(992, 733)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Controls.Add(Me.lblSleepForwardMonth)
        Me.Controls.Add(Me.lblSleepBackMonth)
        Me.Controls.Add(Me.lblSleepMonth)
        Me.Controls.Add(Me.UltraLabel89)
        Me.Controls.Add(Me.btnNotComplete)
        Me.Controls.Add(Me.btnDeleteTask)
        Me.Controls.Add(Me.btnEditTask)
        Me.Controls.Add(Me.btnNewTask)
        Me.Controls.Add(Me.btnCompleteTask)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTaskSummary"
        Me.Text = "frmTaskSummary"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnNotComplete As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnDeleteTask As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEditTask As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNewTask As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCompleteTask As Infragistics.Win.Misc.UltraButton
    Friend WithEvents lblSleepForwardMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepBackMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel89 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
End Class
