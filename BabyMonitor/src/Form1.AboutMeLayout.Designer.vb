Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance261 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance282 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance285 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance286 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance287 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance288 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance289 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance291 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance318 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'UltraLabel23
        '
        Appearance258.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance258.TextHAlignAsString = "Left"
        Appearance258.TextVAlignAsString = "Middle"
        Me.UltraLabel23.Appearance = Appearance258
        Me.UltraLabel23.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel23.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel23.Location = New System.Drawing.Point(16, 184)
        Me.UltraLabel23.Name = "UltraLabel23"
        Me.UltraLabel23.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel23.TabIndex = 1100
        Me.UltraLabel23.Text = "Time to next feed :"
        Me.UltraLabel23.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgTimeThree
        '
        Appearance261.ForeColor = System.Drawing.Color.Teal
        Appearance261.TextHAlignAsString = "Right"
        Appearance261.TextVAlignAsString = "Middle"
        Me.lblFeedAvgTimeThree.Appearance = Appearance261
        Me.lblFeedAvgTimeThree.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgTimeThree.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgTimeThree.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgTimeThree.Location = New System.Drawing.Point(578, 303)
        Me.lblFeedAvgTimeThree.Name = "lblFeedAvgTimeThree"
        Me.lblFeedAvgTimeThree.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgTimeThree.TabIndex = 1127
        Me.lblFeedAvgTimeThree.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel24
        '
        Appearance262.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance262.TextHAlignAsString = "Left"
        Appearance262.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance262
        Me.UltraLabel24.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel24.Location = New System.Drawing.Point(16, 88)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel24.TabIndex = 1098
        Me.UltraLabel24.Text = "Time last fed :"
        Me.UltraLabel24.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel16
        '
        Appearance263.BackColor = System.Drawing.Color.White
        Appearance263.ForeColor = System.Drawing.Color.DimGray
        Appearance263.TextHAlignAsString = "Left"
        Appearance263.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance263
        Me.UltraLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(359, 119)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel16.TabIndex = 1094
        Me.UltraLabel16.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel25
        '
        Appearance264.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance264.TextHAlignAsString = "Left"
        Appearance264.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance264
        Me.UltraLabel25.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel25.Location = New System.Drawing.Point(16, 120)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(112, 24)
        Me.UltraLabel25.TabIndex = 1101
        Me.UltraLabel25.Text = "Time of next feed :"
        Me.UltraLabel25.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel29
        '
        Appearance265.ForeColor = System.Drawing.Color.Teal
        Appearance265.TextHAlignAsString = "Left"
        Appearance265.TextVAlignAsString = "Middle"
        Me.UltraLabel29.Appearance = Appearance265
        Me.UltraLabel29.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel29.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel29.Location = New System.Drawing.Point(359, 303)
        Me.UltraLabel29.Name = "UltraLabel29"
        Me.UltraLabel29.Size = New System.Drawing.Size(200, 24)
        Me.UltraLabel29.TabIndex = 1126
        Me.UltraLabel29.Text = "Avg time between feeds last 3 days :"
        Me.UltraLabel29.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel15
        '
        Appearance266.BackColor = System.Drawing.Color.White
        Appearance266.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance266.TextHAlignAsString = "Left"
        Appearance266.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance266
        Me.UltraLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(16, 280)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel15.TabIndex = 1095
        Me.UltraLabel15.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel19
        '
        Appearance267.BackColor = System.Drawing.Color.White
        Appearance267.ForeColor = System.Drawing.Color.Teal
        Appearance267.TextHAlignAsString = "Left"
        Appearance267.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance267
        Me.UltraLabel19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(25, 408)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel19.TabIndex = 1097
        Me.UltraLabel19.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance268.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance268.BackColor2 = System.Drawing.Color.White
        Appearance268.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance268.FontData.BoldAsString = "False"
        Appearance268.FontData.Name = "Calibri"
        Appearance268.FontData.SizeInPoints = 10.0!
        Appearance268.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance268.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance268
        Me.UltraLabel2.BorderStyleInner = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(8, 56)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(328, 24)
        Me.UltraLabel2.TabIndex = 1082
        Me.UltraLabel2.Text = "NEXT FEED INFORMATION"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedToday
        '
        Appearance276.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance276.TextHAlignAsString = "Left"
        Appearance276.TextVAlignAsString = "Middle"
        Me.lblFeedToday.Appearance = Appearance276
        Me.lblFeedToday.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedToday.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedToday.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedToday.Location = New System.Drawing.Point(16, 256)
        Me.lblFeedToday.Name = "lblFeedToday"
        Me.lblFeedToday.Size = New System.Drawing.Size(176, 24)
        Me.lblFeedToday.TabIndex = 1086
        Me.lblFeedToday.Text = "Total feed today :"
        Me.lblFeedToday.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgYest
        '
        Appearance277.ForeColor = System.Drawing.Color.DimGray
        Appearance277.TextHAlignAsString = "Right"
        Appearance277.TextVAlignAsString = "Middle"
        Me.lblFeedAvgYest.Appearance = Appearance277
        Me.lblFeedAvgYest.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgYest.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgYest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgYest.Location = New System.Drawing.Point(578, 159)
        Me.lblFeedAvgYest.Name = "lblFeedAvgYest"
        Me.lblFeedAvgYest.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgYest.TabIndex = 1125
        Me.lblFeedAvgYest.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel9
        '
        Appearance278.BackColor = System.Drawing.Color.White
        Appearance278.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance278.TextHAlignAsString = "Left"
        Appearance278.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance278
        Me.UltraLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(16, 176)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel9.TabIndex = 1085
        Me.UltraLabel9.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgWeek
        '
        Appearance279.ForeColor = System.Drawing.Color.Teal
        Appearance279.TextHAlignAsString = "Right"
        Appearance279.TextVAlignAsString = "Middle"
        Me.lblFeedAvgWeek.Appearance = Appearance279
        Me.lblFeedAvgWeek.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgWeek.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgWeek.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgWeek.Location = New System.Drawing.Point(578, 335)
        Me.lblFeedAvgWeek.Name = "lblFeedAvgWeek"
        Me.lblFeedAvgWeek.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgWeek.TabIndex = 1105
        Me.lblFeedAvgWeek.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel8
        '
        Appearance280.BackColor = System.Drawing.Color.White
        Appearance280.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance280.TextHAlignAsString = "Left"
        Appearance280.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance280
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(16, 208)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel8.TabIndex = 1084
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel38
        '
        Appearance281.BackColor = System.Drawing.Color.White
        Appearance281.ForeColor = System.Drawing.Color.DimGray
        Appearance281.TextHAlignAsString = "Left"
        Appearance281.TextVAlignAsString = "Middle"
        Me.UltraLabel38.Appearance = Appearance281
        Me.UltraLabel38.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel38.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel38.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel38.Location = New System.Drawing.Point(359, 183)
        Me.UltraLabel38.Name = "UltraLabel38"
        Me.UltraLabel38.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel38.TabIndex = 1124
        Me.UltraLabel38.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel7
        '
        Appearance282.BackColor = System.Drawing.Color.White
        Appearance282.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance282.TextHAlignAsString = "Left"
        Appearance282.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance282
        Me.UltraLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(16, 144)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel7.TabIndex = 1083
        Me.UltraLabel7.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblAvgThreeFeed
        '
        Appearance285.ForeColor = System.Drawing.Color.Teal
        Appearance285.TextHAlignAsString = "Right"
        Appearance285.TextVAlignAsString = "Middle"
        Me.lblAvgThreeFeed.Appearance = Appearance285
        Me.lblAvgThreeFeed.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblAvgThreeFeed.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblAvgThreeFeed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAvgThreeFeed.Location = New System.Drawing.Point(578, 271)
        Me.lblAvgThreeFeed.Name = "lblAvgThreeFeed"
        Me.lblAvgThreeFeed.Size = New System.Drawing.Size(88, 24)
        Me.lblAvgThreeFeed.TabIndex = 1102
        Me.lblAvgThreeFeed.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel6
        '
        Appearance286.BackColor = System.Drawing.Color.White
        Appearance286.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance286.TextHAlignAsString = "Left"
        Appearance286.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance286
        Me.UltraLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(16, 112)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel6.TabIndex = 1082
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel39
        '
        Appearance287.ForeColor = System.Drawing.Color.DimGray
        Appearance287.TextHAlignAsString = "Left"
        Appearance287.TextVAlignAsString = "Middle"
        Me.UltraLabel39.Appearance = Appearance287
        Me.UltraLabel39.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel39.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel39.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel39.Location = New System.Drawing.Point(359, 159)
        Me.UltraLabel39.Name = "UltraLabel39"
        Me.UltraLabel39.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel39.TabIndex = 1123
        Me.UltraLabel39.Text = "Avg feed amount yesterday :"
        Me.UltraLabel39.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblminutes
        '
        Appearance288.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance288.TextHAlignAsString = "Right"
        Appearance288.TextVAlignAsString = "Middle"
        Me.lblminutes.Appearance = Appearance288
        Me.lblminutes.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblminutes.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblminutes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblminutes.Location = New System.Drawing.Point(211, 152)
        Me.lblminutes.Name = "lblminutes"
        Me.lblminutes.Size = New System.Drawing.Size(112, 24)
        Me.lblminutes.TabIndex = 1078
        Me.lblminutes.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedTotalYesterday
        '
        Appearance289.ForeColor = System.Drawing.Color.DimGray
        Appearance289.TextHAlignAsString = "Right"
        Appearance289.TextVAlignAsString = "Middle"
        Me.lblFeedTotalYesterday.Appearance = Appearance289
        Me.lblFeedTotalYesterday.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedTotalYesterday.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedTotalYesterday.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedTotalYesterday.Location = New System.Drawing.Point(578, 95)
        Me.lblFeedTotalYesterday.Name = "lblFeedTotalYesterday"
        Me.lblFeedTotalYesterday.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedTotalYesterday.TabIndex = 1104
        Me.lblFeedTotalYesterday.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblNextFeed
        '
        Appearance291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance291.TextHAlignAsString = "Right"
        Appearance291.TextVAlignAsString = "Middle"
        Me.lblNextFeed.Appearance = Appearance291
        Me.lblNextFeed.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNextFeed.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNextFeed.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextFeed.Location = New System.Drawing.Point(211, 184)
        Me.lblNextFeed.Name = "lblNextFeed"
        Me.lblNextFeed.Size = New System.Drawing.Size(112, 24)
        Me.lblNextFeed.TabIndex = 1080
        Me.lblNextFeed.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedAvgTimesYest
        '
        Appearance292.ForeColor = System.Drawing.Color.DimGray
        Appearance292.TextHAlignAsString = "Right"
        Appearance292.TextVAlignAsString = "Middle"
        Me.lblFeedAvgTimesYest.Appearance = Appearance292
        Me.lblFeedAvgTimesYest.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgTimesYest.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedAvgTimesYest.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedAvgTimesYest.Location = New System.Drawing.Point(578, 191)
        Me.lblFeedAvgTimesYest.Name = "lblFeedAvgTimesYest"
        Me.lblFeedAvgTimesYest.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedAvgTimesYest.TabIndex = 1122
        Me.lblFeedAvgTimesYest.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblLastTime
        '
        Appearance293.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance293.TextHAlignAsString = "Right"
        Appearance293.TextVAlignAsString = "Middle"
        Me.lblLastTime.Appearance = Appearance293
        Me.lblLastTime.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblLastTime.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblLastTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLastTime.Location = New System.Drawing.Point(160, 88)
        Me.lblLastTime.Name = "lblLastTime"
        Me.lblLastTime.Size = New System.Drawing.Size(163, 24)
        Me.lblLastTime.TabIndex = 1075
        Me.lblLastTime.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel36
        '
        Appearance295.ForeColor = System.Drawing.Color.DimGray
        Appearance295.TextHAlignAsString = "Left"
        Appearance295.TextVAlignAsString = "Middle"
        Me.UltraLabel36.Appearance = Appearance295
        Me.UltraLabel36.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel36.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel36.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel36.Location = New System.Drawing.Point(359, 127)
        Me.UltraLabel36.Name = "UltraLabel36"
        Me.UltraLabel36.Size = New System.Drawing.Size(176, 24)
        Me.UltraLabel36.TabIndex = 1114
        Me.UltraLabel36.Text = "Times fed yesterday :"
        Me.UltraLabel36.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblNextFeedTime
        '
        Appearance297.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance297.TextHAlignAsString = "Right"
        Appearance297.TextVAlignAsString = "Middle"
        Me.lblNextFeedTime.Appearance = Appearance297
        Me.lblNextFeedTime.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNextFeedTime.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNextFeedTime.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNextFeedTime.Location = New System.Drawing.Point(176, 120)
        Me.lblNextFeedTime.Name = "lblNextFeedTime"
        Me.lblNextFeedTime.Size = New System.Drawing.Size(147, 24)
        Me.lblNextFeedTime.TabIndex = 1081
        Me.lblNextFeedTime.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel41
        '
        Appearance298.BackColor = System.Drawing.Color.White
        Appearance298.ForeColor = System.Drawing.Color.DimGray
        Appearance298.TextHAlignAsString = "Left"
        Appearance298.TextVAlignAsString = "Middle"
        Me.UltraLabel41.Appearance = Appearance298
        Me.UltraLabel41.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel41.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel41.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel41.Location = New System.Drawing.Point(359, 215)
        Me.UltraLabel41.Name = "UltraLabel41"
        Me.UltraLabel41.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel41.TabIndex = 1121
        Me.UltraLabel41.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel35
        '
        Appearance300.BackColor = System.Drawing.Color.White
        Appearance300.ForeColor = System.Drawing.Color.DimGray
        Appearance300.TextHAlignAsString = "Left"
        Appearance300.TextVAlignAsString = "Middle"
        Me.UltraLabel35.Appearance = Appearance300
        Me.UltraLabel35.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel35.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel35.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel35.Location = New System.Drawing.Point(359, 151)
        Me.UltraLabel35.Name = "UltraLabel35"
        Me.UltraLabel35.Size = New System.Drawing.Size(310, 1)
        Me.UltraLabel35.TabIndex = 1115
        Me.UltraLabel35.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblFeedYestTimes
        '
        Appearance301.ForeColor = System.Drawing.Color.DimGray
        Appearance301.TextHAlignAsString = "Right"
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblFeedYestTimes.Appearance = Appearance301
        Me.lblFeedYestTimes.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedYestTimes.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedYestTimes.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedYestTimes.Location = New System.Drawing.Point(578, 127)
        Me.lblFeedYestTimes.Name = "lblFeedYestTimes"
        Me.lblFeedYestTimes.Size = New System.Drawing.Size(88, 24)
        Me.lblFeedYestTimes.TabIndex = 1116
        Me.lblFeedYestTimes.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabPageControl12
        '
        Me.UltraTabPageControl12.Controls.Add(Me.UltraGrid4)
        Me.UltraTabPageControl12.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl12.Name = "UltraTabPageControl12"
        Me.UltraTabPageControl12.Size = New System.Drawing.Size(1062, 346)
        '
        'UltraGrid4
        '
        Appearance302.BackColor = System.Drawing.SystemColors.Window
        Appearance302.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid4.DisplayLayout.Appearance = Appearance302
        Me.UltraGrid4.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid4.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance303.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance303.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance303.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance303.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid4.DisplayLayout.GroupByBox.Appearance = Appearance303
        Appearance304.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid4.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance304
        Me.UltraGrid4.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance305.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance305.BackColor2 = System.Drawing.SystemColors.Control
        Appearance305.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance305.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid4.DisplayLayout.GroupByBox.PromptAppearance = Appearance305
        Me.UltraGrid4.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid4.DisplayLayout.MaxRowScrollRegions = 1
        Appearance306.BackColor = System.Drawing.SystemColors.Window
        Appearance306.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid4.DisplayLayout.Override.ActiveCellAppearance = Appearance306
        Appearance307.BackColor = System.Drawing.SystemColors.Highlight
        Appearance307.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid4.DisplayLayout.Override.ActiveRowAppearance = Appearance307
        Me.UltraGrid4.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid4.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance308.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid4.DisplayLayout.Override.CardAreaAppearance = Appearance308
        Appearance309.BorderColor = System.Drawing.Color.Silver
        Appearance309.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid4.DisplayLayout.Override.CellAppearance = Appearance309
        Me.UltraGrid4.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraGrid4.DisplayLayout.Override.CellPadding = 0
        Appearance310.BackColor = System.Drawing.SystemColors.Control
        Appearance310.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance310.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance310.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance310.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid4.DisplayLayout.Override.GroupByRowAppearance = Appearance310
        Appearance311.TextHAlignAsString = "Left"
        Me.UltraGrid4.DisplayLayout.Override.HeaderAppearance = Appearance311
        Me.UltraGrid4.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid4.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance312.BackColor = System.Drawing.SystemColors.Window
        Appearance312.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid4.DisplayLayout.Override.RowAppearance = Appearance312
        Me.UltraGrid4.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance313.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid4.DisplayLayout.Override.TemplateAddRowAppearance = Appearance313
        Me.UltraGrid4.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid4.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid4.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid4.Location = New System.Drawing.Point(356, 27)
        Me.UltraGrid4.Name = "UltraGrid4"
        Me.UltraGrid4.Size = New System.Drawing.Size(752, 126)
        Me.UltraGrid4.TabIndex = 0
        Me.UltraGrid4.Text = "UltraGrid4"
        '
        'UltraTabPageControl6
        '
        Me.UltraTabPageControl6.Controls.Add(Me.Panel8)
        Me.UltraTabPageControl6.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl6.Name = "UltraTabPageControl6"
        Me.UltraTabPageControl6.Size = New System.Drawing.Size(1098, 718)
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Azure
        Me.Panel8.Controls.Add(Me.UltraButton18)
        Me.Panel8.Controls.Add(Me.lblHomeMyAge)
        Me.Panel8.Controls.Add(Me.lblSolidFeedSum)
        Me.Panel8.Controls.Add(Me.ucFrontChart)
        Me.Panel8.Controls.Add(Me.ucePeriod)
        Me.Panel8.Controls.Add(Me.btnFullCharts)
        Me.Panel8.Controls.Add(Me.lblSummaryNappy)
        Me.Panel8.Controls.Add(Me.lblBottleFeedSum)
        Me.Panel8.Controls.Add(Me.lblBreastFeedSum)
        Me.Panel8.Controls.Add(Me.UltraLabel93)
        Me.Panel8.Controls.Add(Me.UltraLabel92)
        Me.Panel8.Controls.Add(Me.ucMeasure)
        Me.Panel8.Controls.Add(Me.ugMedicine)
        Me.Panel8.Controls.Add(Me.UltraLabel21)
        Me.Panel8.Controls.Add(Me.imgHomePic)
        Me.Panel8.Controls.Add(Me.btnGallery)
        Me.Panel8.Controls.Add(Me.FileView2)
        Me.Panel8.Controls.Add(Me.UltraLabel137)
        Me.Panel8.Controls.Add(Me.UltraLabel134)
        Me.Panel8.Controls.Add(Me.UltraMonthViewMulti1)
        Me.Panel8.Controls.Add(Me.UltraLabel130)
        Me.Panel8.Controls.Add(Me.btnNotComplete)
        Me.Panel8.Controls.Add(Me.cbTasks)
        Me.Panel8.Controls.Add(Me.btnDeleteTask)
        Me.Panel8.Controls.Add(Me.btnEditTask)
        Me.Panel8.Controls.Add(Me.btnNewTask)
        Me.Panel8.Controls.Add(Me.btnCompleteTask)
        Me.Panel8.Controls.Add(Me.ugTasks)
        Me.Panel8.Controls.Add(Me.UltraLabel3)
        Me.Panel8.Controls.Add(Me.lblWhenBorn)
        Me.Panel8.Controls.Add(Me.UltraLabel53)
        Me.Panel8.Controls.Add(Me.lblName)
        Me.Panel8.Controls.Add(Me.FolderView2)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(0, 0)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1098, 718)
        Me.Panel8.TabIndex = 2
        '
        'UltraButton18
        '
        Appearance314.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance314.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance314.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance314.BorderColor = System.Drawing.Color.Silver
        Appearance314.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton18.Appearance = Appearance314
        Me.UltraButton18.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton18.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton18.Location = New System.Drawing.Point(429, 10)
        Me.UltraButton18.Name = "UltraButton18"
        Me.UltraButton18.Size = New System.Drawing.Size(115, 19)
        Me.UltraButton18.TabIndex = 1235
        Me.UltraButton18.Text = "Full Month View"
        Me.UltraButton18.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHomeMyAge
        '
        Appearance315.FontData.BoldAsString = "True"
        Appearance315.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance315.TextHAlignAsString = "Left"
        Appearance315.TextVAlignAsString = "Top"
        Me.lblHomeMyAge.Appearance = Appearance315
        Me.lblHomeMyAge.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHomeMyAge.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHomeMyAge.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHomeMyAge.Location = New System.Drawing.Point(9, 274)
        Me.lblHomeMyAge.Name = "lblHomeMyAge"
        Me.lblHomeMyAge.Size = New System.Drawing.Size(541, 20)
        Me.lblHomeMyAge.TabIndex = 1234
        Me.lblHomeMyAge.Text = "Hello, my name is Sophie and I am your daughter."
        Me.lblHomeMyAge.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblSolidFeedSum
        '
        Appearance318.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance318.TextHAlignAsString = "Left"
        Appearance318.TextVAlignAsString = "Top"
        Me.lblSolidFeedSum.Appearance = Appearance318
        Me.lblSolidFeedSum.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSolidFeedSum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSolidFeedSum.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSolidFeedSum.Location = New System.Drawing.Point(13, 401)
        Me.lblSolidFeedSum.Name = "lblSolidFeedSum"
        Me.lblSolidFeedSum.Size = New System.Drawing.Size(508, 21)
        Me.lblSolidFeedSum.TabIndex = 1233
    End Sub
End Class
