Partial Class Form1
    Inherits System.Windows.Forms.Form

    'WARNING: The following line of code is needed for the Windows Form Designer - do not modify or remove
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim ValueListItem26 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem27 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem28 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem29 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem30 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem31 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem32 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance253 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance600 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim PaintElement38 As Infragistics.UltraChart.Resources.Appearance.PaintElement = New Infragistics.UltraChart.Resources.Appearance.PaintElement
        Dim ChartArea8 As Infragistics.UltraChart.Resources.Appearance.ChartArea = New Infragistics.UltraChart.Resources.Appearance.ChartArea
        Dim PaintElement39 As Infragistics.UltraChart.Resources.Appearance.PaintElement = New Infragistics.UltraChart.Resources.Appearance.PaintElement
        Dim PaintElement40 As Infragistics.UltraChart.Resources.Appearance.PaintElement = New Infragistics.UltraChart.Resources.Appearance.PaintElement
        Dim ChartLayerAppearance4 As Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance = New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance
        Dim NumericSeries8 As Infragistics.UltraChart.Resources.Appearance.NumericSeries = New Infragistics.UltraChart.Resources.Appearance.NumericSeries
        Dim GradientEffect8 As Infragistics.UltraChart.Resources.Appearance.GradientEffect = New Infragistics.UltraChart.Resources.Appearance.GradientEffect
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand16 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblMedicine", -1)
        Dim UltraGridColumn35 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn33 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("description")
        Dim UltraGridColumn36 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("complete")
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn39 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("comment")
        Dim UltraGridColumn34 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("date_of_purchase", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn37 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("instructions")
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblSolidFeedSum.Text = "I have been bottlefed xxx times and "
        Me.lblSolidFeedSum.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ucFrontChart
        '
        Me.ucFrontChart.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.ucFrontChart.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem26.DataValue = "Growth chart"
        ValueListItem26.Tag = "Length"
        ValueListItem27.DataValue = "Weight Chart"
        ValueListItem27.Tag = "Weight"
        ValueListItem28.DataValue = "Head Circumference Chart"
        ValueListItem28.Tag = "Head"
        Me.ucFrontChart.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem26, ValueListItem27, ValueListItem28})
        Me.ucFrontChart.Location = New System.Drawing.Point(729, 225)
        Me.ucFrontChart.Name = "ucFrontChart"
        Me.ucFrontChart.Size = New System.Drawing.Size(208, 21)
        Me.ucFrontChart.TabIndex = 1232
        '
        'ucePeriod
        '
        Me.ucePeriod.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.ucePeriod.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem29.DataValue = "182"
        ValueListItem29.DisplayText = "6 Months"
        ValueListItem30.DataValue = "365"
        ValueListItem30.DisplayText = "12 Months"
        ValueListItem31.DataValue = "547"
        ValueListItem31.DisplayText = "18 Months"
        ValueListItem32.DataValue = "730"
        ValueListItem32.DisplayText = "24 Months"
        Me.ucePeriod.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem29, ValueListItem30, ValueListItem31, ValueListItem32})
        Me.ucePeriod.Location = New System.Drawing.Point(940, 225)
        Me.ucePeriod.Name = "ucePeriod"
        Me.ucePeriod.Size = New System.Drawing.Size(122, 21)
        Me.ucePeriod.TabIndex = 1231
        '
        'btnFullCharts
        '
        Appearance253.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance253.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance253.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance253.ForeColor = System.Drawing.Color.Azure
        Me.btnFullCharts.Appearance = Appearance253
        Me.btnFullCharts.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnFullCharts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnFullCharts.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFullCharts.Location = New System.Drawing.Point(1067, 223)
        Me.btnFullCharts.Name = "btnFullCharts"
        Me.btnFullCharts.Size = New System.Drawing.Size(20, 23)
        Me.btnFullCharts.TabIndex = 1204
        Me.btnFullCharts.Text = "^"
        '
        'lblSummaryNappy
        '
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.TextVAlignAsString = "Top"
        Me.lblSummaryNappy.Appearance = Appearance71
        Me.lblSummaryNappy.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSummaryNappy.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSummaryNappy.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSummaryNappy.Location = New System.Drawing.Point(13, 423)
        Me.lblSummaryNappy.Name = "lblSummaryNappy"
        Me.lblSummaryNappy.Size = New System.Drawing.Size(508, 17)
        Me.lblSummaryNappy.TabIndex = 1203
        Me.lblSummaryNappy.Text = "I have had my nappy changed xxx times"
        Me.lblSummaryNappy.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBottleFeedSum
        '
        Appearance600.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance600.TextHAlignAsString = "Left"
        Appearance600.TextVAlignAsString = "Top"
        Me.lblBottleFeedSum.Appearance = Appearance600
        Me.lblBottleFeedSum.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBottleFeedSum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBottleFeedSum.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBottleFeedSum.Location = New System.Drawing.Point(13, 379)
        Me.lblBottleFeedSum.Name = "lblBottleFeedSum"
        Me.lblBottleFeedSum.Size = New System.Drawing.Size(508, 21)
        Me.lblBottleFeedSum.TabIndex = 1202
        Me.lblBottleFeedSum.Text = "I have been bottlefed xxx times and "
        Me.lblBottleFeedSum.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblBreastFeedSum
        '
        Appearance160.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance160.TextHAlignAsString = "Left"
        Appearance160.TextVAlignAsString = "Top"
        Me.lblBreastFeedSum.Appearance = Appearance160
        Me.lblBreastFeedSum.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBreastFeedSum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBreastFeedSum.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBreastFeedSum.Location = New System.Drawing.Point(13, 357)
        Me.lblBreastFeedSum.Name = "lblBreastFeedSum"
        Me.lblBreastFeedSum.Size = New System.Drawing.Size(507, 21)
        Me.lblBreastFeedSum.TabIndex = 1201
        Me.lblBreastFeedSum.Text = "I have been breastfed xxx times and have taken xxx mins "
        Me.lblBreastFeedSum.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel93
        '
        Appearance218.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance218.BackColor2 = System.Drawing.Color.White
        Appearance218.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance218.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance218.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance218.TextVAlignAsString = "Middle"
        Me.UltraLabel93.Appearance = Appearance218
        Me.UltraLabel93.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel93.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel93.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel93.Location = New System.Drawing.Point(9, 327)
        Me.UltraLabel93.Name = "UltraLabel93"
        Me.UltraLabel93.Size = New System.Drawing.Size(540, 23)
        Me.UltraLabel93.TabIndex = 1200
        Me.UltraLabel93.Text = "What's happened so far..."
        Me.UltraLabel93.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel92
        '
        Appearance200.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance200.BackColor2 = System.Drawing.Color.White
        Appearance200.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance200.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance200.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance200.TextVAlignAsString = "Middle"
        Me.UltraLabel92.Appearance = Appearance200
        Me.UltraLabel92.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel92.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel92.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel92.Location = New System.Drawing.Point(9, 222)
        Me.UltraLabel92.Name = "UltraLabel92"
        Me.UltraLabel92.Size = New System.Drawing.Size(540, 24)
        Me.UltraLabel92.TabIndex = 1199
        Me.UltraLabel92.Text = "It's all about me..."
        Me.UltraLabel92.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ucMeasure
        '
        ChartLayerAppearance4.ChartType = Infragistics.UltraChart.Shared.Styles.ChartType.LineChart
        Me.ucMeasure.Axis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(220, Byte), Integer))
        PaintElement38.ElementType = Infragistics.UltraChart.Shared.Styles.PaintElementType.None
        PaintElement38.Fill = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ucMeasure.Axis.PE = PaintElement38
        Me.ucMeasure.Axis.X.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.X.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Axis.X.Labels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.X.Labels.ItemFormatString = "<ITEM_LABEL>"
        Me.ucMeasure.Axis.X.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.X.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucMeasure.Axis.X.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.X.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Axis.X.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.X.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.X.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucMeasure.Axis.X.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.X.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.X.LineThickness = 1
        Me.ucMeasure.Axis.X.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.X.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucMeasure.Axis.X.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.X.MajorGridLines.Visible = True
        Me.ucMeasure.Axis.X.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.X.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucMeasure.Axis.X.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.X.MinorGridLines.Visible = False
        Me.ucMeasure.Axis.X.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucMeasure.Axis.X.Visible = True
        Me.ucMeasure.Axis.X2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.X2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucMeasure.Axis.X2.Labels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.X2.Labels.ItemFormatString = "<ITEM_LABEL>"
        Me.ucMeasure.Axis.X2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.X2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucMeasure.Axis.X2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.X2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucMeasure.Axis.X2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.X2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.X2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucMeasure.Axis.X2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.X2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.X2.LineThickness = 1
        Me.ucMeasure.Axis.X2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.X2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucMeasure.Axis.X2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.X2.MajorGridLines.Visible = True
        Me.ucMeasure.Axis.X2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.X2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucMeasure.Axis.X2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.X2.MinorGridLines.Visible = False
        Me.ucMeasure.Axis.X2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucMeasure.Axis.X2.Visible = False
        Me.ucMeasure.Axis.Y.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Y.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Axis.Y.Labels.HorizontalAlign = System.Drawing.StringAlignment.Far
        Me.ucMeasure.Axis.Y.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucMeasure.Axis.Y.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Y.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucMeasure.Axis.Y.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Y.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Axis.Y.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Far
        Me.ucMeasure.Axis.Y.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Y.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucMeasure.Axis.Y.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Y.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Y.LineThickness = 1
        Me.ucMeasure.Axis.Y.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Y.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucMeasure.Axis.Y.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Y.MajorGridLines.Visible = True
        Me.ucMeasure.Axis.Y.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Y.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucMeasure.Axis.Y.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Y.MinorGridLines.Visible = False
        Me.ucMeasure.Axis.Y.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucMeasure.Axis.Y.Visible = True
        Me.ucMeasure.Axis.Y2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Y2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucMeasure.Axis.Y2.Labels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.Y2.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucMeasure.Axis.Y2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Y2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucMeasure.Axis.Y2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Y2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucMeasure.Axis.Y2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.Y2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Y2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucMeasure.Axis.Y2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Y2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Y2.LineThickness = 1
        Me.ucMeasure.Axis.Y2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Y2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucMeasure.Axis.Y2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Y2.MajorGridLines.Visible = True
        Me.ucMeasure.Axis.Y2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Y2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucMeasure.Axis.Y2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Y2.MinorGridLines.Visible = False
        Me.ucMeasure.Axis.Y2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucMeasure.Axis.Y2.Visible = False
        Me.ucMeasure.Axis.Z.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Z.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Axis.Z.Labels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.Z.Labels.ItemFormatString = ""
        Me.ucMeasure.Axis.Z.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Z.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucMeasure.Axis.Z.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Z.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Axis.Z.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.Z.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Z.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucMeasure.Axis.Z.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Z.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Z.LineThickness = 1
        Me.ucMeasure.Axis.Z.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Z.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucMeasure.Axis.Z.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Z.MajorGridLines.Visible = True
        Me.ucMeasure.Axis.Z.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Z.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucMeasure.Axis.Z.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Z.MinorGridLines.Visible = False
        Me.ucMeasure.Axis.Z.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucMeasure.Axis.Z.Visible = False
        Me.ucMeasure.Axis.Z2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Z2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucMeasure.Axis.Z2.Labels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.Z2.Labels.ItemFormatString = ""
        Me.ucMeasure.Axis.Z2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Z2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucMeasure.Axis.Z2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucMeasure.Axis.Z2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucMeasure.Axis.Z2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.[Near]
        Me.ucMeasure.Axis.Z2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.[Auto]
        Me.ucMeasure.Axis.Z2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucMeasure.Axis.Z2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Z2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucMeasure.Axis.Z2.LineThickness = 1
        Me.ucMeasure.Axis.Z2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Z2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucMeasure.Axis.Z2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Z2.MajorGridLines.Visible = True
        Me.ucMeasure.Axis.Z2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucMeasure.Axis.Z2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucMeasure.Axis.Z2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucMeasure.Axis.Z2.MinorGridLines.Visible = False
        Me.ucMeasure.Axis.Z2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucMeasure.Axis.Z2.Visible = False
        Me.ucMeasure.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ucMeasure.ColorModel.AlphaLevel = CType(150, Byte)
        Me.ucMeasure.ColorModel.ColorBegin = System.Drawing.Color.Pink
        Me.ucMeasure.ColorModel.ColorEnd = System.Drawing.Color.DarkRed
        Me.ucMeasure.ColorModel.ModelStyle = Infragistics.UltraChart.Shared.Styles.ColorModels.CustomLinear
        PaintElement39.ElementType = Infragistics.UltraChart.Shared.Styles.PaintElementType.None
        ChartArea8.GridPE = PaintElement39
        ChartArea8.Key = "area1"
        ChartArea8.PE = PaintElement40
        Me.ucMeasure.CompositeChart.ChartAreas.Add(ChartArea8)
        ChartLayerAppearance4.ChartAreaKey = "area1"
        ChartLayerAppearance4.Key = "chartLayer1"
        ChartLayerAppearance4.SeriesList = "series1"
        ChartLayerAppearance4.SwapRowsAndColumns = True
        Me.ucMeasure.CompositeChart.ChartLayers.AddRange(New Infragistics.UltraChart.Resources.Appearance.ChartLayerAppearance() {ChartLayerAppearance4})
        NumericSeries8.Key = "series1"
        Me.ucMeasure.CompositeChart.Series.AddRange(New Infragistics.UltraChart.Data.Series.ISeries() {NumericSeries8})
        Me.ucMeasure.Effects.Effects.Add(GradientEffect8)
        Me.ucMeasure.Location = New System.Drawing.Point(556, 249)
        Me.ucMeasure.Name = "ucMeasure"
        Me.ucMeasure.Size = New System.Drawing.Size(533, 339)
        Me.ucMeasure.TabIndex = 1198
        Me.ucMeasure.Tooltips.HighlightFillColor = System.Drawing.Color.DimGray
        Me.ucMeasure.Tooltips.HighlightOutlineColor = System.Drawing.Color.DarkGray
        '
        'ugMedicine
        '
        Me.ugMedicine.DataSource = Me.DsMedicine1
        Appearance88.BackColor = System.Drawing.Color.Azure
        Appearance88.BorderColor = System.Drawing.Color.Silver
        Appearance88.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ugMedicine.DisplayLayout.Appearance = Appearance88
        UltraGridColumn35.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn35.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn35.Header.VisiblePosition = 0
        UltraGridColumn35.Hidden = True
        UltraGridColumn33.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn33.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn33.Header.Caption = "Medication"
        UltraGridColumn33.Header.VisiblePosition = 2
        UltraGridColumn33.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn33.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn33.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(350, 0)
        UltraGridColumn33.RowLayoutColumnInfo.SpanX = 5
        UltraGridColumn33.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn33.Width = 196
        UltraGridColumn36.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn36.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        Appearance86.TextHAlignAsString = "Right"
        UltraGridColumn36.CellAppearance = Appearance86
        UltraGridColumn36.Header.Caption = "Completed"
        UltraGridColumn36.Header.VisiblePosition = 3
        UltraGridColumn36.Hidden = True
        UltraGridColumn36.RowLayoutColumnInfo.OriginX = 3
        UltraGridColumn36.RowLayoutColumnInfo.OriginY = 2
        UltraGridColumn36.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn36.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn36.Width = 72
        UltraGridColumn39.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn39.Header.Caption = "Comment"
        UltraGridColumn39.Header.VisiblePosition = 4
        UltraGridColumn39.Hidden = True
        UltraGridColumn39.Width = 243
        UltraGridColumn34.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn34.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn34.Header.Caption = "Date"
        UltraGridColumn34.Header.VisiblePosition = 1
        UltraGridColumn34.Width = 72
        UltraGridColumn37.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn37.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn37.Header.Caption = "Instructions"
        UltraGridColumn37.Header.VisiblePosition = 5
        UltraGridColumn37.Width = 251
        UltraGridBand16.Columns.AddRange(New Object() {UltraGridColumn35, UltraGridColumn33, UltraGridColumn36, UltraGridColumn39, UltraGridColumn34, UltraGridColumn37})
        Appearance87.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance87.BackColor2 = System.Drawing.Color.White
        Appearance87.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance87.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraGridBand16.Override.ActiveRowAppearance = Appearance87
        UltraGridBand16.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[True]
        UltraGridBand16.RowLayoutLabelPosition = Infragistics.Win.UltraWinGrid.LabelPosition.None
        Me.ugMedicine.DisplayLayout.BandsSerializer.Add(UltraGridBand16)
        Me.ugMedicine.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugMedicine.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance20.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance20.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance20.BorderColor = System.Drawing.SystemColors.Window
        Me.ugMedicine.DisplayLayout.GroupByBox.Appearance = Appearance20
        Appearance22.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugMedicine.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance22
        Me.ugMedicine.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugMedicine.DisplayLayout.GroupByBox.Hidden = True
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance44.BackColor2 = System.Drawing.SystemColors.Control
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance44.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugMedicine.DisplayLayout.GroupByBox.PromptAppearance = Appearance44
        Me.ugMedicine.DisplayLayout.MaxColScrollRegions = 1
        Me.ugMedicine.DisplayLayout.MaxRowScrollRegions = 1
        Appearance46.BackColor = System.Drawing.SystemColors.Window
        Appearance46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugMedicine.DisplayLayout.Override.ActiveCellAppearance = Appearance46
        Appearance48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ugMedicine.DisplayLayout.Override.ActiveRowAppearance = Appearance48
        Me.ugMedicine.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugMedicine.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance52.BackColor = System.Drawing.SystemColors.Window
        Me.ugMedicine.DisplayLayout.Override.CardAreaAppearance = Appearance52
        Appearance89.BorderColor = System.Drawing.Color.Silver
        Appearance89.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugMedicine.DisplayLayout.Override.CellAppearance = Appearance89
        Me.ugMedicine.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugMedicine.DisplayLayout.Override.CellPadding = 0
        Appearance50.BackColor = System.Drawing.SystemColors.Control
        Appearance50.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance50.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance50.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance50.BorderColor = System.Drawing.SystemColors.Window
        Me.ugMedicine.DisplayLayout.Override.GroupByRowAppearance = Appearance50
        Appearance72.TextHAlignAsString = "Left"
        Me.ugMedicine.DisplayLayout.Override.HeaderAppearance = Appearance72
        Me.ugMedicine.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugMedicine.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.XPThemed
        Appearance122.BackColor = System.Drawing.SystemColors.Window
        Appearance122.BorderColor = System.Drawing.Color.Silver
        Me.ugMedicine.DisplayLayout.Override.RowAppearance = Appearance122
        Me.ugMedicine.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance270.BackColor = System.Drawing.Color.White
        Appearance270.ForeColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.ugMedicine.DisplayLayout.Override.SelectedRowAppearance = Appearance270
        Appearance121.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugMedicine.DisplayLayout.Override.TemplateAddRowAppearance = Appearance121
        Me.ugMedicine.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Automatic
        Me.ugMedicine.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugMedicine.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugMedicine.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugMedicine.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ugMedicine.Location = New System.Drawing.Point(7, 477)
        Me.ugMedicine.Name = "ugMedicine"
        Me.ugMedicine.Size = New System.Drawing.Size(538, 110)
        Me.ugMedicine.TabIndex = 1197
        Me.ugMedicine.Text = "UltraGrid2"
        '
        'DsMedicine1
        '
        Me.DsMedicine1.DataSetName = "dsMedicine"
        Me.DsMedicine1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel21
        '
        Appearance97.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance97.BackColor2 = System.Drawing.Color.White
        Appearance97.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance97.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance97.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance97.TextVAlignAsString = "Middle"
        Me.UltraLabel21.Appearance = Appearance97
        Me.UltraLabel21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel21.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel21.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel21.Location = New System.Drawing.Point(7, 448)
        Me.UltraLabel21.Name = "UltraLabel21"
        Me.UltraLabel21.Size = New System.Drawing.Size(540, 24)
        Me.UltraLabel21.TabIndex = 1196
        Me.UltraLabel21.Text = "Current courses of medication"
        Me.UltraLabel21.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'imgHomePic
        '
        Me.imgHomePic.Location = New System.Drawing.Point(9, 35)
        Me.imgHomePic.MaximumSize = New System.Drawing.Size(0, 335)
        Me.imgHomePic.Name = "imgHomePic"
        Me.imgHomePic.Size = New System.Drawing.Size(240, 180)
        Me.imgHomePic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgHomePic.TabIndex = 1195
        Me.imgHomePic.TabStop = False
        '
        'btnGallery
        '
        Appearance184.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance184.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance184.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance184.ForeColor = System.Drawing.Color.Azure
        Me.btnGallery.Appearance = Appearance184
        Me.btnGallery.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnGallery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGallery.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGallery.Location = New System.Drawing.Point(994, 593)
        Me.btnGallery.Name = "btnGallery"
        Me.btnGallery.Size = New System.Drawing.Size(89, 22)
        Me.btnGallery.TabIndex = 1150
        Me.btnGallery.Text = "Go to gallery"
        '
        'FileView2
        '
        Me.FileView2.AllowDiveIntoFolders = False
        Me.FileView2.AllowDragDrop = False
        Me.FileView2.AllowItemRenaming = False
        Me.FileView2.AllowMultipleSelection = False
        Me.FileView2.BackColor = System.Drawing.Color.Lavender
        Me.FileView2.BorderStyle = LogicNP.FileViewControl.BorderStyles.Flat
        Me.FileView2.FilePattern = "*.jpg;*.jpeg;*.bmp;*.png"
        Me.FileView2.Location = New System.Drawing.Point(7, 618)
        Me.FileView2.Name = "FileView2"
        Me.FileView2.Size = New System.Drawing.Size(1081, 128)
        Me.FileView2.TabIndex = 1148
        Me.FileView2.Text = "FileView2"
        Me.FileView2.ViewStyle = LogicNP.FileViewControl.ViewStyles.Tile
        '
        'UltraLabel137
        '
        Appearance138.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance138.BackColor2 = System.Drawing.Color.White
        Appearance138.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance138.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance138.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance138.TextVAlignAsString = "Middle"
        Me.UltraLabel137.Appearance = Appearance138
        Me.UltraLabel137.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel137.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel137.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel137.Location = New System.Drawing.Point(6, 592)
        Me.UltraLabel137.Name = "UltraLabel137"
        Me.UltraLabel137.Size = New System.Drawing.Size(1084, 25)
        Me.UltraLabel137.TabIndex = 1147
        Me.UltraLabel137.Text = "Recently added media files"
        Me.UltraLabel137.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel134
        '
        Appearance141.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance141.BackColor2 = System.Drawing.Color.White
        Appearance141.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20
        Appearance141.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance141.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance141.TextVAlignAsString = "Middle"
        Me.UltraLabel134.Appearance = Appearance141
        Me.UltraLabel134.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel134.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel134.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel134.Location = New System.Drawing.Point(556, 222)
        Me.UltraLabel134.Name = "UltraLabel134"
        Me.UltraLabel134.Size = New System.Drawing.Size(534, 24)
        Me.UltraLabel134.TabIndex = 1144
        Me.UltraLabel134.Text = "Growth Charts"
        Me.UltraLabel134.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraMonthViewMulti1
        '
        Appearance220.FontData.Name = "Arial"
        Appearance220.FontData.SizeInPoints = 8.25!
        Appearance220.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UltraMonthViewMulti1.Appearance = Appearance220
        Me.UltraMonthViewMulti1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.UltraMonthViewMulti1.CalendarInfo = Me.UltraCalendarInfo1
        Me.UltraMonthViewMulti1.CalendarLook = Me.UltraCalendarLook1
        Me.UltraMonthViewMulti1.Location = New System.Drawing.Point(263, 36)
        Me.UltraMonthViewMulti1.MonthDimensions = New System.Drawing.Size(2, 1)
        Me.UltraMonthViewMulti1.Name = "UltraMonthViewMulti1"
        Me.UltraMonthViewMulti1.Size = New System.Drawing.Size(284, 124)
        Me.UltraMonthViewMulti1.TabIndex = 1142
        '
        'UltraCalendarInfo1
        '
        Me.UltraCalendarInfo1.DataBindingsForAppointments.BindingContextControl = Me
        Me.UltraCalendarInfo1.DataBindingsForAppointments.DataKeyMember = ""
        Me.UltraCalendarInfo1.DataBindingsForAppointments.DataSource = Me.DsTasks1
        Me.UltraCalendarInfo1.DataBindingsForAppointments.EndDateTimeMember = "end_date"
        Me.UltraCalendarInfo1.DataBindingsForAppointments.StartDateTimeMember = "due_date"
        Me.UltraCalendarInfo1.DataBindingsForAppointments.SubjectMember = "description"
        Me.UltraCalendarInfo1.DataBindingsForOwners.BindingContextControl = Me

    End Sub

End Class
