Imports CrystalDecisions.CrystalReports.Engine
Imports System.ComponentModel
Imports System.Net.Mime.MediaTypeNames
Imports System.Data.SqlClient
Imports System.io


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim UltraGrid1_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblBaby", -1)
        Dim UltraGrid1_DisplayLayout_Band0_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("amount")
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Band0_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("candour_after")
        Dim UltraGrid1_DisplayLayout_Band0_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("candour_before")
        Dim UltraGrid1_DisplayLayout_Band0_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("feed_time")
        Dim UltraGrid1_DisplayLayout_Band0_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGrid1_DisplayLayout_Band0_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("feed_day")
        Dim UltraGrid1_DisplayLayout_Band0_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("wet", -1, "UltraDropDown1")
        Dim UltraGrid1_DisplayLayout_Band0_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirty", -1, "UltraDropDown1")
        Dim UltraGrid1_DisplayLayout_Band0_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("time_from_last_feed")
        Dim UltraGrid1_DisplayLayout_Band0_Column9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("feed_type")
        Dim UltraGrid1_DisplayLayout_Band0_Column10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("breast")
        Dim UltraGrid1_DisplayLayout_Band0_Column11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("solid_id", -1, "UltraDropDown2")
        Dim UltraGrid1_DisplayLayout_Band0_Column12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("solid_hit")
        Dim UltraGrid1_DisplayLayout_Band0_Column13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("solid_name")
        Dim UltraGrid1_DisplayLayout_Band0_Column14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Day", 0)
        Dim UltraGrid1_DisplayLayout_Band0_Column15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("feed_diff", 1)
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGrid1_DisplayLayout_Band0_Column16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("type_of_feed", 2)
        Dim UltraGrid1_DisplayLayout_Band0_Column17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tbf", 3)
        Dim summarySettings1 As Infragistics.Win.UltraWinGrid.SummarySettings = New Infragistics.Win.UltraWinGrid.SummarySettings("", Infragistics.Win.UltraWinGrid.SummaryType.Sum, Nothing, "amount", 0, True, "tblBaby", 0, Infragistics.Win.UltraWinGrid.SummaryPosition.UseSummaryPositionColumn, "amount", 0, True)
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim valueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim valueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim valueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim valueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim valueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim valueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim valueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim valueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim tab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim tab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ultraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ultraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ultraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim ultraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        UltraGrid1_DisplayLayout_Band0_Column0.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column0.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        appearance33.TextHAlignAsString = "Right"
        UltraGrid1_DisplayLayout_Band0_Column0.CellAppearance = appearance33
        appearance34.TextHAlignAsString = "Right"
        UltraGrid1_DisplayLayout_Band0_Column0.Header.Appearance = appearance34
        UltraGrid1_DisplayLayout_Band0_Column0.Header.Caption = "AMOUNT"
        UltraGrid1_DisplayLayout_Band0_Column0.Header.VisiblePosition = 6
        UltraGrid1_DisplayLayout_Band0_Column1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column1.Header.Caption = "COMMENT"
        UltraGrid1_DisplayLayout_Band0_Column1.Header.VisiblePosition = 8
        UltraGrid1_DisplayLayout_Band0_Column1.Width = 289
        UltraGrid1_DisplayLayout_Band0_Column2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column2.Header.VisiblePosition = 9
        UltraGrid1_DisplayLayout_Band0_Column2.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column2.Width = 250
        UltraGrid1_DisplayLayout_Band0_Column3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column3.Header.Caption = "FEED TIME"
        UltraGrid1_DisplayLayout_Band0_Column3.Header.VisiblePosition = 2
        UltraGrid1_DisplayLayout_Band0_Column3.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DateTimeWithSpin
        UltraGrid1_DisplayLayout_Band0_Column3.Width = 104
        UltraGrid1_DisplayLayout_Band0_Column4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column4.Header.VisiblePosition = 10
        UltraGrid1_DisplayLayout_Band0_Column4.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column4.HiddenWhenGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGrid1_DisplayLayout_Band0_Column5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column5.Header.Caption = "Feed day"
        UltraGrid1_DisplayLayout_Band0_Column5.Header.VisiblePosition = 0
        UltraGrid1_DisplayLayout_Band0_Column5.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column6.Header.Caption = "Wet"
        UltraGrid1_DisplayLayout_Band0_Column6.Header.VisiblePosition = 11
        UltraGrid1_DisplayLayout_Band0_Column6.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column6.Width = 61
        UltraGrid1_DisplayLayout_Band0_Column7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column7.Header.Caption = "Dirty"
        UltraGrid1_DisplayLayout_Band0_Column7.Header.VisiblePosition = 12
        UltraGrid1_DisplayLayout_Band0_Column7.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column7.Width = 59
        UltraGrid1_DisplayLayout_Band0_Column8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column8.Header.Caption = "TIME SINCE LAST FED"
        UltraGrid1_DisplayLayout_Band0_Column8.Header.VisiblePosition = 13
        UltraGrid1_DisplayLayout_Band0_Column8.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column9.Header.Caption = "CATEGORY OF FEED"
        UltraGrid1_DisplayLayout_Band0_Column9.Header.VisiblePosition = 3
        UltraGrid1_DisplayLayout_Band0_Column9.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column9.Width = 166
        UltraGrid1_DisplayLayout_Band0_Column10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column10.Header.Caption = "Breast"
        UltraGrid1_DisplayLayout_Band0_Column10.Header.VisiblePosition = 4
        UltraGrid1_DisplayLayout_Band0_Column10.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column10.Width = 63
        UltraGrid1_DisplayLayout_Band0_Column11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGrid1_DisplayLayout_Band0_Column11.CellDisplayStyle = Infragistics.Win.UltraWinGrid.CellDisplayStyle.FullEditorDisplay
        UltraGrid1_DisplayLayout_Band0_Column11.Header.Caption = "SOLIDS"
        UltraGrid1_DisplayLayout_Band0_Column11.Header.VisiblePosition = 14
        UltraGrid1_DisplayLayout_Band0_Column11.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column11.Width = 180
        UltraGrid1_DisplayLayout_Band0_Column12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column12.Header.VisiblePosition = 15
        UltraGrid1_DisplayLayout_Band0_Column12.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column13.Header.Caption = "SOLIDS"
        UltraGrid1_DisplayLayout_Band0_Column13.Header.VisiblePosition = 7
        UltraGrid1_DisplayLayout_Band0_Column13.Width = 181
        UltraGrid1_DisplayLayout_Band0_Column14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column14.DataType = GetType(System.DateTime)
        UltraGrid1_DisplayLayout_Band0_Column14.Header.VisiblePosition = 1
        UltraGrid1_DisplayLayout_Band0_Column14.Hidden = True
        UltraGrid1_DisplayLayout_Band0_Column14.Width = 76
        UltraGrid1_DisplayLayout_Band0_Column15.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        appearance35.TextHAlignAsString = "Right"
        UltraGrid1_DisplayLayout_Band0_Column15.CellAppearance = appearance35
        appearance36.TextHAlignAsString = "Right"
        UltraGrid1_DisplayLayout_Band0_Column15.Header.Appearance = appearance36
        UltraGrid1_DisplayLayout_Band0_Column15.Header.Caption = "TIME FROM LAST FEED"
        UltraGrid1_DisplayLayout_Band0_Column15.Header.VisiblePosition = 16
        UltraGrid1_DisplayLayout_Band0_Column15.Width = 119
        UltraGrid1_DisplayLayout_Band0_Column16.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column16.Header.Caption = "CATEGORY OF FEED"
        UltraGrid1_DisplayLayout_Band0_Column16.Header.VisiblePosition = 5
        UltraGrid1_DisplayLayout_Band0_Column16.Width = 259
        UltraGrid1_DisplayLayout_Band0_Column17.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGrid1_DisplayLayout_Band0_Column17.DataType = GetType(Double)
        UltraGrid1_DisplayLayout_Band0_Column17.Header.VisiblePosition = 17
        UltraGrid1_DisplayLayout_Band0_Column17.Hidden = True
        UltraGrid1_DisplayLayout_Band0.Columns.AddRange(New Object() {UltraGrid1_DisplayLayout_Band0_Column0, UltraGrid1_DisplayLayout_Band0_Column1, UltraGrid1_DisplayLayout_Band0_Column2, UltraGrid1_DisplayLayout_Band0_Column3, UltraGrid1_DisplayLayout_Band0_Column4, UltraGrid1_DisplayLayout_Band0_Column5, UltraGrid1_DisplayLayout_Band0_Column6, UltraGrid1_DisplayLayout_Band0_Column7, UltraGrid1_DisplayLayout_Band0_Column8, UltraGrid1_DisplayLayout_Band0_Column9, UltraGrid1_DisplayLayout_Band0_Column10, UltraGrid1_DisplayLayout_Band0_Column11, UltraGrid1_DisplayLayout_Band0_Column12, UltraGrid1_DisplayLayout_Band0_Column13, UltraGrid1_DisplayLayout_Band0_Column14, UltraGrid1_DisplayLayout_Band0_Column15, UltraGrid1_DisplayLayout_Band0_Column16, UltraGrid1_DisplayLayout_Band0_Column17})
        UltraGrid1_DisplayLayout_Band0.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGrid1_DisplayLayout_Band0.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        UltraGrid1_DisplayLayout_Band0.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        appearance37.TextHAlignAsString = "Right"
        summarySettings1.Appearance = appearance37
        summarySettings1.DisplayFormat = "{0}"
        summarySettings1.GroupBySummaryValueAppearance = appearance1
        UltraGrid1_DisplayLayout_Band0.Summaries.AddRange(New Infragistics.Win.UltraWinGrid.SummarySettings() {summarySettings1})
        UltraGrid1_DisplayLayout_Band0.SummaryFooterCaption = ""
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGrid1_DisplayLayout_Band0)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        appearance2.BackColor = System.Drawing.SystemColors.ActiveBorder
        appearance2.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance2.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        appearance2.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = appearance2
        appearance3.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = appearance3
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.GroupByBox.Hidden = True
        appearance4.BackColor = System.Drawing.SystemColors.ControlLightLight
        appearance4.BackColor2 = System.Drawing.SystemColors.Control
        appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance4.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = appearance4
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        appearance5.BackColor = System.Drawing.SystemColors.Window
        appearance5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = appearance5
        appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        appearance6.BackColor2 = System.Drawing.Color.White
        appearance6.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = appearance6
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        appearance7.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = appearance7
        appearance8.BorderColor = System.Drawing.Color.Silver
        appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = appearance8
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        appearance71.BackColor = System.Drawing.SystemColors.Control
        appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
        appearance71.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        appearance71.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = appearance71
        appearance12.FontData.SizeInPoints = 8.0!
        appearance12.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = appearance12
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        appearance52.BackColor = System.Drawing.SystemColors.Window
        appearance52.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = appearance52
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        appearance51.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = appearance51
        Me.UltraGrid1.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Horizontal
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraGrid1.Location = New System.Drawing.Point(7, 33)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(1038, 221)
        Me.UltraGrid1.TabIndex = 1078
        Me.UltraGrid1.Text = "UltraGrid1"
        Me.DsBabyFeed1BindingSource.DataSource = Me.DsBabyFeed1
        Me.DsBabyFeed1BindingSource.Position = 0
        Me.DsBabyFeed1.DataSetName = "dsBabyFeed"
        Me.DsBabyFeed1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        appearance13.BackColor2 = System.Drawing.Color.Lavender
        appearance13.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance13.FontData.BoldAsString = "True"
        appearance13.ForeColor = System.Drawing.Color.White
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblPeriod.Appearance = appearance13
        Me.lblPeriod.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblPeriod.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPeriod.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPeriod.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(246, 335)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(108, 24)
        Me.lblPeriod.TabIndex = 1223
        Me.lblPeriod.Text = "FEED PERIODS"
        Me.lblPeriod.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        appearance32.BackColor2 = System.Drawing.Color.Lavender
        appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance32.FontData.BoldAsString = "True"
        appearance32.ForeColor = System.Drawing.Color.White
        appearance32.TextHAlignAsString = "Center"
        appearance32.TextVAlignAsString = "Middle"
        Me.lblInstanceCharts.Appearance = appearance32
        Me.lblInstanceCharts.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblInstanceCharts.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblInstanceCharts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInstanceCharts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstanceCharts.Location = New System.Drawing.Point(127, 335)
        Me.lblInstanceCharts.Name = "lblInstanceCharts"
        Me.lblInstanceCharts.Size = New System.Drawing.Size(113, 24)
        Me.lblInstanceCharts.TabIndex = 1222
        Me.lblInstanceCharts.Text = "INSTANCE CHARTS"
        Me.lblInstanceCharts.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.uceFeedType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.uceFeedType.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        valueListItem8.DataValue = "Feed amounts by instance"
        valueListItem9.DataValue = "Feed amounts by day"
        valueListItem3.DataValue = "Feeding hours (By Instance)"
        valueListItem10.DataValue = "Feeding hours (Avg Amount)"
        Me.uceFeedType.Items.AddRange(New Infragistics.Win.ValueListItem() {valueListItem8, valueListItem9, valueListItem3, valueListItem10})
        Me.uceFeedType.Location = New System.Drawing.Point(601, 337)
        Me.uceFeedType.Name = "uceFeedType"
        Me.uceFeedType.Size = New System.Drawing.Size(232, 21)
        Me.uceFeedType.TabIndex = 1128
        appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        appearance43.BackColor2 = System.Drawing.Color.Lavender
        appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance43.FontData.BoldAsString = "True"
        appearance43.ForeColor = System.Drawing.Color.White
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblDailyCharts.Appearance = appearance43
        Me.lblDailyCharts.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblDailyCharts.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDailyCharts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDailyCharts.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDailyCharts.Location = New System.Drawing.Point(9, 335)
        Me.lblDailyCharts.Name = "lblDailyCharts"
        Me.lblDailyCharts.Size = New System.Drawing.Size(112, 24)
        Me.lblDailyCharts.TabIndex = 1221
        Me.lblDailyCharts.Text = "VOLUME CHARTS"
        Me.lblDailyCharts.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.uceFeedPeriod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.uceFeedPeriod.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        valueListItem4.DataValue = "week"
        valueListItem4.DisplayText = "One Week"
        valueListItem5.DataValue = "fortnight"
        valueListItem5.DisplayText = "Two Weeks"
        valueListItem6.DataValue = "month"
        valueListItem6.DisplayText = "Thirty Days"
        valueListItem7.DataValue = "history"
        valueListItem7.DisplayText = "As defined by history filters above"
        Me.uceFeedPeriod.Items.AddRange(New Infragistics.Win.ValueListItem() {valueListItem4, valueListItem5, valueListItem6, valueListItem7})
        Me.uceFeedPeriod.Location = New System.Drawing.Point(882, 335)
        Me.uceFeedPeriod.Name = "uceFeedPeriod"
        Me.uceFeedPeriod.Size = New System.Drawing.Size(193, 21)
        Me.uceFeedPeriod.TabIndex = 1141
        appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        appearance59.BackColor2 = System.Drawing.Color.White
        appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance59.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        appearance59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel142.Appearance = appearance59
        Me.UltraLabel142.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel142.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel142.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel142.Location = New System.Drawing.Point(9, 306)
        Me.UltraLabel142.Name = "UltraLabel142"
        Me.UltraLabel142.Size = New System.Drawing.Size(1067, 24)
        Me.UltraLabel142.TabIndex = 1152
        Me.UltraLabel142.Text = "Feeding Charts : Discover trends in your baby's feeding habits"
        Me.UltraLabel142.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        appearance58.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        appearance58.FontData.BoldAsString = "True"
        appearance58.FontData.Name = "Arial"
        appearance58.FontData.SizeInPoints = 9.0!
        appearance58.ForeColor = System.Drawing.Color.Azure
        Me.utFeedCharts.Appearance = appearance58
        Me.utFeedCharts.Controls.Add(Me.UltraTabSharedControlsPage2)
        Me.utFeedCharts.Controls.Add(Me.UltraTabPageControl8)
        Me.utFeedCharts.Controls.Add(Me.UltraTabPageControl9)
        Me.utFeedCharts.Controls.Add(Me.UltraTabPageControl10)
        Me.utFeedCharts.Controls.Add(Me.UltraTabPageControl11)
        Me.utFeedCharts.Controls.Add(Me.UltraTabPageControl12)
        Me.utFeedCharts.Controls.Add(Me.UltraTabPageControl13)
        Me.utFeedCharts.Location = New System.Drawing.Point(9, 366)
        Me.utFeedCharts.Name = "utFeedCharts"
        Me.utFeedCharts.SharedControlsPage = Me.UltraTabSharedControlsPage2
        Me.utFeedCharts.Size = New System.Drawing.Size(1062, 346)
        Me.utFeedCharts.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.StateButtons
        appearance116.BackColor = System.Drawing.Color.White
        Me.utFeedCharts.TabHeaderAreaAppearance = appearance116
        Me.utFeedCharts.TabIndex = 1129
        tab1.Key = "Day"
        tab1.TabPage = Me.UltraTabPageControl10
        tab1.Text = "Charts by Day Totals"
        tab2.Key = "Instance"
        tab2.TabPage = Me.UltraTabPageControl11
        tab2.Text = "Feed Times"
        ultraTab3.Key = "Charts"
        ultraTab3.TabPage = Me.UltraTabPageControl8
        ultraTab3.Text = "Feeding charts"
        ultraTab4.Key = "Accumulated"
        ultraTab4.TabPage = Me.UltraTabPageControl13
        ultraTab4.Text = "Accumulated Totals"
        ultraTab5.Key = "Statistics"
        ultraTab5.TabPage = Me.UltraTabPageControl9
        ultraTab5.Text = "Statistics"
        ultraTab6.TabPage = Me.UltraTabPageControl12
        ultraTab6.Text = "tab1"
        Me.utFeedCharts.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {tab1, tab2, ultraTab3, ultraTab4, ultraTab5, ultraTab6})
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(1062, 346)
        appearance115.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        appearance115.BackColor2 = System.Drawing.Color.White
        appearance115.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance115.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        appearance115.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        appearance115.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = appearance115
        Me.UltraLabel64.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel64.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel64.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel64.Location = New System.Drawing.Point(9, 9)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(1065, 21)
        Me.UltraLabel64.TabIndex = 1122
        Me.UltraLabel64.Text = "Feeding history"
        Me.UltraLabel64.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTabPageControl2.Controls.Add(Me.Panel6)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1098, 718)
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.lblSleepForwardMonth)
        Me.Panel6.Controls.Add(Me.lblSleepBackMonth)
        Me.Panel6.Controls.Add(Me.lblSleepMonth)
        Me.Panel6.Controls.Add(Me.Panel2)
        Me.Panel6.Controls.Add(Me.UltraLabel77)
        Me.Panel6.Controls.Add(Me.UltraLabel86)
        Me.Panel6.Controls.Add(Me.lblSleepTimePeriod)
        Me.Panel6.Controls.Add(Me.UltraLabel31)
        Me.Panel6.Controls.Add(Me.UltraLabel81)
        Me.Panel6.Controls.Add(Me.UltraLabel84)
        Me.Panel6.Controls.Add(Me.UltraLabel89)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1098, 718)
        Me.Panel6.TabIndex = 1
        appearance117.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        appearance117.BackColor2 = System.Drawing.Color.Lavender
        appearance117.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance117.FontData.BoldAsString = "True"
        appearance117.ForeColor = System.Drawing.Color.White
        appearance117.TextHAlignAsString = "Center"
        appearance117.TextVAlignAsString = "Middle"
        Me.lblSleepForwardMonth.Appearance = appearance117
        Me.lblSleepForwardMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblSleepForwardMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepForwardMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepForwardMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepForwardMonth.Location = New System.Drawing.Point(202, 42)
        Me.lblSleepForwardMonth.Name = "lblSleepForwardMonth"
        Me.lblSleepForwardMonth.Size = New System.Drawing.Size(69, 24)
        Me.lblSleepForwardMonth.TabIndex = 1220
        Me.lblSleepForwardMonth.Text = "Forward >"
        Me.lblSleepForwardMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        appearance135.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        appearance135.BackColor2 = System.Drawing.Color.Lavender
        appearance135.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance135.FontData.BoldAsString = "True"
        appearance135.ForeColor = System.Drawing.Color.White
        appearance135.TextHAlignAsString = "Center"
        appearance135.TextVAlignAsString = "Middle"
        Me.lblSleepBackMonth.Appearance = appearance135
        Me.lblSleepBackMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblSleepBackMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepBackMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepBackMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepBackMonth.Location = New System.Drawing.Point(16, 42)
        Me.lblSleepBackMonth.Name = "lblSleepBackMonth"
        Me.lblSleepBackMonth.Size = New System.Drawing.Size(64, 24)
        Me.lblSleepBackMonth.TabIndex = 1219
        Me.lblSleepBackMonth.Text = "< Back"
        Me.lblSleepBackMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        appearance133.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(188, Byte), Integer))
        appearance133.BackColor2 = System.Drawing.Color.Lavender
        appearance133.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
        appearance133.FontData.BoldAsString = "True"
        appearance133.ForeColor = System.Drawing.Color.White
        appearance133.TextHAlignAsString = "Center"
        appearance133.TextVAlignAsString = "Middle"
        Me.lblSleepMonth.Appearance = appearance133
        Me.lblSleepMonth.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblSleepMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSleepMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepMonth.Location = New System.Drawing.Point(84, 42)
        Me.lblSleepMonth.Name = "lblSleepMonth"
        Me.lblSleepMonth.Size = New System.Drawing.Size(114, 24)
        Me.lblSleepMonth.TabIndex = 1218
        Me.lblSleepMonth.Text = "December 2008"
        Me.lblSleepMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.Panel2.Controls.Add(Me.ugSleepRight)
        Me.Panel2.Controls.Add(Me.ugsleepLeft)
        Me.Panel2.Controls.Add(Me.ugSleep)
        Me.Panel2.Controls.Add(Me.ugSleepFooter)
        Me.Panel2.Location = New System.Drawing.Point(17, 71)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1043, 644)
        Me.Panel2.TabIndex = 1217
        Me.ugSleepRight.DataSource = Me.DsSleepChart1
        appearance14.BackColor = System.Drawing.SystemColors.Window
        appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugSleepRight.DisplayLayout.Appearance = appearance14
    End Sub

#End Region

End Class
