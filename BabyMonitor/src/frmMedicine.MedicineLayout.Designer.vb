Partial Class frmMedicine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ugMedicine_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblMedicine", -1)
        Dim ugMedicine_DisplayLayout_Band0_Column18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim ugMedicine_DisplayLayout_Band0_Column19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("description")
        Dim ugMedicine_DisplayLayout_Band0_Column20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("complete")
        Dim ugMedicine_DisplayLayout_Band0_Column21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comment")
        Dim ugMedicine_DisplayLayout_Band0_Column22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("date_of_purchase")
        Dim ugMedicine_DisplayLayout_Band0_Column23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("instructions")
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ugMedical_DisplayLayout_Band0 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblMedical", -1)
        Dim ugMedical_DisplayLayout_Band0_Column0 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim ugMedical_DisplayLayout_Band0_Column1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("med_description")
        Dim ugMedical_DisplayLayout_Band0_Column2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("med_date", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim ugMedical_DisplayLayout_Band0_Column3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("care_centre")
        Dim ugMedical_DisplayLayout_Band0_Column4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("results")
        Dim ugMedical_DisplayLayout_Band0_Column5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("medication")
        Dim ugMedical_DisplayLayout_Band0_Column6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("follow_up_date")
        Dim ugMedical_DisplayLayout_Band0_Column7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("follow_up_instructions")
        Dim ugMedical_DisplayLayout_Band0_Column8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("doctor")
        Dim Appearance3458 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3462 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3465 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3466 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3499 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3502 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3512 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3513 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3519 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3543 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'ugMedicine_DisplayLayout_Band0_Column18
        '
        ugMedicine_DisplayLayout_Band0_Column18.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedicine_DisplayLayout_Band0_Column18.Header.VisiblePosition = 0
        ugMedicine_DisplayLayout_Band0_Column18.Hidden = True
        '
        'ugMedicine_DisplayLayout_Band0_Column19
        '
        ugMedicine_DisplayLayout_Band0_Column19.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedicine_DisplayLayout_Band0_Column19.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ugMedicine_DisplayLayout_Band0_Column19.Header.Caption = "Description of medication"
        ugMedicine_DisplayLayout_Band0_Column19.Header.VisiblePosition = 2
        ugMedicine_DisplayLayout_Band0_Column19.Width = 209
        '
        'ugMedicine_DisplayLayout_Band0_Column20
        '
        ugMedicine_DisplayLayout_Band0_Column20.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedicine_DisplayLayout_Band0_Column20.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ugMedicine_DisplayLayout_Band0_Column20.Header.Caption = "Complete"
        ugMedicine_DisplayLayout_Band0_Column20.Header.VisiblePosition = 5
        ugMedicine_DisplayLayout_Band0_Column20.Width = 73
        '
        'ugMedicine_DisplayLayout_Band0_Column21
        '
        ugMedicine_DisplayLayout_Band0_Column21.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedicine_DisplayLayout_Band0_Column21.Header.Caption = "Comment"
        ugMedicine_DisplayLayout_Band0_Column21.Header.VisiblePosition = 4
        ugMedicine_DisplayLayout_Band0_Column21.Width = 271
        '
        'ugMedicine_DisplayLayout_Band0_Column22
        '
        ugMedicine_DisplayLayout_Band0_Column22.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedicine_DisplayLayout_Band0_Column22.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ugMedicine_DisplayLayout_Band0_Column22.Header.Caption = "Date"
        ugMedicine_DisplayLayout_Band0_Column22.Header.VisiblePosition = 1
        ugMedicine_DisplayLayout_Band0_Column22.Width = 75
        '
        'ugMedicine_DisplayLayout_Band0_Column23
        '
        ugMedicine_DisplayLayout_Band0_Column23.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedicine_DisplayLayout_Band0_Column23.Header.Caption = "Instructions"
        ugMedicine_DisplayLayout_Band0_Column23.Header.VisiblePosition = 3
        ugMedicine_DisplayLayout_Band0_Column23.Width = 288
        '
        'ugMedicine_DisplayLayout_Band0
        '
        ugMedicine_DisplayLayout_Band0.Columns.AddRange(New Object() {ugMedicine_DisplayLayout_Band0_Column18, ugMedicine_DisplayLayout_Band0_Column19, ugMedicine_DisplayLayout_Band0_Column20, ugMedicine_DisplayLayout_Band0_Column21, ugMedicine_DisplayLayout_Band0_Column22, ugMedicine_DisplayLayout_Band0_Column23})
        ugMedicine_DisplayLayout_Band0.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Me.ugMedicine.DisplayLayout.BandsSerializer.Add(ugMedicine_DisplayLayout_Band0)
        Me.ugMedicine.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugMedicine.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance148.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance148.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance148.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance148.BorderColor = System.Drawing.SystemColors.Window
        Me.ugMedicine.DisplayLayout.GroupByBox.Appearance = Appearance148
        Appearance149.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugMedicine.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance149
        Me.ugMedicine.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugMedicine.DisplayLayout.GroupByBox.Hidden = True
        Appearance150.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance150.BackColor2 = System.Drawing.SystemColors.Control
        Appearance150.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance150.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugMedicine.DisplayLayout.GroupByBox.PromptAppearance = Appearance150
        Me.ugMedicine.DisplayLayout.MaxColScrollRegions = 1
        Me.ugMedicine.DisplayLayout.MaxRowScrollRegions = 1
        Appearance134.BackColor = System.Drawing.SystemColors.Window
        Appearance134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugMedicine.DisplayLayout.Override.ActiveCellAppearance = Appearance134
        Appearance135.BackColor = System.Drawing.SystemColors.Highlight
        Appearance135.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugMedicine.DisplayLayout.Override.ActiveRowAppearance = Appearance135
        Me.ugMedicine.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugMedicine.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance101.BackColor = System.Drawing.SystemColors.Window
        Me.ugMedicine.DisplayLayout.Override.CardAreaAppearance = Appearance101
        Appearance102.BorderColor = System.Drawing.Color.Silver
        Appearance102.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugMedicine.DisplayLayout.Override.CellAppearance = Appearance102
        Me.ugMedicine.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugMedicine.DisplayLayout.Override.CellPadding = 0
        Appearance152.BackColor = System.Drawing.SystemColors.Control
        Appearance152.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance152.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance152.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance152.BorderColor = System.Drawing.SystemColors.Window
        Me.ugMedicine.DisplayLayout.Override.GroupByRowAppearance = Appearance152
        Appearance153.TextHAlignAsString = "Left"
        Me.ugMedicine.DisplayLayout.Override.HeaderAppearance = Appearance153
        Me.ugMedicine.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugMedicine.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsVista
        Appearance154.BackColor = System.Drawing.SystemColors.Window
        Appearance154.BorderColor = System.Drawing.Color.Silver
        Me.ugMedicine.DisplayLayout.Override.RowAppearance = Appearance154
        Me.ugMedicine.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugMedicine.DisplayLayout.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.Single
        Appearance155.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugMedicine.DisplayLayout.Override.TemplateAddRowAppearance = Appearance155
        Me.ugMedicine.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ugMedicine.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugMedicine.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugMedicine.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugMedicine.Location = New System.Drawing.Point(-1, 61)
        Me.ugMedicine.Name = "ugMedicine"
        Me.ugMedicine.Size = New System.Drawing.Size(937, 205)
        Me.ugMedicine.TabIndex = 1228
        '
        'DsMedicine1
        '
        Me.DsMedicine1.DataSetName = "dsMedicine"
        Me.DsMedicine1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cbShowAll
        '
        Me.cbShowAll.AutoSize = True
        Me.cbShowAll.BackColor = System.Drawing.Color.Transparent
        Me.cbShowAll.ForeColor = System.Drawing.Color.DimGray
        Me.cbShowAll.Location = New System.Drawing.Point(333, 41)
        Me.cbShowAll.Name = "cbShowAll"
        Me.cbShowAll.Size = New System.Drawing.Size(66, 17)
        Me.cbShowAll.TabIndex = 1264
        Me.cbShowAll.Text = "Show all"
        Me.cbShowAll.UseVisualStyleBackColor = False
        '
        'UltraLabel3
        '
        Appearance172.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance172.BackColor2 = System.Drawing.Color.White
        Appearance172.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance172.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance172.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance172
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(-2, 1)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(940, 23)
        Me.UltraLabel3.TabIndex = 1246
        Me.UltraLabel3.Text = "Course of Medication"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtMedID
        '
        Me.txtMedID.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedicine1, "tblMedicine.ID", True))
        Me.txtMedID.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtMedID.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedID.Location = New System.Drawing.Point(70, 199)
        Me.txtMedID.MaxLength = 255
        Me.txtMedID.Multiline = True
        Me.txtMedID.Name = "txtMedID"
        Me.txtMedID.ReadOnly = True
        Me.txtMedID.Size = New System.Drawing.Size(50, 22)
        Me.txtMedID.TabIndex = 1262
        '
        'txtSearch
        '
        Me.txtSearch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSearch.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(58, 35)
        Me.txtSearch.MaxLength = 255
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(265, 21)
        Me.txtSearch.TabIndex = 1247
        '
        'UltraLabel12
        '
        Appearance175.BackColor = System.Drawing.Color.White
        Appearance175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance175.TextHAlignAsString = "Left"
        Appearance175.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance175
        Me.UltraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(15, 637)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(380, 10)
        Me.UltraLabel12.TabIndex = 1237
        Me.UltraLabel12.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel14
        '
        Appearance56.ForeColor = System.Drawing.Color.DimGray
        Appearance56.TextHAlignAsString = "Left"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance56
        Me.UltraLabel14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(-1, 37)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(51, 24)
        Me.UltraLabel14.TabIndex = 1248
        Me.UltraLabel14.Text = "Name"
        Me.UltraLabel14.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTextEditor2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTextEditor5)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel16)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTextEditor4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTextEditor3)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraTextEditor1)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl2.Controls.Add(Me.txtTask)
        Me.UltraTabPageControl2.Controls.Add(Me.uccDate)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl2.Controls.Add(Me.ugMedical)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton4)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton5)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraButton6)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(972, 667)
        '
        'UltraLabel1
        '
        Appearance178.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance178.BackColor2 = System.Drawing.Color.Lavender
        Appearance178.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance178.BorderColor = System.Drawing.Color.Silver
        Appearance178.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance178.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance178
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(587, 1)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(367, 23)
        Me.UltraLabel1.TabIndex = 1276
        Me.UltraLabel1.Text = "Details"
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.doctor", True))
        Me.UltraTextEditor2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.UltraTextEditor2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(663, 115)
        Me.UltraTextEditor2.MaxLength = 255
        Me.UltraTextEditor2.Multiline = True
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.ReadOnly = True
        Me.UltraTextEditor2.Size = New System.Drawing.Size(286, 21)
        Me.UltraTextEditor2.TabIndex = 1275
        '
        'DsMedical1
        '
        Me.DsMedical1.DataSetName = "dsMedical"
        Me.DsMedical1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTextEditor5
        '
        Me.UltraTextEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.follow_up_instructions", True))
        Me.UltraTextEditor5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.UltraTextEditor5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor5.Location = New System.Drawing.Point(663, 537)
        Me.UltraTextEditor5.MaxLength = 255
        Me.UltraTextEditor5.Multiline = True
        Me.UltraTextEditor5.Name = "UltraTextEditor5"
        Me.UltraTextEditor5.ReadOnly = True
        Me.UltraTextEditor5.Size = New System.Drawing.Size(286, 90)
        Me.UltraTextEditor5.TabIndex = 1273
        '
        'UltraLabel16
        '
        Appearance59.ForeColor = System.Drawing.Color.DimGray
        Appearance59.TextHAlignAsString = "Left"
        Appearance59.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance59
        Me.UltraLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(587, 532)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(69, 24)
        Me.UltraLabel16.TabIndex = 1272
        Me.UltraLabel16.Text = "Other notes :"
        Me.UltraLabel16.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel15
        '
        Appearance9.ForeColor = System.Drawing.Color.DimGray
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance9
        Me.UltraLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(587, 113)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel15.TabIndex = 1271
        Me.UltraLabel15.Text = "Doctor"
        Me.UltraLabel15.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor4
        '
        Me.UltraTextEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.medication", True))
        Me.UltraTextEditor4.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.UltraTextEditor4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor4.Location = New System.Drawing.Point(663, 425)
        Me.UltraTextEditor4.MaxLength = 255
        Me.UltraTextEditor4.Multiline = True
        Me.UltraTextEditor4.Name = "UltraTextEditor4"
        Me.UltraTextEditor4.ReadOnly = True
        Me.UltraTextEditor4.Size = New System.Drawing.Size(286, 90)
        Me.UltraTextEditor4.TabIndex = 1270
        '
        'UltraLabel13
        '
        Appearance11.ForeColor = System.Drawing.Color.DimGray
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance11
        Me.UltraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(587, 427)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(69, 24)
        Me.UltraLabel13.TabIndex = 1269
        Me.UltraLabel13.Text = "Medications / Instruction :"
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.results", True))
        Me.UltraTextEditor3.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.UltraTextEditor3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor3.Location = New System.Drawing.Point(663, 313)
        Me.UltraTextEditor3.MaxLength = 255
        Me.UltraTextEditor3.Multiline = True
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.ReadOnly = True
        Me.UltraTextEditor3.Size = New System.Drawing.Size(286, 90)
        Me.UltraTextEditor3.TabIndex = 1268
        '
        'UltraLabel2
        '
        Appearance8.ForeColor = System.Drawing.Color.DimGray
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance8
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(587, 309)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(69, 24)
        Me.UltraLabel2.TabIndex = 1267
        Me.UltraLabel2.Text = "Outcome :"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.med_description", True))
        Me.UltraTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.UltraTextEditor1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor1.Location = New System.Drawing.Point(663, 201)
        Me.UltraTextEditor1.MaxLength = 255
        Me.UltraTextEditor1.Multiline = True
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.ReadOnly = True
        Me.UltraTextEditor1.Size = New System.Drawing.Size(286, 90)
        Me.UltraTextEditor1.TabIndex = 1266
        '
        'UltraLabel5
        '
        Appearance1.ForeColor = System.Drawing.Color.DimGray
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Top"
        Me.UltraLabel5.Appearance = Appearance1
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(587, 201)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(69, 54)
        Me.UltraLabel5.TabIndex = 1265
        Me.UltraLabel5.Text = "Symptoms /Comments :"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtTask
        '
        Me.txtTask.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.care_centre", True))
        Me.txtTask.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtTask.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTask.Location = New System.Drawing.Point(663, 158)
        Me.txtTask.MaxLength = 255
        Me.txtTask.Multiline = True
        Me.txtTask.Name = "txtTask"
        Me.txtTask.ReadOnly = True
        Me.txtTask.Size = New System.Drawing.Size(286, 21)
        Me.txtTask.TabIndex = 1263
        '
        'uccDate
        '
        Appearance3.TextHAlignAsString = "Left"
        Me.uccDate.Appearance = Appearance3
        Me.uccDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.Rounded4Thick
        Me.uccDate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.uccDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.med_date", True))
        Me.uccDate.DateButtons.Add(DateButton1)
        Me.uccDate.Format = "D"
        Me.uccDate.Location = New System.Drawing.Point(663, 70)
        Me.uccDate.Name = "uccDate"
        Me.uccDate.NonAutoSizeHeight = 21
        Me.uccDate.ReadOnly = True
        Me.uccDate.Size = New System.Drawing.Size(286, 21)
        Me.uccDate.TabIndex = 1258
        Me.uccDate.Value = New Date(2008, 8, 30, 0, 0, 0, 0)
        '
        'UltraLabel4
        '
        Appearance2.ForeColor = System.Drawing.Color.DimGray
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance2
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(587, 158)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel4.TabIndex = 1262
        Me.UltraLabel4.Text = "Clinic"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance6.ForeColor = System.Drawing.Color.DimGray
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance6
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(587, 69)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel10.TabIndex = 1259
        Me.UltraLabel10.Text = "Date :"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ugMedical
        '
        Me.ugMedical.DataSource = Me.DsMedical1
        Appearance58.BackColor = System.Drawing.Color.Azure
        Appearance58.BorderColor = System.Drawing.Color.Silver
        Appearance58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ugMedical.DisplayLayout.Appearance = Appearance58
        ugMedical_DisplayLayout_Band0_Column0.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column0.CellActivation = Infragistics.Win.UltraWinGrid.Activation.Disabled
        ugMedical_DisplayLayout_Band0_Column0.Header.VisiblePosition = 0
        ugMedical_DisplayLayout_Band0_Column0.Hidden = True
        ugMedical_DisplayLayout_Band0_Column1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column1.Header.Caption = "MEDICAL CONDITION"
        ugMedical_DisplayLayout_Band0_Column1.Header.VisiblePosition = 2
        ugMedical_DisplayLayout_Band0_Column1.Width = 309
        ugMedical_DisplayLayout_Band0_Column2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column2.Header.Caption = "DATE"
        ugMedical_DisplayLayout_Band0_Column2.Header.VisiblePosition = 1
        ugMedical_DisplayLayout_Band0_Column2.Width = 73
        ugMedical_DisplayLayout_Band0_Column3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column3.Header.Caption = "CLINIC"
        ugMedical_DisplayLayout_Band0_Column3.Header.VisiblePosition = 3
        ugMedical_DisplayLayout_Band0_Column3.Width = 139
        ugMedical_DisplayLayout_Band0_Column4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column4.Header.VisiblePosition = 4
        ugMedical_DisplayLayout_Band0_Column4.Hidden = True
        ugMedical_DisplayLayout_Band0_Column5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column5.Header.VisiblePosition = 5
        ugMedical_DisplayLayout_Band0_Column5.Hidden = True
        ugMedical_DisplayLayout_Band0_Column6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column6.Header.VisiblePosition = 6
        ugMedical_DisplayLayout_Band0_Column6.Hidden = True
        ugMedical_DisplayLayout_Band0_Column7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column7.Header.VisiblePosition = 7
        ugMedical_DisplayLayout_Band0_Column7.Hidden = True
        ugMedical_DisplayLayout_Band0_Column8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        ugMedical_DisplayLayout_Band0_Column8.Header.VisiblePosition = 8
        ugMedical_DisplayLayout_Band0_Column8.Hidden = True
        ugMedical_DisplayLayout_Band0.Columns.AddRange(New Object() {ugMedical_DisplayLayout_Band0_Column0, ugMedical_DisplayLayout_Band0_Column1, ugMedical_DisplayLayout_Band0_Column2, ugMedical_DisplayLayout_Band0_Column3, ugMedical_DisplayLayout_Band0_Column4, ugMedical_DisplayLayout_Band0_Column5, ugMedical_DisplayLayout_Band0_Column6, ugMedical_DisplayLayout_Band0_Column7, ugMedical_DisplayLayout_Band0_Column8})
        ugMedical_DisplayLayout_Band0.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        ugMedical_DisplayLayout_Band0.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None
        Me.ugMedical.DisplayLayout.BandsSerializer.Add(ugMedical_DisplayLayout_Band0)
        Me.ugMedical.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugMedical.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance3458.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance3458.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3458.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance3458.BorderColor = System.Drawing.SystemColors.Window
        Me.ugMedical.DisplayLayout.GroupByBox.Appearance = Appearance3458
        Appearance3462.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugMedical.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance3462
        Me.ugMedical.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugMedical.DisplayLayout.GroupByBox.Hidden = True
        Appearance3465.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance3465.BackColor2 = System.Drawing.SystemColors.Control
        Appearance3465.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3465.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugMedical.DisplayLayout.GroupByBox.PromptAppearance = Appearance3465
        Me.ugMedical.DisplayLayout.MaxColScrollRegions = 1
        Me.ugMedical.DisplayLayout.MaxRowScrollRegions = 1
        Appearance3466.BackColor = System.Drawing.SystemColors.Window
        Appearance3466.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugMedical.DisplayLayout.Override.ActiveCellAppearance = Appearance3466
        Appearance3499.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance3499.BackColor2 = System.Drawing.Color.White
        Appearance3499.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance3499.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ugMedical.DisplayLayout.Override.ActiveRowAppearance = Appearance3499
        Appearance3502.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance3502.BackColor2 = System.Drawing.Color.WhiteSmoke
        Appearance3502.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance3502.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ugMedical.DisplayLayout.Override.ActiveRowCellAppearance = Appearance3502
        Me.ugMedical.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugMedical.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance3512.BackColor = System.Drawing.SystemColors.Window
        Me.ugMedical.DisplayLayout.Override.CardAreaAppearance = Appearance3512
        Appearance3513.BorderColor = System.Drawing.Color.Silver
        Appearance3513.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugMedical.DisplayLayout.Override.CellAppearance = Appearance3513
        Me.ugMedical.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugMedical.DisplayLayout.Override.CellPadding = 0
        Appearance3519.BackColor = System.Drawing.SystemColors.Control
        Appearance3519.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance3519.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance3519.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance3519.BorderColor = System.Drawing.SystemColors.Window
        Me.ugMedical.DisplayLayout.Override.GroupByRowAppearance = Appearance3519
        Appearance3543.TextHAlignAsString = "Left"
        Me.ugMedical.DisplayLayout.Override.HeaderAppearance = Appearance3543
        Me.ugMedical.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugMedical.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Appearance91.BorderColor = System.Drawing.Color.Silver
        Me.ugMedical.DisplayLayout.Override.RowAppearance = Appearance91
        Me.ugMedical.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance77.BackColor = System.Drawing.Color.White
        Appearance77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ugMedical.DisplayLayout.Override.SelectedRowAppearance = Appearance77
        Appearance78.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugMedical.DisplayLayout.Override.TemplateAddRowAppearance = Appearance78
        Me.ugMedical.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ugMedical.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugMedical.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugMedical.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugMedical.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugMedical.Location = New System.Drawing.Point(1, 69)
        Me.ugMedical.Name = "ugMedical"
        Me.ugMedical.Size = New System.Drawing.Size(541, 582)
        Me.ugMedical.TabIndex = 1257
        Me.ugMedical.Text = "UltraGrid2"
        '
        'UltraLabel11
        '
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance79.BackColor2 = System.Drawing.Color.Lavender
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance79.BorderColor = System.Drawing.Color.Silver
        Appearance79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance79
        Me.UltraLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(1, 1)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(542, 23)
        Me.UltraLabel11.TabIndex = 1256
        Me.UltraLabel11.Text = "Clinic Visits"
        Me.UltraLabel11.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton4
        '
        Appearance80.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance80.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance80.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance80.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton4.Appearance = Appearance80
        Me.UltraButton4.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.UltraButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton4.Location = New System.Drawing.Point(175, 34)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(80, 24)
        Me.UltraButton4.TabIndex = 1132
        Me.UltraButton4.Text = "Delete Entry"
        '
        'UltraButton5
        '
        Appearance81.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance81.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance81.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop20Bright
        Appearance81.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton5.Appearance = Appearance81
    End Sub

End Class
