Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.SqlTypes
Imports System.Data.odbc
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports System.Windows.forms.DataGridTableStyle
Imports System.Windows.forms.Screen
Imports System.Object
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()


        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton17 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim DateButton18 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand42 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblNappy", -1)
        Dim UltraGridColumn171 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn172 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("wet", -1, "UltraDropDown1")
        Dim UltraGridColumn173 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dirty", -1, "UltraDropDown1")
        Dim UltraGridColumn174 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nappy_time")
        Dim UltraGridColumn175 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disposition")
        Dim UltraGridColumn176 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("texture")
        Dim UltraGridColumn177 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comments")
        Dim UltraGridColumn178 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cream1")
        Dim UltraGridColumn179 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cream2")
        Dim UltraGridColumn180 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cream3")
        Dim UltraGridColumn181 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cream4")
        Dim UltraGridColumn182 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cream5")
        Dim UltraGridColumn183 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("cream6")
        Dim UltraGridColumn184 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nappytype")
        Dim UltraGridColumn185 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("rash_status")
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand165 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.ugNappyMonthFooter.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.ugNappyMonthFooter.DisplayLayout.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Me.ugNappyMonthFooter.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugNappyMonthFooter.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugNappyMonthFooter.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Me.ugNappyMonthFooter.DisplayLayout.Override.CardAreaAppearance = Appearance38
        Appearance120.BorderColor = System.Drawing.Color.Silver
        Appearance120.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugNappyMonthFooter.DisplayLayout.Override.CellAppearance = Appearance120
        Me.ugNappyMonthFooter.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.ugNappyMonthFooter.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugNappyMonthFooter.DisplayLayout.Override.CellPadding = 0
        Appearance121.BackColor = System.Drawing.SystemColors.Control
        Appearance121.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance121.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance121.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance121.BorderColor = System.Drawing.SystemColors.Window
        Me.ugNappyMonthFooter.DisplayLayout.Override.GroupByRowAppearance = Appearance121
        Appearance132.TextHAlignAsString = "Left"
        Me.ugNappyMonthFooter.DisplayLayout.Override.HeaderAppearance = Appearance132
        Me.ugNappyMonthFooter.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.Select
        Me.ugNappyMonthFooter.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Me.ugNappyMonthFooter.DisplayLayout.Override.MaxSelectedCells = 1
        Me.ugNappyMonthFooter.DisplayLayout.Override.MaxSelectedRows = 0
        Appearance144.BackColor = System.Drawing.SystemColors.Window
        Appearance144.BorderColor = System.Drawing.Color.Silver
        Me.ugNappyMonthFooter.DisplayLayout.Override.RowAppearance = Appearance144
        Me.ugNappyMonthFooter.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugNappyMonthFooter.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugNappyMonthFooter.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugNappyMonthFooter.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugNappyMonthFooter.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance134.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugNappyMonthFooter.DisplayLayout.Override.TemplateAddRowAppearance = Appearance134
        Me.ugNappyMonthFooter.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.None
        Me.ugNappyMonthFooter.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugNappyMonthFooter.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugNappyMonthFooter.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugNappyMonthFooter.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugNappyMonthFooter.Location = New System.Drawing.Point(11, 600)
        Me.ugNappyMonthFooter.Name = "ugNappyMonthFooter"
        Me.ugNappyMonthFooter.Size = New System.Drawing.Size(615, 25)
        Me.ugNappyMonthFooter.TabIndex = 1213
        Me.ugNappyMonthFooter.Text = "UltraGrid5"
        Appearance118.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance118.TextHAlignAsString = "Left"
        Appearance118.TextVAlignAsString = "Middle"
        Me.UltraLabel78.Appearance = Appearance118
        Me.UltraLabel78.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel78.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel78.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel78.Location = New System.Drawing.Point(765, 39)
        Me.UltraLabel78.Name = "UltraLabel78"
        Me.UltraLabel78.Size = New System.Drawing.Size(28, 24)
        Me.UltraLabel78.TabIndex = 1212
        Me.UltraLabel78.Text = "To :"
        Me.UltraLabel78.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.uccNappyTo.BackColor = System.Drawing.SystemColors.Window
        Me.uccNappyTo.BorderStyle = Infragistics.Win.UIElementBorderStyle.WindowsVista
        Me.uccNappyTo.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.uccNappyTo.DateButtons.Add(DateButton17)
        Me.uccNappyTo.Location = New System.Drawing.Point(792, 40)
        Me.uccNappyTo.Name = "uccNappyTo"
        Me.uccNappyTo.NonAutoSizeHeight = 21
        Me.uccNappyTo.Size = New System.Drawing.Size(86, 21)
        Me.uccNappyTo.TabIndex = 1211
        Me.uccNappyTo.Value = New Date(2008, 9, 5, 0, 0, 0, 0)
        Me.uccNappyFrom.BackColor = System.Drawing.SystemColors.Window
        Me.uccNappyFrom.BorderStyle = Infragistics.Win.UIElementBorderStyle.WindowsVista
        Me.uccNappyFrom.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.uccNappyFrom.DateButtons.Add(DateButton18)
        Me.uccNappyFrom.Location = New System.Drawing.Point(675, 41)
        Me.uccNappyFrom.Name = "uccNappyFrom"
        Me.uccNappyFrom.NonAutoSizeHeight = 21
        Me.uccNappyFrom.Size = New System.Drawing.Size(86, 21)
        Me.uccNappyFrom.TabIndex = 1210
        Me.uccNappyFrom.Value = New Date(2008, 9, 5, 0, 0, 0, 0)
        Appearance145.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance145.BackColor2 = System.Drawing.Color.White
        Appearance145.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance145.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance145.TextVAlignAsString = "Middle"
        Me.UltraLabel79.Appearance = Appearance145
        Me.UltraLabel79.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel79.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel79.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel79.Location = New System.Drawing.Point(638, 6)
        Me.UltraLabel79.Name = "UltraLabel79"
        Me.UltraLabel79.Size = New System.Drawing.Size(453, 23)
        Me.UltraLabel79.TabIndex = 1209
        Me.UltraLabel79.Text = "Nappy records"
        Me.UltraLabel79.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance122.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance122.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance122.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance122.ForeColor = System.Drawing.Color.Azure
        Me.btnEditNappy.Appearance = Appearance122
        Me.btnEditNappy.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnEditNappy.Location = New System.Drawing.Point(973, 38)
        Me.btnEditNappy.Name = "btnEditNappy"
        Me.btnEditNappy.Size = New System.Drawing.Size(56, 24)
        Me.btnEditNappy.TabIndex = 1208
        Me.btnEditNappy.Text = "Edit"
        Me.btnEditNappy.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.UltraLabel80.Appearance = Appearance25
        Me.UltraLabel80.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel80.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel80.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel80.Location = New System.Drawing.Point(638, 41)
        Me.UltraLabel80.Name = "UltraLabel80"
        Me.UltraLabel80.Size = New System.Drawing.Size(39, 20)
        Me.UltraLabel80.TabIndex = 1207
        Me.UltraLabel80.Text = "From :"
        Me.UltraLabel80.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugNappy.DataSource = Me.DsNappy2
        Appearance91.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugNappy.DisplayLayout.Appearance = Appearance91
        UltraGridColumn171.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn171.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn171.Header.VisiblePosition = 5
        UltraGridColumn171.Hidden = True
        UltraGridColumn171.HiddenWhenGroupBy = Infragistics.Win.DefaultableBoolean.[False]
        UltraGridColumn172.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn172.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn172.Header.Caption = "Wet"
        UltraGridColumn172.Header.VisiblePosition = 1
        UltraGridColumn172.Width = 44
        UltraGridColumn173.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn173.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn173.Header.Caption = "Dirty"
        UltraGridColumn173.Header.VisiblePosition = 2
        UltraGridColumn173.Width = 39
        UltraGridColumn174.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn174.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn174.Header.Caption = "Change Time"
        UltraGridColumn174.Header.VisiblePosition = 0
        UltraGridColumn174.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.DateTimeWithSpin
        UltraGridColumn174.Width = 104
        UltraGridColumn175.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn175.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn175.Header.Caption = "Disposition"
        UltraGridColumn175.Header.VisiblePosition = 3
        UltraGridColumn175.Hidden = True
        UltraGridColumn175.Width = 119
        UltraGridColumn176.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn176.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn176.Header.Caption = "Texture"
        UltraGridColumn176.Header.VisiblePosition = 4
        UltraGridColumn176.Hidden = True
        UltraGridColumn176.Width = 133
        UltraGridColumn177.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn177.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn177.Header.Caption = "Comments"
        UltraGridColumn177.Header.VisiblePosition = 6
        UltraGridColumn177.Width = 240
        UltraGridColumn178.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn178.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn178.Header.Caption = "Cream"
        UltraGridColumn178.Header.VisiblePosition = 7
        UltraGridColumn178.Hidden = True
        UltraGridColumn179.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn179.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn179.Header.VisiblePosition = 8
        UltraGridColumn179.Hidden = True
        UltraGridColumn180.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn180.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn180.Header.VisiblePosition = 9
        UltraGridColumn180.Hidden = True
        UltraGridColumn181.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn181.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn181.Header.VisiblePosition = 10
        UltraGridColumn181.Hidden = True
        UltraGridColumn182.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn182.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn182.Header.VisiblePosition = 11
        UltraGridColumn182.Hidden = True
        UltraGridColumn183.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn183.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn183.Header.VisiblePosition = 12
        UltraGridColumn183.Hidden = True
        UltraGridColumn184.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn184.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn184.Header.Caption = "Nappy Make"
        UltraGridColumn184.Header.VisiblePosition = 13
        UltraGridColumn184.Hidden = True
        UltraGridColumn184.Width = 151
        UltraGridColumn185.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn185.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        UltraGridColumn185.Header.Caption = "Rash Status"
        UltraGridColumn185.Header.VisiblePosition = 14
        UltraGridColumn185.Hidden = True
        UltraGridColumn185.Width = 179
        UltraGridBand42.Columns.AddRange(New Object() {UltraGridColumn171, UltraGridColumn172, UltraGridColumn173, UltraGridColumn174, UltraGridColumn175, UltraGridColumn176, UltraGridColumn177, UltraGridColumn178, UltraGridColumn179, UltraGridColumn180, UltraGridColumn181, UltraGridColumn182, UltraGridColumn183, UltraGridColumn184, UltraGridColumn185})
        UltraGridBand42.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
        UltraGridBand42.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand42.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugNappy.DisplayLayout.BandsSerializer.Add(UltraGridBand42)
        Me.ugNappy.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugNappy.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance72.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance72.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance72.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance72.BorderColor = System.Drawing.SystemColors.Window
        Me.ugNappy.DisplayLayout.GroupByBox.Appearance = Appearance72
        Appearance148.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugNappy.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance148
        Me.ugNappy.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugNappy.DisplayLayout.GroupByBox.Hidden = True
        Appearance129.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance129.BackColor2 = System.Drawing.SystemColors.Control
        Appearance129.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance129.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugNappy.DisplayLayout.GroupByBox.PromptAppearance = Appearance129
        Me.ugNappy.DisplayLayout.MaxColScrollRegions = 1
        Me.ugNappy.DisplayLayout.MaxRowScrollRegions = 1
        Appearance152.BackColor = System.Drawing.SystemColors.Window
        Appearance152.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugNappy.DisplayLayout.Override.ActiveCellAppearance = Appearance152
        Appearance153.BackColor = System.Drawing.SystemColors.Highlight
        Appearance153.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugNappy.DisplayLayout.Override.ActiveRowAppearance = Appearance153
        Me.ugNappy.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugNappy.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance135.BackColor = System.Drawing.SystemColors.Window
        Me.ugNappy.DisplayLayout.Override.CardAreaAppearance = Appearance135
        Appearance155.BorderColor = System.Drawing.Color.Silver
        Appearance155.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugNappy.DisplayLayout.Override.CellAppearance = Appearance155
        Me.ugNappy.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugNappy.DisplayLayout.Override.CellPadding = 0
        Appearance156.BackColor = System.Drawing.SystemColors.Control
        Appearance156.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance156.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance156.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance156.BorderColor = System.Drawing.SystemColors.Window
        Me.ugNappy.DisplayLayout.Override.GroupByRowAppearance = Appearance156
        Appearance158.TextHAlignAsString = "Left"
        Me.ugNappy.DisplayLayout.Override.HeaderAppearance = Appearance158
        Me.ugNappy.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugNappy.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance160.BackColor = System.Drawing.SystemColors.Window
        Appearance160.BorderColor = System.Drawing.Color.Silver
        Me.ugNappy.DisplayLayout.Override.RowAppearance = Appearance160
        Me.ugNappy.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance139.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugNappy.DisplayLayout.Override.TemplateAddRowAppearance = Appearance139
        Me.ugNappy.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ugNappy.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugNappy.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugNappy.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugNappy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugNappy.Location = New System.Drawing.Point(639, 75)
        Me.ugNappy.Name = "ugNappy"
        Me.ugNappy.Size = New System.Drawing.Size(451, 525)
        Me.ugNappy.TabIndex = 1206
        Me.ugNappy.Text = "UltraGrid2"
        'DsNappy2
        Me.DsNappy2.DataSetName = "dsNappy"
        Me.DsNappy2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Appearance142.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance142.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance142.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance142.ForeColor = System.Drawing.Color.Azure
        Me.btnNewNappy.Appearance = Appearance142
        Me.btnNewNappy.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnNewNappy.Location = New System.Drawing.Point(909, 38)
        Me.btnNewNappy.Name = "btnNewNappy"
        Me.btnNewNappy.Size = New System.Drawing.Size(56, 24)
        Me.btnNewNappy.TabIndex = 1205
        Me.btnNewNappy.Text = "New"
        Me.btnNewNappy.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance165.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance165.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance165.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance165.ForeColor = System.Drawing.Color.Azure
        Me.btnNappyDelete.Appearance = Appearance165
        Me.btnNappyDelete.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnNappyDelete.Location = New System.Drawing.Point(1035, 38)
        Me.btnNappyDelete.Name = "btnNappyDelete"
        Me.btnNappyDelete.Size = New System.Drawing.Size(56, 24)
        Me.btnNappyDelete.TabIndex = 1204
        Me.btnNappyDelete.Text = "Delete"
        Me.btnNappyDelete.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance170.ForeColor = System.Drawing.Color.DimGray
        Appearance170.TextHAlignAsString = "Left"
        Appearance170.TextVAlignAsString = "Middle"
        Me.UltraLabel85.Appearance = Appearance170
        Me.UltraLabel85.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel85.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel85.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel85.Location = New System.Drawing.Point(489, 43)
        Me.UltraLabel85.Name = "UltraLabel85"
        Me.UltraLabel85.Size = New System.Drawing.Size(48, 15)
        Me.UltraLabel85.TabIndex = 1203
        Me.UltraLabel85.Text = "Dirty"
        Me.UltraLabel85.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance169.BackColor = System.Drawing.Color.Brown
        Appearance169.BackColor2 = System.Drawing.Color.White
        Appearance169.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance169.ForeColor = System.Drawing.Color.DimGray
        Appearance169.TextHAlignAsString = "Left"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblDirty.Appearance = Appearance169
        Me.lblDirty.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblDirty.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDirty.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirty.Location = New System.Drawing.Point(465, 43)
        Me.lblDirty.Name = "lblDirty"
        Me.lblDirty.Size = New System.Drawing.Size(16, 15)
        Me.lblDirty.TabIndex = 1202
        Me.lblDirty.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance167.ForeColor = System.Drawing.Color.DimGray
        Appearance167.TextHAlignAsString = "Left"
        Appearance167.TextVAlignAsString = "Middle"
        Me.UltraLabel83.Appearance = Appearance167
        Me.UltraLabel83.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel83.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel83.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel83.Location = New System.Drawing.Point(400, 44)
        Me.UltraLabel83.Name = "UltraLabel83"
        Me.UltraLabel83.Size = New System.Drawing.Size(53, 15)
        Me.UltraLabel83.TabIndex = 1201
        Me.UltraLabel83.Text = "Wet"
        Me.UltraLabel83.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance171.BackColor = System.Drawing.Color.Blue
        Appearance171.BackColor2 = System.Drawing.Color.White
        Appearance171.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance171.ForeColor = System.Drawing.Color.DimGray
        Appearance171.TextHAlignAsString = "Left"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblWet.Appearance = Appearance171
        Me.lblWet.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblWet.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblWet.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWet.Location = New System.Drawing.Point(376, 44)
        Me.lblWet.Name = "lblWet"
        Me.lblWet.Size = New System.Drawing.Size(16, 15)
        Me.lblWet.TabIndex = 1200
        Me.lblWet.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance163.ForeColor = System.Drawing.Color.DimGray
        Appearance163.TextHAlignAsString = "Left"
        Appearance163.TextVAlignAsString = "Middle"
        Me.UltraLabel82.Appearance = Appearance163
        Me.UltraLabel82.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel82.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel82.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel82.Location = New System.Drawing.Point(571, 43)
        Me.UltraLabel82.Name = "UltraLabel82"
        Me.UltraLabel82.Size = New System.Drawing.Size(64, 15)
        Me.UltraLabel82.TabIndex = 1199
        Me.UltraLabel82.Text = "Wet && Dirty"
        Me.UltraLabel82.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance166.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(121, Byte), Integer))
        Appearance166.BackColor2 = System.Drawing.Color.White
        Appearance166.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance166.ForeColor = System.Drawing.Color.DimGray
        Appearance166.TextHAlignAsString = "Left"
        Appearance166.TextVAlignAsString = "Middle"
        Me.lblWetandDirty.Appearance = Appearance166
        Me.lblWetandDirty.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.lblWetandDirty.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblWetandDirty.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWetandDirty.Location = New System.Drawing.Point(547, 43)
        Me.lblWetandDirty.Name = "lblWetandDirty"
        Me.lblWetandDirty.Size = New System.Drawing.Size(16, 15)
        Me.lblWetandDirty.TabIndex = 1198
        Me.lblWetandDirty.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance164.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance164.BackColor2 = System.Drawing.Color.White
        Appearance164.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance164.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance164.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance164.TextVAlignAsString = "Middle"
        Me.UltraLabel50.Appearance = Appearance164
        Me.UltraLabel50.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel50.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel50.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel50.Location = New System.Drawing.Point(13, 6)
        Me.UltraLabel50.Name = "UltraLabel50"
        Me.UltraLabel50.Size = New System.Drawing.Size(613, 21)
        Me.UltraLabel50.TabIndex = 1181
        Me.UltraLabel50.Text = "Nappy Tracking"
        Me.UltraLabel50.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance161.BackColor = System.Drawing.SystemColors.Window
        Appearance161.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugNappyMonth.DisplayLayout.Appearance = Appearance161
        UltraGridBand165.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand165.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Appearance162.BackColor = System.Drawing.Color.Transparent
        UltraGridBand165.Override.SelectedCellAppearance = Appearance162
        UltraGridBand165.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        UltraGridBand165.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand165.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand165.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugNappyMonth.DisplayLayout.BandsSerializer.Add(UltraGridBand165)
        Me.ugNappyMonth.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugNappyMonth.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance71.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance71.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance71.BorderColor = System.Drawing.SystemColors.Window
        Me.ugNappyMonth.DisplayLayout.GroupByBox.Appearance = Appearance71
        Appearance73.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugNappyMonth.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance73
        Me.ugNappyMonth.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugNappyMonth.DisplayLayout.GroupByBox.Hidden = True
        Appearance168.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance168.BackColor2 = System.Drawing.SystemColors.Control
        Appearance168.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance168.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugNappyMonth.DisplayLayout.GroupByBox.PromptAppearance = Appearance168
        Me.ugNappyMonth.DisplayLayout.MaxColScrollRegions = 1
        Me.ugNappyMonth.DisplayLayout.MaxRowScrollRegions = 1
        Appearance74.BackColor = System.Drawing.Color.Transparent
        Me.ugNappyMonth.DisplayLayout.Override.ActiveCellAppearance = Appearance74
        Me.ugNappyMonth.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Me.ugNappyMonth.DisplayLayout.Override.AllowRowLayoutCellSizing = Infragistics.Win.UltraWinGrid.RowLayoutSizing.None
        Me.ugNappyMonth.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugNappyMonth.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugNappyMonth.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance75.BackColor = System.Drawing.SystemColors.Window
        Me.ugNappyMonth.DisplayLayout.Override.CardAreaAppearance = Appearance75
        Appearance176.BorderColor = System.Drawing.Color.Silver
        Appearance176.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugNappyMonth.DisplayLayout.Override.CellAppearance = Appearance176
        Me.ugNappyMonth.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        Me.ugNappyMonth.DisplayLayout.Override.CellMultiLine = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugNappyMonth.DisplayLayout.Override.CellPadding = 0
        Appearance172.BackColor = System.Drawing.SystemColors.Control
        Appearance172.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance172.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance172.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance172.BorderColor = System.Drawing.SystemColors.Window
        Me.ugNappyMonth.DisplayLayout.Override.GroupByRowAppearance = Appearance172
        Appearance173.TextHAlignAsString = "Left"
        Me.ugNappyMonth.DisplayLayout.Override.HeaderAppearance = Appearance173
        Me.ugNappyMonth.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.Select
        Me.ugNappyMonth.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Me.ugNappyMonth.DisplayLayout.Override.MaxSelectedCells = 1
        Me.ugNappyMonth.DisplayLayout.Override.MaxSelectedRows = 0
        Appearance174.BackColor = System.Drawing.SystemColors.Window
        Appearance174.BorderColor = System.Drawing.Color.Silver
        Me.ugNappyMonth.DisplayLayout.Override.RowAppearance = Appearance174
        Me.ugNappyMonth.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugNappyMonth.DisplayLayout.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugNappyMonth.DisplayLayout.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugNappyMonth.DisplayLayout.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugNappyMonth.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Appearance175.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugNappyMonth.DisplayLayout.Override.TemplateAddRowAppearance = Appearance175
        Me.ugNappyMonth.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugNappyMonth.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugNappyMonth.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugNappyMonth.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugNappyMonth.Location = New System.Drawing.Point(11, 75)
        Me.ugNappyMonth.Name = "ugNappyMonth"
        Me.ugNappyMonth.Size = New System.Drawing.Size(615, 525)
        Me.ugNappyMonth.TabIndex = 2
        Me.ugNappyMonth.Text = "UltraGrid5"
        Me.UltraTabPageControl7.Controls.Add(Me.Panel11)
        Me.UltraTabPageControl7.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl7.Name = "UltraTabPageControl7"
        Me.UltraTabPageControl7.Size = New System.Drawing.Size(1098, 718)
        'Panel11
        Me.Panel11.BackColor = System.Drawing.Color.Azure
        Me.Panel11.Controls.Add(Me.Panel10)
        Me.Panel11.Controls.Add(Me.UltraCheckEditor1)
        Me.Panel11.Controls.Add(Me.UltraLabel102)
        Me.Panel11.Controls.Add(Me.UltraNumericEditor4)
        Me.Panel11.Controls.Add(Me.UltraLabel101)
        Me.Panel11.Controls.Add(Me.UltraButton1)
        Me.Panel11.Controls.Add(Me.UltraTextEditor3)
        Me.Panel11.Controls.Add(Me.UltraLabel100)
        Me.Panel11.Controls.Add(Me.UltraLabel99)
        Me.Panel11.Controls.Add(Me.uneMin)
        Me.Panel11.Controls.Add(Me.uneHour)
        Me.Panel11.Controls.Add(Me.UltraLabel98)
        Me.Panel11.Controls.Add(Me.UltraLabel97)
        Me.Panel11.Controls.Add(Me.UltraLabel95)
        Me.Panel11.Controls.Add(Me.UltraLabel96)
        Me.Panel11.Controls.Add(Me.UltraLabel56)
        Me.Panel11.Controls.Add(Me.UltraLabel73)
        Me.Panel11.Controls.Add(Me.btnCancelDetails)
        Me.Panel11.Controls.Add(Me.UltraLabel72)
        Me.Panel11.Controls.Add(Me.UltraTextEditor16)
        Me.Panel11.Controls.Add(Me.UltraLabel71)
        Me.Panel11.Controls.Add(Me.UltraTextEditor15)
        Me.Panel11.Controls.Add(Me.UltraLabel70)
        Me.Panel11.Controls.Add(Me.UltraTextEditor14)
        Me.Panel11.Controls.Add(Me.UltraLabel69)
        Me.Panel11.Controls.Add(Me.UltraTextEditor13)
        Me.Panel11.Controls.Add(Me.UltraLabel68)
        Me.Panel11.Controls.Add(Me.UltraTextEditor12)
        Me.Panel11.Controls.Add(Me.UltraLabel67)
        Me.Panel11.Controls.Add(Me.UltraTextEditor11)
        Me.Panel11.Controls.Add(Me.UltraLabel65)
        Me.Panel11.Controls.Add(Me.UltraLabel66)
        Me.Panel11.Controls.Add(Me.UltraComboEditor3)
        Me.Panel11.Controls.Add(Me.UltraCalendarCombo1)
        Me.Panel11.Controls.Add(Me.UltraTextEditor10)
        Me.Panel11.Controls.Add(Me.UltraTextEditor9)
        Me.Panel11.Controls.Add(Me.UltraTextEditor8)
        Me.Panel11.Controls.Add(Me.UltraTextEditor7)
        Me.Panel11.Controls.Add(Me.UltraLabel63)
        Me.Panel11.Controls.Add(Me.UltraLabel62)
        Me.Panel11.Controls.Add(Me.UltraLabel61)
        Me.Panel11.Controls.Add(Me.UltraLabel60)
        Me.Panel11.Controls.Add(Me.UltraLabel59)
        Me.Panel11.Controls.Add(Me.UltraLabel58)
        Me.Panel11.Controls.Add(Me.UltraLabel55)
        Me.Panel11.Controls.Add(Me.UltraLabel57)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(0, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1098, 718)
        Me.Panel11.TabIndex = 0
        'Panel10
        Me.Panel10.BackColor = System.Drawing.Color.Azure
        Me.Panel10.Controls.Add(Me.UltraLabel1)
        Me.Panel10.Controls.Add(Me.UltraLabel111)
        Me.Panel10.Controls.Add(Me.UltraLabel54)
    End Sub

End Class
