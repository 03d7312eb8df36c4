<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTags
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
        Dim UltraLabel2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnCancel_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnSave_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel34_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraLabel3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Band_0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblTag", -1)
        Dim UltraGrid1_DisplayLayout_Band_0_Column_0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tag")
        Dim UltraGrid1_DisplayLayout_Band_0_Column_1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 0)
        Dim UltraGrid1_DisplayLayout_GroupByBox_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_GroupByBox_BandLabelAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_GroupByBox_PromptAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_ActiveCellAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_ActiveRowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_CardAreaAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_CellAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_GroupByRowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_HeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_RowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraButton1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnNew_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim btnReturn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTags))
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daTag = New System.Data.OleDb.OleDbDataAdapter
        Me.DsTag1 = New BabyMonitor.dsTag
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.btnNew = New Infragistics.Win.Misc.UltraButton
        Me.btnReturn = New Infragistics.Win.Misc.UltraButton
        CType(Me.DsTag1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel2
        '
        UltraLabel2_Appearance.ForeColor = System.Drawing.Color.DimGray
        UltraLabel2_Appearance.TextHAlignAsString = "Left"
        UltraLabel2_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = UltraLabel2_Appearance
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(13, 66)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(244, 24)
        Me.UltraLabel2.TabIndex = 1163
        Me.UltraLabel2.Text = "TAG DETAILS :"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        UltraLabel1_Appearance.BackColor = System.Drawing.Color.White
        UltraLabel1_Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraLabel1_Appearance.TextHAlignAsString = "Left"
        UltraLabel1_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = UltraLabel1_Appearance
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 36)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(298, 1)
        Me.UltraLabel1.TabIndex = 1162
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        btnCancel_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        btnCancel_Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnCancel_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        btnCancel_Appearance.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = btnCancel_Appearance
        Me.btnCancel.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnCancel.Location = New System.Drawing.Point(175, 488)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(50, 24)
        Me.btnCancel.TabIndex = 1161
        Me.btnCancel.Text = "Delete"
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        btnSave_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        btnSave_Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnSave_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        btnSave_Appearance.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = btnSave_Appearance
        Me.btnSave.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnSave.Location = New System.Drawing.Point(69, 488)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(50, 24)
        Me.btnSave.TabIndex = 1160
        Me.btnSave.Text = "Save"
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel34
        '
        UltraLabel34_Appearance.BackColor = System.Drawing.Color.White
        UltraLabel34_Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraLabel34_Appearance.TextHAlignAsString = "Left"
        UltraLabel34_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = UltraLabel34_Appearance
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(13, 96)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(268, 1)
        Me.UltraLabel34.TabIndex = 1155
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel3
        '
        UltraLabel3_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraLabel3_Appearance.BackColor2 = System.Drawing.Color.Lavender
        UltraLabel3_Appearance.ForeColor = System.Drawing.Color.Azure
        UltraLabel3_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = UltraLabel3_Appearance
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(298, 36)
        Me.UltraLabel3.TabIndex = 1151
        Me.UltraLabel3.Text = "Create or amend Tags"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT    tag" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblTag"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblTag` (`tag`) VALUES (?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE `tblTag` SET `tag` = ? WHERE ((`tag` = ?))"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag"), New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM `tblTag` WHERE ((`tag` = ?))"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daTag
        '
        Me.daTag.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daTag.InsertCommand = Me.OleDbInsertCommand1
        Me.daTag.SelectCommand = Me.OleDbSelectCommand1
        Me.daTag.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTag", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("tag", "tag")})})
        Me.daTag.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'DsTag1
        '
        Me.DsTag1.DataSetName = "dsTag"
        Me.DsTag1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.DsTag1
        UltraGrid1_DisplayLayout_Appearance.BackColor = System.Drawing.Color.Lavender
        UltraGrid1_DisplayLayout_Appearance.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = UltraGrid1_DisplayLayout_Appearance
        UltraGrid1_DisplayLayout_Band_0.ColHeadersVisible = False
        UltraGrid1_DisplayLayout_Band_0_Column_0.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band_0_Column_0.Header.VisiblePosition = 0
        UltraGrid1_DisplayLayout_Band_0_Column_0.Width = 223
        UltraGrid1_DisplayLayout_Band_0_Column_1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band_0_Column_1.DataType = GetType(Boolean)
        UltraGrid1_DisplayLayout_Band_0_Column_1.DefaultCellValue = False
        UltraGrid1_DisplayLayout_Band_0_Column_1.Header.VisiblePosition = 1
        UltraGrid1_DisplayLayout_Band_0_Column_1.NullText = ""
        UltraGrid1_DisplayLayout_Band_0_Column_1.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGrid1_DisplayLayout_Band_0_Column_1.Width = 25
        UltraGrid1_DisplayLayout_Band_0.Columns.AddRange(New Object() {UltraGrid1_DisplayLayout_Band_0_Column_0, UltraGrid1_DisplayLayout_Band_0_Column_1})
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGrid1_DisplayLayout_Band_0)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        UltraGrid1_DisplayLayout_GroupByBox_Appearance.BackColor = System.Drawing.SystemColors.ActiveBorder
        UltraGrid1_DisplayLayout_GroupByBox_Appearance.BackColor2 = System.Drawing.SystemColors.ControlDark
        UltraGrid1_DisplayLayout_GroupByBox_Appearance.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        UltraGrid1_DisplayLayout_GroupByBox_Appearance.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = UltraGrid1_DisplayLayout_GroupByBox_Appearance
        UltraGrid1_DisplayLayout_GroupByBox_BandLabelAppearance.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = UltraGrid1_DisplayLayout_GroupByBox_BandLabelAppearance
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.GroupByBox.Hidden = True
        UltraGrid1_DisplayLayout_GroupByBox_PromptAppearance.BackColor = System.Drawing.SystemColors.ControlLightLight
        UltraGrid1_DisplayLayout_GroupByBox_PromptAppearance.BackColor2 = System.Drawing.SystemColors.Control
        UltraGrid1_DisplayLayout_GroupByBox_PromptAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        UltraGrid1_DisplayLayout_GroupByBox_PromptAppearance.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = UltraGrid1_DisplayLayout_GroupByBox_PromptAppearance
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        UltraGrid1_DisplayLayout_Override_ActiveCellAppearance.BackColor = System.Drawing.SystemColors.Window
        UltraGrid1_DisplayLayout_Override_ActiveCellAppearance.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = UltraGrid1_DisplayLayout_Override_ActiveCellAppearance
        UltraGrid1_DisplayLayout_Override_ActiveRowAppearance.BackColor = System.Drawing.SystemColors.Highlight
        UltraGrid1_DisplayLayout_Override_ActiveRowAppearance.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = UltraGrid1_DisplayLayout_Override_ActiveRowAppearance
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        UltraGrid1_DisplayLayout_Override_CardAreaAppearance.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = UltraGrid1_DisplayLayout_Override_CardAreaAppearance
        UltraGrid1_DisplayLayout_Override_CellAppearance.BorderColor = System.Drawing.Color.Silver
        UltraGrid1_DisplayLayout_Override_CellAppearance.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = UltraGrid1_DisplayLayout_Override_CellAppearance
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        UltraGrid1_DisplayLayout_Override_GroupByRowAppearance.BackColor = System.Drawing.SystemColors.Control
        UltraGrid1_DisplayLayout_Override_GroupByRowAppearance.BackColor2 = System.Drawing.SystemColors.ControlDark
        UltraGrid1_DisplayLayout_Override_GroupByRowAppearance.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        UltraGrid1_DisplayLayout_Override_GroupByRowAppearance.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        UltraGrid1_DisplayLayout_Override_GroupByRowAppearance.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = UltraGrid1_DisplayLayout_Override_GroupByRowAppearance
        UltraGrid1_DisplayLayout_Override_HeaderAppearance.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = UltraGrid1_DisplayLayout_Override_HeaderAppearance
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        UltraGrid1_DisplayLayout_Override_RowAppearance.BackColor = System.Drawing.SystemColors.Window
        UltraGrid1_DisplayLayout_Override_RowAppearance.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = UltraGrid1_DisplayLayout_Override_RowAppearance
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = UltraGrid1_DisplayLayout_Override_TemplateAddRowAppearance
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Location = New System.Drawing.Point(13, 103)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(269, 380)
        Me.UltraGrid1.TabIndex = 1169
        Me.UltraGrid1.Text = "UltraGrid1"
        Me.UltraGrid1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton1
        '
        UltraButton1_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraButton1_Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        UltraButton1_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        UltraButton1_Appearance.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton1.Appearance = UltraButton1_Appearance
        Me.UltraButton1.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton1.Location = New System.Drawing.Point(13, 488)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(50, 24)
        Me.UltraButton1.TabIndex = 1170
        Me.UltraButton1.Text = "Cancel"
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnNew
        '
        btnNew_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        btnNew_Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnNew_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        btnNew_Appearance.ForeColor = System.Drawing.Color.Azure
        Me.btnNew.Appearance = btnNew_Appearance
        Me.btnNew.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnNew.Location = New System.Drawing.Point(231, 488)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(50, 24)
        Me.btnNew.TabIndex = 1171
        Me.btnNew.Text = "New"
        Me.btnNew.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnReturn
        '
        btnReturn_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        btnReturn_Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        btnReturn_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        btnReturn_Appearance.ForeColor = System.Drawing.Color.Azure
        Me.btnReturn.Appearance = btnReturn_Appearance
        Me.btnReturn.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnReturn.Location = New System.Drawing.Point(231, 66)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(50, 24)
        Me.btnReturn.TabIndex = 1172
        Me.btnReturn.Text = "Return"
        Me.btnReturn.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'frmTags
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(298, 524)
        Me.Controls.Add(Me.btnReturn)
        Me.Controls.Add(Me.btnNew)
        Me.Controls.Add(Me.UltraButton1)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTags"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.DsTag1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daTag As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsTag1 As BabyMonitor.dsTag
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNew As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
End Class
