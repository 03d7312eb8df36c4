Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'ucAccumulated
        '
        Me.ucAccumulated.Axis.X2.LineThickness = 1
        Me.ucAccumulated.Axis.X2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.X2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucAccumulated.Axis.X2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.X2.MajorGridLines.Visible = True
        Me.ucAccumulated.Axis.X2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.X2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucAccumulated.Axis.X2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.X2.MinorGridLines.Visible = False
        Me.ucAccumulated.Axis.X2.TickmarkIntervalType = Infragistics.UltraChart.Shared.Styles.AxisIntervalType.Minutes
        Me.ucAccumulated.Axis.X2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucAccumulated.Axis.X2.Visible = False
        Me.ucAccumulated.Axis.Y.Extent = 30
        Me.ucAccumulated.Axis.Y.Labels.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ucAccumulated.Axis.Y.Labels.FontColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.ucAccumulated.Axis.Y.Labels.HorizontalAlign = System.Drawing.StringAlignment.Far
        Me.ucAccumulated.Axis.Y.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucAccumulated.Axis.Y.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Y.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.FormatString = ""
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Far
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Y.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Y.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Y.LineColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.ucAccumulated.Axis.Y.LineThickness = 1
        Me.ucAccumulated.Axis.Y.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Y.MajorGridLines.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.ucAccumulated.Axis.Y.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Y.MajorGridLines.Visible = True
        Me.ucAccumulated.Axis.Y.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Y.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucAccumulated.Axis.Y.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Y.MinorGridLines.Visible = False
        Me.ucAccumulated.Axis.Y.TickmarkInterval = 10.0R
        Me.ucAccumulated.Axis.Y.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucAccumulated.Axis.Y.Visible = True
        Me.ucAccumulated.Axis.Y2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Y2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucAccumulated.Axis.Y2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucAccumulated.Axis.Y2.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucAccumulated.Axis.Y2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Y2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.FormatString = ""
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Y2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Y2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Y2.LineThickness = 1
        Me.ucAccumulated.Axis.Y2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Y2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucAccumulated.Axis.Y2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Y2.MajorGridLines.Visible = True
        Me.ucAccumulated.Axis.Y2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Y2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucAccumulated.Axis.Y2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Y2.MinorGridLines.Visible = False
        Me.ucAccumulated.Axis.Y2.TickmarkInterval = 10.0R
        Me.ucAccumulated.Axis.Y2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucAccumulated.Axis.Y2.Visible = False
        Me.ucAccumulated.Axis.Z.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Z.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucAccumulated.Axis.Z.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucAccumulated.Axis.Z.Labels.ItemFormatString = ""
        Me.ucAccumulated.Axis.Z.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Z.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Z.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Z.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucAccumulated.Axis.Z.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucAccumulated.Axis.Z.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Z.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Z.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Z.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Z.LineThickness = 1
        Me.ucAccumulated.Axis.Z.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Z.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucAccumulated.Axis.Z.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Z.MajorGridLines.Visible = True
        Me.ucAccumulated.Axis.Z.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Z.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucAccumulated.Axis.Z.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Z.MinorGridLines.Visible = False
        Me.ucAccumulated.Axis.Z.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucAccumulated.Axis.Z.Visible = False
        Me.ucAccumulated.Axis.Z2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Z2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucAccumulated.Axis.Z2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucAccumulated.Axis.Z2.Labels.ItemFormatString = ""
        Me.ucAccumulated.Axis.Z2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Z2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Z2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucAccumulated.Axis.Z2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucAccumulated.Axis.Z2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucAccumulated.Axis.Z2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucAccumulated.Axis.Z2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucAccumulated.Axis.Z2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Z2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Axis.Z2.LineThickness = 1
        Me.ucAccumulated.Axis.Z2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Z2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucAccumulated.Axis.Z2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Z2.MajorGridLines.Visible = True
        Me.ucAccumulated.Axis.Z2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucAccumulated.Axis.Z2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucAccumulated.Axis.Z2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucAccumulated.Axis.Z2.MinorGridLines.Visible = False
        Me.ucAccumulated.Axis.Z2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucAccumulated.Axis.Z2.Visible = False
        Me.ucAccumulated.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ucAccumulated.Border.Color = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(134, Byte), Integer))
        Me.ucAccumulated.Border.CornerRadius = 10
        Me.ucAccumulated.ColorModel.AlphaLevel = CType(150, Byte)
        Me.ucAccumulated.ColorModel.ColorBegin = System.Drawing.Color.FromArgb(CType(CType(247, Byte), Integer), CType(CType(150, Byte), Integer), CType(CType(70, Byte), Integer))
        Me.ucAccumulated.ColorModel.ModelStyle = Infragistics.UltraChart.Shared.Styles.ColorModels.CustomLinear
        Me.ucAccumulated.ColorModel.Skin.ApplyRowWise = False
        Me.ucAccumulated.Data.SwapRowsAndColumns = True
        Me.ucAccumulated.Data.ZeroAligned = True
        Me.ucAccumulated.DataSource = Me.DsAccumulative1
        Me.ucAccumulated.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucAccumulated.Effects.Effects.Add(New Infragistics.UltraChart.Resources.Appearance.GradientEffect)
        Me.ucAccumulated.Effects.Enabled = False
        Me.ucAccumulated.Legend.BackgroundColor = System.Drawing.Color.Transparent
        Me.ucAccumulated.Legend.BorderThickness = 0
        Me.ucAccumulated.Legend.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.ucAccumulated.Legend.FontColor = System.Drawing.Color.FromArgb(CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(89, Byte), Integer))
        Me.ucAccumulated.Location = New System.Drawing.Point(0, 0)
        Me.ucAccumulated.Name = "ucAccumulated"
        Me.ucAccumulated.Size = New System.Drawing.Size(1062, 346)
        Me.ucAccumulated.TabIndex = 1128
        Me.ucAccumulated.TitleBottom.Font = New System.Drawing.Font("Lucida Console", 10.2!)
        Me.ucAccumulated.TitleBottom.FontColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ucAccumulated.TitleBottom.Text = "Copyright Infragistics Inc."
        Me.ucAccumulated.TitleBottom.Visible = False
        Me.ucAccumulated.TitleRight.FontColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ucAccumulated.TitleRight.Text = "UltraChart for .NET is #1 !"
        Me.ucAccumulated.TitleTop.Font = New System.Drawing.Font("Lucida Console", 10.2!)
        Me.ucAccumulated.TitleTop.FontColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ucAccumulated.TitleTop.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucAccumulated.Tooltips.FontColor = System.Drawing.Color.Navy
        '
        'DsAccumulative1
        '
        Me.DsAccumulative1.DataSetName = "dsAccumulative"
        Me.DsAccumulative1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraTabPageControl9
        '
        Me.UltraTabPageControl9.Controls.Add(Me.Panel12)
        Me.UltraTabPageControl9.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl9.Name = "UltraTabPageControl9"
        Me.UltraTabPageControl9.Size = New System.Drawing.Size(1062, 346)
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.Controls.Add(Me.UltraLabel26)
        Me.Panel12.Controls.Add(Me.UltraLabel45)
        Me.Panel12.Controls.Add(Me.lblFeedAvgToday)
        Me.Panel12.Controls.Add(Me.UltraLabel13)
        Me.Panel12.Controls.Add(Me.UltraLabel34)
        Me.Panel12.Controls.Add(Me.UltraLabel42)
        Me.Panel12.Controls.Add(Me.UltraLabel37)
        Me.Panel12.Controls.Add(Me.UltraLabel44)
        Me.Panel12.Controls.Add(Me.lblFeedAvgTime)
        Me.Panel12.Controls.Add(Me.UltraLabel10)
        Me.Panel12.Controls.Add(Me.UltraLabel32)
        Me.Panel12.Controls.Add(Me.UltraLabel11)
        Me.Panel12.Controls.Add(Me.UltraLabel33)
        Me.Panel12.Controls.Add(Me.lblFeedAvgTimeWeek)
        Me.Panel12.Controls.Add(Me.lblFeedTimesToday)
        Me.Panel12.Controls.Add(Me.UltraLabel12)
        Me.Panel12.Controls.Add(Me.UltraLabel27)
        Me.Panel12.Controls.Add(Me.UltraLabel40)
        Me.Panel12.Controls.Add(Me.UltraLabel28)
        Me.Panel12.Controls.Add(Me.UltraLabel18)
        Me.Panel12.Controls.Add(Me.lblCurrentFeedTotal)
        Me.Panel12.Controls.Add(Me.UltraLabel43)
        Me.Panel12.Controls.Add(Me.UltraLabel22)
        Me.Panel12.Controls.Add(Me.UltraLabel17)
        Me.Panel12.Controls.Add(Me.UltraLabel23)
        Me.Panel12.Controls.Add(Me.lblFeedAvgTimeThree)
        Me.Panel12.Controls.Add(Me.UltraLabel24)
        Me.Panel12.Controls.Add(Me.UltraLabel16)
        Me.Panel12.Controls.Add(Me.UltraLabel25)
        Me.Panel12.Controls.Add(Me.UltraLabel29)
        Me.Panel12.Controls.Add(Me.UltraLabel15)
        Me.Panel12.Controls.Add(Me.UltraLabel19)
        Me.Panel12.Controls.Add(Me.UltraLabel2)
        Me.Panel12.Controls.Add(Me.lblFeedToday)
        Me.Panel12.Controls.Add(Me.lblFeedAvgYest)
        Me.Panel12.Controls.Add(Me.UltraLabel9)
        Me.Panel12.Controls.Add(Me.lblFeedAvgWeek)
        Me.Panel12.Controls.Add(Me.UltraLabel8)
        Me.Panel12.Controls.Add(Me.UltraLabel38)
        Me.Panel12.Controls.Add(Me.UltraLabel7)
        Me.Panel12.Controls.Add(Me.lblAvgThreeFeed)
        Me.Panel12.Controls.Add(Me.UltraLabel6)
        Me.Panel12.Controls.Add(Me.UltraLabel39)
        Me.Panel12.Controls.Add(Me.lblminutes)
        Me.Panel12.Controls.Add(Me.lblFeedTotalYesterday)
        Me.Panel12.Controls.Add(Me.lblNextFeed)
        Me.Panel12.Controls.Add(Me.lblFeedAvgTimesYest)
        Me.Panel12.Controls.Add(Me.lblLastTime)
        Me.Panel12.Controls.Add(Me.UltraLabel36)
        Me.Panel12.Controls.Add(Me.lblNextFeedTime)
        Me.Panel12.Controls.Add(Me.UltraLabel41)
        Me.Panel12.Controls.Add(Me.UltraLabel35)
        Me.Panel12.Controls.Add(Me.lblFeedYestTimes)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(0, 0)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1062, 346)
        Me.Panel12.TabIndex = 1
        '
        'UltraLabel26
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance1.FontData.BoldAsString = "False"
        Appearance1.FontData.Name = "Calibri"
        Appearance1.FontData.SizeInPoints = 9.0!
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance1
        Me.UltraLabel26.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.ThemedCorners
        Me.UltraLabel26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel26.Location = New System.Drawing.Point(8, 224)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(328, 24)
        Me.UltraLabel26.TabIndex = 1131
        Me.UltraLabel26.Text = "TODAYS FEED STATISTICS"
        Me.UltraLabel26.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel45
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.White
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel45.Appearance = Appearance2
        Me.UltraLabel45.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.ThemedCorners
        Me.UltraLabel45.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel45.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel45.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel45.Name = "UltraLabel45"
        Me.UltraLabel45.Size = New System.Drawing.Size(1062, 29)
        Me.UltraLabel45.TabIndex = 1134
        Me.UltraLabel45.Text = "The facts && figures"
        Me.UltraLabel45.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgToday
        '
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblFeedAvgToday.Appearance = Appearance3
        Me.lblFeedAvgToday.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedAvgToday.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedAvgToday.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgToday.Location = New System.Drawing.Point(235, 320)
        Me.lblFeedAvgToday.Name = "lblFeedAvgToday"
        Me.lblFeedAvgToday.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgToday.TabIndex = 1119
        Me.lblFeedAvgToday.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel13
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.White
        Appearance4.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance4.FontData.BoldAsString = "False"
        Appearance4.FontData.Name = "Calibri"
        Appearance4.FontData.SizeInPoints = 9.0!
        Appearance4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance4
        Me.UltraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.ThemedCorners
        Me.UltraLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(351, 231)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(328, 24)
        Me.UltraLabel13.TabIndex = 1133
        Me.UltraLabel13.Text = "PREVIOUS FEED STATISTICS"
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel34
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance5
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(16, 344)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel34.TabIndex = 1118
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel42
        '
        Appearance6.ForeColor = System.Drawing.Color.DimGray
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel42.Appearance = Appearance6
        Me.UltraLabel42.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel42.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel42.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel42.Location = New System.Drawing.Point(359, 191)
        Me.UltraLabel42.Name = "UltraLabel42"
        Me.UltraLabel42.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel42.TabIndex = 1120
        Me.UltraLabel42.Text = "Avg time between feeds yesterday :"
        Me.UltraLabel42.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel37
        '
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel37.Appearance = Appearance7
        Me.UltraLabel37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel37.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel37.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel37.Location = New System.Drawing.Point(16, 320)
        Me.UltraLabel37.Name = "UltraLabel37"
        Me.UltraLabel37.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel37.TabIndex = 1117
        Me.UltraLabel37.Text = "Avg feed amount today :"
        Me.UltraLabel37.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel44
        '
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.White
        Appearance8.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance8.FontData.BoldAsString = "False"
        Appearance8.FontData.Name = "Calibri"
        Appearance8.FontData.SizeInPoints = 9.0!
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel44.Appearance = Appearance8
        Me.UltraLabel44.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.ThemedCorners
        Me.UltraLabel44.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel44.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel44.Location = New System.Drawing.Point(349, 56)
        Me.UltraLabel44.Name = "UltraLabel44"
        Me.UltraLabel44.Size = New System.Drawing.Size(328, 24)
        Me.UltraLabel44.TabIndex = 1132
        Me.UltraLabel44.Text = "YESTERDAYS FEED STATISTICS"
        Me.UltraLabel44.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgTime
        '
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblFeedAvgTime.Appearance = Appearance9
        Me.lblFeedAvgTime.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedAvgTime.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedAvgTime.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgTime.Location = New System.Drawing.Point(235, 352)
        Me.lblFeedAvgTime.Name = "lblFeedAvgTime"
        Me.lblFeedAvgTime.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgTime.TabIndex = 1113
        Me.lblFeedAvgTime.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance10.ForeColor = System.Drawing.Color.DimGray
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance10
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(359, 95)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel10.TabIndex = 1087
        Me.UltraLabel10.Text = "Total feed yesterday :"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel32
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel32.Appearance = Appearance11
        Me.UltraLabel32.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel32.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel32.Location = New System.Drawing.Point(55, 375)
        Me.UltraLabel32.Name = "UltraLabel32"
        Me.UltraLabel32.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel32.TabIndex = 1112
        Me.UltraLabel32.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel11
        '
        Appearance30.ForeColor = System.Drawing.Color.Teal
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance30
        Me.UltraLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(359, 271)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(219, 24)
        Me.UltraLabel11.TabIndex = 1088
        Me.UltraLabel11.Text = "Avg feed last 3 days per (feed/day/times) :"
        Me.UltraLabel11.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel33
        '
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel33.Appearance = Appearance12
        Me.UltraLabel33.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel33.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel33.Location = New System.Drawing.Point(16, 352)
        Me.UltraLabel33.Name = "UltraLabel33"
        Me.UltraLabel33.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel33.TabIndex = 1111
        Me.UltraLabel33.Text = "Avg time between feeds today :"
        Me.UltraLabel33.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgTimeWeek
        '
        Appearance34.ForeColor = System.Drawing.Color.Teal
        Appearance34.TextHAlignAsString = "Right"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblFeedAvgTimeWeek.Appearance = Appearance34
        Me.lblFeedAvgTimeWeek.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedAvgTimeWeek.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedAvgTimeWeek.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgTimeWeek.Location = New System.Drawing.Point(578, 367)
        Me.lblFeedAvgTimeWeek.Name = "lblFeedAvgTimeWeek"
        Me.lblFeedAvgTimeWeek.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgTimeWeek.TabIndex = 1130
        Me.lblFeedAvgTimeWeek.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedTimesToday
        '
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance14.TextHAlignAsString = "Right"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblFeedTimesToday.Appearance = Appearance14
        Me.lblFeedTimesToday.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedTimesToday.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblFeedTimesToday.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedTimesToday.Location = New System.Drawing.Point(235, 288)
        Me.lblFeedTimesToday.Name = "lblFeedTimesToday"
        Me.lblFeedTimesToday.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedTimesToday.TabIndex = 1110
        Me.lblFeedTimesToday.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel12
        '
        Appearance13.ForeColor = System.Drawing.Color.Teal
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance13
        Me.UltraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(359, 335)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(208, 24)
        Me.UltraLabel12.TabIndex = 1089
        Me.UltraLabel12.Text = "Avg feed last week per (feed/day/times)"
        Me.UltraLabel12.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel27
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance16
        Me.UltraLabel27.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(16, 312)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel27.TabIndex = 1109
        Me.UltraLabel27.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel40
        '
        Appearance19.BackColor = System.Drawing.Color.White
        Appearance19.ForeColor = System.Drawing.Color.Teal
        Appearance19.TextHAlignAsString = "Left"
        Appearance19.TextVAlignAsString = "Middle"
        Me.UltraLabel40.Appearance = Appearance19
        Me.UltraLabel40.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel40.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel40.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel40.Location = New System.Drawing.Point(25, 384)
        Me.UltraLabel40.Name = "UltraLabel40"
        Me.UltraLabel40.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel40.TabIndex = 1129
        Me.UltraLabel40.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel28
        '
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance17
        Me.UltraLabel28.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel28.Location = New System.Drawing.Point(16, 288)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel28.TabIndex = 1108
        Me.UltraLabel28.Text = "Times fed today :"
        Me.UltraLabel28.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel18
        '
        Appearance15.BackColor = System.Drawing.Color.White
        Appearance15.ForeColor = System.Drawing.Color.Teal
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance15
        Me.UltraLabel18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(359, 295)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel18.TabIndex = 1092
        Me.UltraLabel18.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblCurrentFeedTotal
        '
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance18.TextHAlignAsString = "Right"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblCurrentFeedTotal.Appearance = Appearance18
        Me.lblCurrentFeedTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblCurrentFeedTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblCurrentFeedTotal.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentFeedTotal.Location = New System.Drawing.Point(235, 256)
        Me.lblCurrentFeedTotal.Name = "lblCurrentFeedTotal"
        Me.lblCurrentFeedTotal.Size = New System.Drawing.Size(88, 24)
        Me.lblCurrentFeedTotal.TabIndex = 1103
        Me.lblCurrentFeedTotal.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel43
        '
        Appearance20.ForeColor = System.Drawing.Color.Teal
        Appearance20.TextHAlignAsString = "Left"
        Appearance20.TextVAlignAsString = "Middle"
        Me.UltraLabel43.Appearance = Appearance20
        Me.UltraLabel43.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel43.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel43.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel43.Location = New System.Drawing.Point(359, 367)
        Me.UltraLabel43.Name = "UltraLabel43"
        Me.UltraLabel43.Size = New System.Drawing.Size(208, 24)
        Me.UltraLabel43.TabIndex = 1128
        Me.UltraLabel43.Text = "Avg time between feeds last 7 days"
        Me.UltraLabel43.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel22
        '
        Appearance21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance21
        Me.UltraLabel22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel22.Location = New System.Drawing.Point(16, 152)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel22.TabIndex = 1099
        Me.UltraLabel22.Text = "Time from last feed :"
        Me.UltraLabel22.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel17
        '
        Appearance31.BackColor = System.Drawing.Color.White
        Appearance31.ForeColor = System.Drawing.Color.Teal
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance31
        Me.UltraLabel17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraLabel17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(359, 359)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel17.TabIndex = 1093
        Me.UltraLabel17.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    End Sub

End Class
