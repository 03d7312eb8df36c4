<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSummary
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
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblSummaryData", -1)
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sum_date", -1, Nothing, 51626190, 0, 0)
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("breastl", -1, Nothing, 51626188, 0, 0)
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("breastr", -1, Nothing, 51626188, 1, 0)
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bottleb", -1, Nothing, 51626189, 0, 0)
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("bottlef", -1, Nothing, 51626189, 1, 0)
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("solids", -1, Nothing, 51626191, 0, 0)
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nappyw", -1, Nothing, 51626192, 0, 0)
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nappyd", -1, Nothing, 51626192, 1, 0)
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nappyb", -1, Nothing, 51626192, 2, 0)
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sleepawake", -1, Nothing, 51626193, 0, 0)
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sleepnight", -1, Nothing, 51626193, 1, 0)
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn25 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("sleepnap", -1, Nothing, 51626193, 2, 0)
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("measureweight", -1, Nothing, 51626194, 0, 0)
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("measurelength", -1, Nothing, 51626194, 1, 0)
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("measurehead", -1, Nothing, 51626194, 2, 0)
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("medication", -1, Nothing, 51626195, 0, 0)
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gallery_pics", -1, Nothing, 51626196, 0, 0)
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gallery_vids", -1, Nothing, 51626196, 1, 0)
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("diary_entry", -1, Nothing, 51626197, 0, 0)
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("task_complete")
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("task_due")
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("task_overdue")
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridGroup1 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Breast Feeding", 51626188)
        Dim UltraGridGroup2 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Bottle Feeding", 51626189)
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Date", 51626190)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Solids", 51626191)
        Dim UltraGridGroup5 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Nappies", 51626192)
        Dim UltraGridGroup6 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Sleep pattern", 51626193)
        Dim UltraGridGroup7 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Measurements", 51626194)
        Dim UltraGridGroup8 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Medication", 51626195)
        Dim UltraGridGroup9 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Gallery", 51626196)
        Dim UltraGridGroup10 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Diary", 51626197)
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSummary))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.lblSleepForwardMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepBackMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepMonth = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel
        Me.ugSummary = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsBBSummary1 = New BabyMonitor.dsBBSummary
        Me.DsSummary1 = New BabyMonitor.dsSummary
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daQuery = New System.Data.OleDb.OleDbDataAdapter
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ugSummary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBBSummary1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSummary1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(935, 71)
        Me.Panel1.TabIndex = 1217
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UltraButton10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(683, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(252, 71)
        Me.Panel2.TabIndex = 1216
        '
        'UltraButton10
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.White
        Appearance20.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance20.BorderColor = System.Drawing.Color.Silver
        Appearance20.ForeColor = System.Drawing.Color.Black
        Appearance20.TextVAlignAsString = "Bottom"
        Me.UltraButton10.Appearance = Appearance20
        Me.UltraButton10.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.White
        Appearance21.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance21.ForeColor = System.Drawing.Color.White
        Me.UltraButton10.HotTrackAppearance = Appearance21
        Me.UltraButton10.Location = New System.Drawing.Point(192, 18)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 48)
        Me.UltraButton10.TabIndex = 1215
        Me.UltraButton10.Text = "Close"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(15, -2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 71)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblSleepForwardMonth)
        Me.Panel3.Controls.Add(Me.lblSleepBackMonth)
        Me.Panel3.Controls.Add(Me.lblSleepMonth)
        Me.Panel3.Controls.Add(Me.UltraLabel89)
        Me.Panel3.Controls.Add(Me.ugSummary)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 71)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(935, 704)
        Me.Panel3.TabIndex = 1218
        '
        'lblSleepForwardMonth
        '
        Appearance57.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance57.BackColor2 = System.Drawing.Color.Lavender
        Appearance57.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance57.FontData.BoldAsString = "True"
        Appearance57.ForeColor = System.Drawing.Color.White
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblSleepForwardMonth.Appearance = Appearance57
        Me.lblSleepForwardMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepForwardMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepForwardMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepForwardMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepForwardMonth.Location = New System.Drawing.Point(207, 37)
        Me.lblSleepForwardMonth.Name = "lblSleepForwardMonth"
        Me.lblSleepForwardMonth.Size = New System.Drawing.Size(69, 24)
        Me.lblSleepForwardMonth.TabIndex = 1224
        Me.lblSleepForwardMonth.Text = "Forward >"
        Me.lblSleepForwardMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblSleepForwardMonth.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSleepBackMonth
        '
        Appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance58.BackColor2 = System.Drawing.Color.Lavender
        Appearance58.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance58.FontData.BoldAsString = "True"
        Appearance58.ForeColor = System.Drawing.Color.White
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblSleepBackMonth.Appearance = Appearance58
        Me.lblSleepBackMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepBackMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepBackMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepBackMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepBackMonth.Location = New System.Drawing.Point(21, 37)
        Me.lblSleepBackMonth.Name = "lblSleepBackMonth"
        Me.lblSleepBackMonth.Size = New System.Drawing.Size(64, 24)
        Me.lblSleepBackMonth.TabIndex = 1223
        Me.lblSleepBackMonth.Text = "< Back"
        Me.lblSleepBackMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblSleepBackMonth.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSleepMonth
        '
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(188, Byte), Integer))
        Appearance60.BackColor2 = System.Drawing.Color.Lavender
        Appearance60.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance60.FontData.BoldAsString = "True"
        Appearance60.ForeColor = System.Drawing.Color.White
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblSleepMonth.Appearance = Appearance60
        Me.lblSleepMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepMonth.Location = New System.Drawing.Point(89, 37)
        Me.lblSleepMonth.Name = "lblSleepMonth"
        Me.lblSleepMonth.Size = New System.Drawing.Size(114, 24)
        Me.lblSleepMonth.TabIndex = 1222
        Me.lblSleepMonth.Text = "December 2008"
        Me.lblSleepMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblSleepMonth.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel89
        '
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance61.BackColor2 = System.Drawing.Color.White
        Appearance61.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance61.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = Appearance61
        Me.UltraLabel89.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel89.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel89.Location = New System.Drawing.Point(21, 7)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(1077, 21)
        Me.UltraLabel89.TabIndex = 1221
        Me.UltraLabel89.Text = "Summary Analysis"
        Me.UltraLabel89.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel89.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ugSummary
        '
        Me.ugSummary.DataSource = Me.DsBBSummary1
        Appearance62.BackColor = System.Drawing.SystemColors.Window
        Appearance62.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugSummary.DisplayLayout.Appearance = Appearance62
        UltraGridColumn21.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance9.TextHAlignAsString = "Center"
        UltraGridColumn21.CellAppearance = Appearance9
        UltraGridColumn21.Header.Caption = ""
        UltraGridColumn21.Width = 76
        UltraGridColumn1.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance13.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance13.TextHAlignAsString = "Center"
        UltraGridColumn1.CellAppearance = Appearance13
        UltraGridColumn1.Header.Caption = "Left"
        UltraGridColumn1.Width = 47
        UltraGridColumn3.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance16.TextHAlignAsString = "Center"
        UltraGridColumn3.CellAppearance = Appearance16
        UltraGridColumn3.Header.Caption = "Right"
        UltraGridColumn3.Width = 46
        UltraGridColumn4.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance15.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance15.TextHAlignAsString = "Center"
        UltraGridColumn4.CellAppearance = Appearance15
        UltraGridColumn4.Header.Caption = "Breastmilk"
        UltraGridColumn4.Width = 58
        UltraGridColumn5.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance14.TextHAlignAsString = "Center"
        UltraGridColumn5.CellAppearance = Appearance14
        UltraGridColumn5.Header.Caption = "Formula"
        UltraGridColumn5.Width = 52
        UltraGridColumn6.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance17.TextHAlignAsString = "Center"
        UltraGridColumn6.CellAppearance = Appearance17
        UltraGridColumn6.Header.Caption = ""
        UltraGridColumn6.Width = 58
        UltraGridColumn7.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance18.TextHAlignAsString = "Center"
        UltraGridColumn7.CellAppearance = Appearance18
        UltraGridColumn7.Header.Caption = "Wet"
        UltraGridColumn7.Width = 39
        UltraGridColumn8.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance19.TextHAlignAsString = "Center"
        UltraGridColumn8.CellAppearance = Appearance19
        UltraGridColumn8.Header.Caption = "Dirty"
        UltraGridColumn8.Width = 38
        UltraGridColumn9.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance23.TextHAlignAsString = "Center"
        UltraGridColumn9.CellAppearance = Appearance23
        UltraGridColumn9.Header.Caption = "Both"
        UltraGridColumn9.Hidden = True
        UltraGridColumn9.Width = 42
        UltraGridColumn22.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance4.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance4.TextHAlignAsString = "Center"
        UltraGridColumn22.CellAppearance = Appearance4
        UltraGridColumn22.Header.Caption = "Awake"
        UltraGridColumn22.Width = 51
        UltraGridColumn2.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance5.TextHAlignAsString = "Center"
        UltraGridColumn2.CellAppearance = Appearance5
        UltraGridColumn2.Header.Caption = "Sleep"
        UltraGridColumn2.Width = 45
        UltraGridColumn25.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance6.TextHAlignAsString = "Center"
        UltraGridColumn25.CellAppearance = Appearance6
        UltraGridColumn25.Header.Caption = "Nap"
        UltraGridColumn25.Width = 46
        UltraGridColumn10.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance7.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraGridColumn10.CellAppearance = Appearance7
        UltraGridColumn10.Header.Caption = "Weight"
        UltraGridColumn10.Width = 52
        UltraGridColumn11.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance8.TextHAlignAsString = "Center"
        UltraGridColumn11.CellAppearance = Appearance8
        UltraGridColumn11.Header.Caption = "Length"
        UltraGridColumn11.Width = 46
        UltraGridColumn12.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance11.TextHAlignAsString = "Center"
        UltraGridColumn12.CellAppearance = Appearance11
        UltraGridColumn12.Header.Caption = "Head"
        UltraGridColumn12.Width = 41
        UltraGridColumn13.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance10.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance10.TextHAlignAsString = "Center"
        UltraGridColumn13.CellAppearance = Appearance10
        UltraGridColumn13.Header.Caption = ""
        UltraGridColumn13.Width = 67
        UltraGridColumn14.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance12.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance12.TextHAlignAsString = "Center"
        UltraGridColumn14.CellAppearance = Appearance12
        UltraGridColumn14.Header.Caption = "Pics"
        UltraGridColumn14.Width = 37
        UltraGridColumn15.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance52.TextHAlignAsString = "Center"
        UltraGridColumn15.CellAppearance = Appearance52
        UltraGridColumn15.Header.Caption = "Vids"
        UltraGridColumn15.Width = 39
        UltraGridColumn16.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance53.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance53.TextHAlignAsString = "Center"
        UltraGridColumn16.CellAppearance = Appearance53
        UltraGridColumn16.Header.Caption = "Entry"
        UltraGridColumn16.Width = 42
        UltraGridColumn18.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance54.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance54.TextHAlignAsString = "Center"
        UltraGridColumn18.CellAppearance = Appearance54
        UltraGridColumn18.Header.Caption = "Completed"
        UltraGridColumn18.Header.VisiblePosition = 19
        UltraGridColumn18.Width = 56
        UltraGridColumn19.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance55.TextHAlignAsString = "Center"
        UltraGridColumn19.CellAppearance = Appearance55
        UltraGridColumn19.Header.Caption = "Due"
        UltraGridColumn19.Header.VisiblePosition = 20
        UltraGridColumn19.Width = 52
        UltraGridColumn20.AutoCompleteMode = CType(1, Infragistics.Win.AutoCompleteMode)
        Appearance56.TextHAlignAsString = "Center"
        UltraGridColumn20.CellAppearance = Appearance56
        UltraGridColumn20.Header.Caption = "Overdue"
        UltraGridColumn20.Header.VisiblePosition = 21
        UltraGridColumn20.Width = 57
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn21, UltraGridColumn1, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn22, UltraGridColumn2, UltraGridColumn25, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20})
        UltraGridGroup1.Header.VisiblePosition = 1
        UltraGridGroup1.Key = "Breast Feeding"
        UltraGridGroup2.Header.VisiblePosition = 2
        UltraGridGroup2.Key = "Bottle Feeding"
        UltraGridGroup3.Header.VisiblePosition = 0
        UltraGridGroup3.Key = "Date"
        UltraGridGroup4.Key = "Solids"
        UltraGridGroup5.Key = "Nappies"
        UltraGridGroup6.Key = "Sleep pattern"
        UltraGridGroup7.Key = "Measurements"
        UltraGridGroup8.Key = "Medication"
        UltraGridGroup9.Key = "Gallery"
        UltraGridGroup10.Key = "Diary"
        UltraGridBand1.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup1, UltraGridGroup2, UltraGridGroup3, UltraGridGroup4, UltraGridGroup5, UltraGridGroup6, UltraGridGroup7, UltraGridGroup8, UltraGridGroup9, UltraGridGroup10})
        Appearance63.TextHAlignAsString = "Center"
        UltraGridBand1.Header.Appearance = Appearance63
        Appearance65.ForeColor = System.Drawing.Color.Transparent
        UltraGridBand1.Override.ActiveCellAppearance = Appearance65
        UltraGridBand1.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        UltraGridBand1.Override.GroupHeaderTextOrientation = New Infragistics.Win.TextOrientationInfo(0, Infragistics.Win.TextFlowDirection.Horizontal)
        Appearance66.TextHAlignAsString = "Center"
        UltraGridBand1.Override.HeaderAppearance = Appearance66
        UltraGridBand1.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        UltraGridBand1.Override.HeaderStyle = CType(4, Infragistics.Win.HeaderStyle)
        Appearance67.ForeColor = System.Drawing.Color.Transparent
        UltraGridBand1.Override.SelectedCellAppearance = Appearance67
        UltraGridBand1.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Extended
        UltraGridBand1.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand1.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand1.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugSummary.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugSummary.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugSummary.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance68.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance68.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance68.BorderColor = System.Drawing.SystemColors.Window
        Me.ugSummary.DisplayLayout.GroupByBox.Appearance = Appearance68
        Appearance69.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugSummary.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance69
        Me.ugSummary.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugSummary.DisplayLayout.GroupByBox.Hidden = True
        Appearance70.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance70.BackColor2 = System.Drawing.SystemColors.Control
        Appearance70.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance70.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugSummary.DisplayLayout.GroupByBox.PromptAppearance = Appearance70
        Me.ugSummary.DisplayLayout.MaxColScrollRegions = 1
        Me.ugSummary.DisplayLayout.MaxRowScrollRegions = 1
        Appearance71.BackColor = System.Drawing.Color.Transparent
        Me.ugSummary.DisplayLayout.Override.ActiveCellAppearance = Appearance71
        Me.ugSummary.DisplayLayout.Override.AllowRowLayoutCellSizing = CType(1, Infragistics.Win.UltraWinGrid.RowLayoutSizing)
        Me.ugSummary.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugSummary.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugSummary.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance72.BackColor = System.Drawing.SystemColors.Window
        Me.ugSummary.DisplayLayout.Override.CardAreaAppearance = Appearance72
        Appearance1.BorderColor = System.Drawing.Color.Silver
        Appearance1.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugSummary.DisplayLayout.Override.CellAppearance = Appearance1
        Me.ugSummary.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugSummary.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugSummary.DisplayLayout.Override.CellPadding = 0
        Appearance2.BackColor = System.Drawing.SystemColors.Control
        Appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance2.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.ugSummary.DisplayLayout.Override.GroupByRowAppearance = Appearance2
        Me.ugSummary.DisplayLayout.Override.GroupHeaderTextOrientation = New Infragistics.Win.TextOrientationInfo(0, Infragistics.Win.TextFlowDirection.Horizontal)
        Appearance3.TextHAlignAsString = "Left"
        Me.ugSummary.DisplayLayout.Override.HeaderAppearance = Appearance3
        Me.ugSummary.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        Me.ugSummary.DisplayLayout.Override.HeaderPlacement = CType(4, Infragistics.Win.UltraWinGrid.HeaderPlacement)
        Appearance22.BackColor = System.Drawing.Color.PowderBlue
        Me.ugSummary.DisplayLayout.Override.HotTrackHeaderAppearance = Appearance22
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.ugSummary.DisplayLayout.Override.RowAppearance = Appearance24
        Me.ugSummary.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugSummary.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Extended
        Me.ugSummary.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugSummary.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugSummary.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugSummary.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.ugSummary.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugSummary.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugSummary.DisplayLayout.ViewStyle = Infragistics.Win.UltraWinGrid.ViewStyle.SingleBand
        Me.ugSummary.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugSummary.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugSummary.Location = New System.Drawing.Point(22, 66)
        Me.ugSummary.Name = "ugSummary"
        Me.ugSummary.Size = New System.Drawing.Size(902, 621)
        Me.ugSummary.TabIndex = 1204
        Me.ugSummary.Text = "UltraGrid5"
        Me.ugSummary.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DsBBSummary1
        '
        Me.DsBBSummary1.DataSetName = "dsBBSummary"
        Me.DsBBSummary1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSummary1
        '
        Me.DsSummary1.DataSetName = "dsSummary"
        Me.DsSummary1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     ID, feed_time, amount, feed_type" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblBaby"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblBaby` (`feed_time`, `amount`, `feed_type`) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("feed_time", System.Data.OleDb.OleDbType.[Date], 0, "feed_time"), New System.Data.OleDb.OleDbParameter("amount", System.Data.OleDb.OleDbType.[Double], 0, "amount"), New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("feed_time", System.Data.OleDb.OleDbType.[Date], 0, "feed_time"), New System.Data.OleDb.OleDbParameter("amount", System.Data.OleDb.OleDbType.[Double], 0, "amount"), New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_amount", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_amount", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_amount", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_amount", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daQuery
        '
        Me.daQuery.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daQuery.InsertCommand = Me.OleDbInsertCommand1
        Me.daQuery.SelectCommand = Me.OleDbSelectCommand1
        Me.daQuery.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblBaby", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("feed_time", "feed_time"), New System.Data.Common.DataColumnMapping("amount", "amount"), New System.Data.Common.DataColumnMapping("feed_type", "feed_type")})})
        Me.daQuery.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'frmSummary
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(935, 775)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSummary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Summary Details"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.ugSummary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBBSummary1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSummary1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblSleepForwardMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepBackMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel89 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsSummary1 As BabyMonitor.dsSummary
    Friend WithEvents DsBBSummary1 As BabyMonitor.dsBBSummary
    Friend WithEvents ugSummary As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daQuery As System.Data.OleDb.OleDbDataAdapter
End Class
