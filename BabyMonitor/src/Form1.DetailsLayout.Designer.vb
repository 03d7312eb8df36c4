Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem9 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem10 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem11 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance159 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance160 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Panel10.Controls.Add(Me.UltraLabel122)
        Me.Panel10.Controls.Add(Me.UltraLabel139)
        Me.Panel10.Controls.Add(Me.UltraComboEditor8)
        Me.Panel10.Controls.Add(Me.UltraLabel46)
        Me.Panel10.Controls.Add(Me.btnLoadCoverPic)
        Me.Panel10.Controls.Add(Me.imgDefPic)
        Me.Panel10.Controls.Add(Me.UltraButton5)
        Me.Panel10.Controls.Add(Me.UltraTextEditor6)
        Me.Panel10.Controls.Add(Me.UltraLabel133)
        Me.Panel10.Controls.Add(Me.UltraComboEditor7)
        Me.Panel10.Controls.Add(Me.UltraLabel129)
        Me.Panel10.Controls.Add(Me.btnSaveDetails)
        Me.Panel10.Controls.Add(Me.UltraLabel103)
        Me.Panel10.Controls.Add(Me.UltraNumericEditor5)
        Me.Panel10.Controls.Add(Me.UltraLabel104)
        Me.Panel10.Controls.Add(Me.btnLoadReminder)
        Me.Panel10.Controls.Add(Me.txtRemSound)
        Me.Panel10.Controls.Add(Me.UltraLabel105)
        Me.Panel10.Controls.Add(Me.UltraLabel106)
        Me.Panel10.Controls.Add(Me.UltraNumericEditor6)
        Me.Panel10.Controls.Add(Me.UltraNumericEditor7)
        Me.Panel10.Controls.Add(Me.UltraLabel107)
        Me.Panel10.Controls.Add(Me.UltraLabel108)
        Me.Panel10.Controls.Add(Me.UltraButton4)
        Me.Panel10.Controls.Add(Me.UltraTextEditor17)
        Me.Panel10.Controls.Add(Me.UltraLabel114)
        Me.Panel10.Controls.Add(Me.UltraTextEditor18)
        Me.Panel10.Controls.Add(Me.UltraLabel115)
        Me.Panel10.Controls.Add(Me.UltraTextEditor19)
        Me.Panel10.Controls.Add(Me.UltraLabel116)
        Me.Panel10.Controls.Add(Me.UltraTextEditor20)
        Me.Panel10.Controls.Add(Me.UltraLabel117)
        Me.Panel10.Controls.Add(Me.UltraTextEditor21)
        Me.Panel10.Controls.Add(Me.UltraLabel118)
        Me.Panel10.Controls.Add(Me.UltraTextEditor22)
        Me.Panel10.Controls.Add(Me.UltraLabel119)
        Me.Panel10.Controls.Add(Me.UltraComboEditor2)
        Me.Panel10.Controls.Add(Me.UltraCalendarCombo4)
        Me.Panel10.Controls.Add(Me.UltraTextEditor23)
        Me.Panel10.Controls.Add(Me.UltraTextEditor24)
        Me.Panel10.Controls.Add(Me.UltraTextEditor25)
        Me.Panel10.Controls.Add(Me.UltraTextEditor26)
        Me.Panel10.Controls.Add(Me.UltraLabel121)
        Me.Panel10.Controls.Add(Me.UltraLabel123)
        Me.Panel10.Controls.Add(Me.UltraLabel124)
        Me.Panel10.Controls.Add(Me.UltraLabel125)
        Me.Panel10.Controls.Add(Me.UltraLabel126)
        Me.Panel10.Controls.Add(Me.UltraLabel127)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(0, 0)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1098, 718)
        Me.Panel10.TabIndex = 1174
        Appearance145.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance145.BackColor2 = System.Drawing.Color.White
        Appearance145.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance145.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance145.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance145
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(530, 560)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(427, 21)
        Me.UltraLabel1.TabIndex = 1215
        Me.UltraLabel1.Text = "Feeding defaults and settings"
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel1.Visible = False
        Appearance147.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance147.BackColor2 = System.Drawing.Color.White
        Appearance147.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance147.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance147.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance147.TextVAlignAsString = "Middle"
        Me.UltraLabel111.Appearance = Appearance147
        Me.UltraLabel111.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel111.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel111.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel111.Location = New System.Drawing.Point(528, 334)
        Me.UltraLabel111.Name = "UltraLabel111"
        Me.UltraLabel111.Size = New System.Drawing.Size(427, 21)
        Me.UltraLabel111.TabIndex = 1214
        Me.UltraLabel111.Text = "Feeding defaults and settings"
        Me.UltraLabel111.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance148.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance148.BackColor2 = System.Drawing.Color.White
        Appearance148.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance148.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance148.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance148.TextVAlignAsString = "Middle"
        Me.UltraLabel54.Appearance = Appearance148
        Me.UltraLabel54.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel54.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel54.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel54.Location = New System.Drawing.Point(11, 425)
        Me.UltraLabel54.Name = "UltraLabel54"
        Me.UltraLabel54.Size = New System.Drawing.Size(502, 21)
        Me.UltraLabel54.TabIndex = 1213
        Me.UltraLabel54.Text = "My parents"
        Me.UltraLabel54.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance149.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance149.BackColor2 = System.Drawing.Color.White
        Appearance149.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance149.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance149.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance149.TextVAlignAsString = "Middle"
        Me.UltraLabel122.Appearance = Appearance149
        Me.UltraLabel122.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel122.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel122.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel122.Location = New System.Drawing.Point(528, 10)
        Me.UltraLabel122.Name = "UltraLabel122"
        Me.UltraLabel122.Size = New System.Drawing.Size(425, 21)
        Me.UltraLabel122.TabIndex = 1212
        Me.UltraLabel122.Text = "My default picture"
        Me.UltraLabel122.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance150.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance150.BackColor2 = System.Drawing.Color.White
        Appearance150.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance150.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance150.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance150.TextVAlignAsString = "Middle"
        Me.UltraLabel139.Appearance = Appearance150
        Me.UltraLabel139.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel139.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel139.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel139.Location = New System.Drawing.Point(11, 11)
        Me.UltraLabel139.Name = "UltraLabel139"
        Me.UltraLabel139.Size = New System.Drawing.Size(502, 21)
        Me.UltraLabel139.TabIndex = 1211
        Me.UltraLabel139.Text = "My details"
        Me.UltraLabel139.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraComboEditor8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.feed_type", True))
        Me.UltraComboEditor8.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraComboEditor8.DropDownStyle = Infragistics.Win.DropDownStyle.DropDown
        ValueListItem5.DataValue = "All"
        ValueListItem5.DisplayText = "Show All"
        ValueListItem6.DataValue = "BreastL"
        ValueListItem6.DisplayText = "Breast (Left)"
        ValueListItem7.DataValue = "BreastR"
        ValueListItem7.DisplayText = "Breast (Right)"
        ValueListItem8.DataValue = "BottleB"
        ValueListItem8.DisplayText = "Bottle (Breastmilk)"
        ValueListItem9.DataValue = "BottleF"
        ValueListItem9.DisplayText = "Bottle (Formula)"
        Me.UltraComboEditor8.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8, ValueListItem9})
        Me.UltraComboEditor8.Location = New System.Drawing.Point(664, 404)
        Me.UltraComboEditor8.Name = "UltraComboEditor8"
        Me.UltraComboEditor8.Size = New System.Drawing.Size(160, 21)
        Me.UltraComboEditor8.TabIndex = 1210
        '
        'DsNyDetails1
        '
        Me.DsNyDetails1.DataSetName = "dsNyDetails"
        Me.DsNyDetails1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Appearance151.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance151.TextHAlignAsString = "Left"
        Appearance151.TextVAlignAsString = "Middle"
        Me.UltraLabel46.Appearance = Appearance151
        Me.UltraLabel46.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel46.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel46.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel46.Location = New System.Drawing.Point(529, 403)
        Me.UltraLabel46.Name = "UltraLabel46"
        Me.UltraLabel46.Size = New System.Drawing.Size(130, 24)
        Me.UltraLabel46.TabIndex = 1209
        Me.UltraLabel46.Text = "Default Feed Type :"
        Me.UltraLabel46.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance152.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance152.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance152.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance152.ForeColor = System.Drawing.Color.Azure
        Me.btnLoadCoverPic.Appearance = Appearance152
        Me.btnLoadCoverPic.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btnLoadCoverPic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadCoverPic.Location = New System.Drawing.Point(880, 296)
        Me.btnLoadCoverPic.Name = "btnLoadCoverPic"
        Me.btnLoadCoverPic.Size = New System.Drawing.Size(73, 24)
        Me.btnLoadCoverPic.TabIndex = 1154
        Me.btnLoadCoverPic.Text = "Load..."
        Me.btnLoadCoverPic.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.imgDefPic.Location = New System.Drawing.Point(528, 40)
        Me.imgDefPic.MaximumSize = New System.Drawing.Size(0, 335)
        Me.imgDefPic.Name = "imgDefPic"
        Me.imgDefPic.Size = New System.Drawing.Size(426, 252)
        Me.imgDefPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgDefPic.TabIndex = 1206
        Me.imgDefPic.TabStop = False
        Appearance153.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance153.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance153.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance153.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton5.Appearance = Appearance153
        Me.UltraButton5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton5.Location = New System.Drawing.Point(883, 618)
        Me.UltraButton5.Name = "UltraButton5"
        Me.UltraButton5.Size = New System.Drawing.Size(67, 24)
        Me.UltraButton5.TabIndex = 1179
        Me.UltraButton5.Text = "Change..."
        Me.UltraButton5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraButton5.Visible = False
        Me.UltraTextEditor6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.reminder_file", True))
        Me.UltraTextEditor6.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor6.Location = New System.Drawing.Point(597, 592)
        Me.UltraTextEditor6.Name = "UltraTextEditor6"
        Me.UltraTextEditor6.ReadOnly = True
        Me.UltraTextEditor6.Size = New System.Drawing.Size(352, 21)
        Me.UltraTextEditor6.TabIndex = 1178
        Me.UltraTextEditor6.Visible = False
        Appearance154.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance154.TextHAlignAsString = "Left"
        Appearance154.TextVAlignAsString = "Middle"
        Me.UltraLabel133.Appearance = Appearance154
        Me.UltraLabel133.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel133.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel133.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel133.Location = New System.Drawing.Point(529, 589)
        Me.UltraLabel133.Name = "UltraLabel133"
        Me.UltraLabel133.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel133.TabIndex = 1177
        Me.UltraLabel133.Text = "Media path :"
        Me.UltraLabel133.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel133.Visible = False
        Me.UltraComboEditor7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.set_reminders", True))
        Me.UltraComboEditor7.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        ValueListItem10.DataValue = "True"
        ValueListItem11.DataValue = "False"
        Me.UltraComboEditor7.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem10, ValueListItem11})
        Me.UltraComboEditor7.Location = New System.Drawing.Point(668, 521)
        Me.UltraComboEditor7.Name = "UltraComboEditor7"
        Me.UltraComboEditor7.Size = New System.Drawing.Size(52, 21)
        Me.UltraComboEditor7.TabIndex = 1174
        Me.UltraComboEditor7.Text = "True"
        Me.UltraComboEditor7.Visible = False
        Appearance155.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance155.TextHAlignAsString = "Left"
        Appearance155.TextVAlignAsString = "Middle"
        Me.UltraLabel129.Appearance = Appearance155
        Me.UltraLabel129.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel129.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel129.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel129.Location = New System.Drawing.Point(530, 520)
        Me.UltraLabel129.Name = "UltraLabel129"
        Me.UltraLabel129.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel129.TabIndex = 1173
        Me.UltraLabel129.Text = "Enable reminders :"
        Me.UltraLabel129.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel129.Visible = False
        Appearance156.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance156.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance156.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance156.ForeColor = System.Drawing.Color.Azure
        Me.btnSaveDetails.Appearance = Appearance156
        Me.btnSaveDetails.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveDetails.Location = New System.Drawing.Point(298, 623)
        Me.btnSaveDetails.Name = "btnSaveDetails"
        Me.btnSaveDetails.Size = New System.Drawing.Size(96, 24)
        Me.btnSaveDetails.TabIndex = 1155
        Me.btnSaveDetails.Text = "Save changes"
        Me.btnSaveDetails.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance157.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance157.TextHAlignAsString = "Left"
        Appearance157.TextVAlignAsString = "Middle"
        Me.UltraLabel103.Appearance = Appearance157
        Me.UltraLabel103.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel103.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel103.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel103.Location = New System.Drawing.Point(716, 455)
        Me.UltraLabel103.Name = "UltraLabel103"
        Me.UltraLabel103.Size = New System.Drawing.Size(43, 24)
        Me.UltraLabel103.TabIndex = 1172
        Me.UltraLabel103.Text = "Mins"
        Me.UltraLabel103.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel103.Visible = False
        Appearance158.TextHAlignAsString = "Left"
        Me.UltraNumericEditor5.Appearance = Appearance158
        Me.UltraNumericEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.reminder_mins", True))
        Me.UltraNumericEditor5.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraNumericEditor5.FormatString = "00"
        Me.UltraNumericEditor5.Location = New System.Drawing.Point(666, 455)
        Me.UltraNumericEditor5.MaxValue = 23
        Me.UltraNumericEditor5.MinValue = 0
        Me.UltraNumericEditor5.Name = "UltraNumericEditor5"
        Me.UltraNumericEditor5.NullText = "0"
        Me.UltraNumericEditor5.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor5.Size = New System.Drawing.Size(43, 21)
        Me.UltraNumericEditor5.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.UltraNumericEditor5.SpinIncrement = 1
        Me.UltraNumericEditor5.TabIndex = 1171
        Me.UltraNumericEditor5.Visible = False
        Appearance159.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance159.TextHAlignAsString = "Left"
        Appearance159.TextVAlignAsString = "Middle"
        Me.UltraLabel104.Appearance = Appearance159
        Me.UltraLabel104.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel104.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel104.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel104.Location = New System.Drawing.Point(530, 455)
        Me.UltraLabel104.Name = "UltraLabel104"
        Me.UltraLabel104.Size = New System.Drawing.Size(130, 24)
        Me.UltraLabel104.TabIndex = 1170
        Me.UltraLabel104.Text = "Reminder time (Mins before) :"
        Me.UltraLabel104.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel104.Visible = False
        Appearance160.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance160.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance160.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance160.ForeColor = System.Drawing.Color.Azure
        Me.btnLoadReminder.Appearance = Appearance160
        Me.btnLoadReminder.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVista
        Me.btnLoadReminder.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadReminder.Location = New System.Drawing.Point(901, 486)
        Me.btnLoadReminder.Name = "btnLoadReminder"
        Me.btnLoadReminder.Size = New System.Drawing.Size(50, 24)
        Me.btnLoadReminder.TabIndex = 1169
        Me.btnLoadReminder.Text = "Load..."
        Me.btnLoadReminder.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnLoadReminder.Visible = False
        Me.txtRemSound.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.reminder_file", True))
        Me.txtRemSound.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtRemSound.Location = New System.Drawing.Point(668, 488)
        Me.txtRemSound.Name = "txtRemSound"
        Me.txtRemSound.ReadOnly = True
        Me.txtRemSound.Size = New System.Drawing.Size(229, 21)
        Me.txtRemSound.TabIndex = 1168
        Me.txtRemSound.Visible = False
        Appearance161.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance161.TextHAlignAsString = "Left"
        Appearance161.TextVAlignAsString = "Middle"
        Me.UltraLabel105.Appearance = Appearance161
        Me.UltraLabel105.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel105.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel105.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel105.Location = New System.Drawing.Point(531, 485)
        Me.UltraLabel105.Name = "UltraLabel105"
        Me.UltraLabel105.Size = New System.Drawing.Size(100, 24)
        Me.UltraLabel105.TabIndex = 1167
        Me.UltraLabel105.Text = "Reminder sound :"
        Me.UltraLabel105.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel105.Visible = False
        Appearance162.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance162.TextHAlignAsString = "Left"
        Appearance162.TextVAlignAsString = "Middle"
        Me.UltraLabel106.Appearance = Appearance162
        Me.UltraLabel106.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel106.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel106.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel106.Location = New System.Drawing.Point(812, 367)
        Me.UltraLabel106.Name = "UltraLabel106"
        Me.UltraLabel106.Size = New System.Drawing.Size(43, 24)
        Me.UltraLabel106.TabIndex = 1166
        Me.UltraLabel106.Text = "Mins"
        Me.UltraLabel106.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance163.TextHAlignAsString = "Left"
        Me.UltraNumericEditor6.Appearance = Appearance163
        Me.UltraNumericEditor6.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.feed_mins", True))
        Me.UltraNumericEditor6.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraNumericEditor6.FormatString = "00"
        Me.UltraNumericEditor6.Location = New System.Drawing.Point(757, 370)
        Me.UltraNumericEditor6.MaskClipMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.UltraNumericEditor6.MaxValue = 59
        Me.UltraNumericEditor6.MinValue = 0
        Me.UltraNumericEditor6.Name = "UltraNumericEditor6"
        Me.UltraNumericEditor6.NullText = "0"
        Me.UltraNumericEditor6.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor6.Size = New System.Drawing.Size(43, 21)
        Me.UltraNumericEditor6.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.UltraNumericEditor6.SpinIncrement = 1
        Me.UltraNumericEditor6.TabIndex = 1165
        Appearance164.TextHAlignAsString = "Left"
        Me.UltraNumericEditor7.Appearance = Appearance164
        Me.UltraNumericEditor7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.feed_hours", True))
        Me.UltraNumericEditor7.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraNumericEditor7.FormatString = "00"
        Me.UltraNumericEditor7.Location = New System.Drawing.Point(666, 370)
        Me.UltraNumericEditor7.MaxValue = 23
        Me.UltraNumericEditor7.MinValue = 0
        Me.UltraNumericEditor7.Name = "UltraNumericEditor7"
        Me.UltraNumericEditor7.NullText = "0"
        Me.UltraNumericEditor7.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.UltraNumericEditor7.Size = New System.Drawing.Size(43, 21)
        Me.UltraNumericEditor7.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.UltraNumericEditor7.SpinIncrement = 1
        Me.UltraNumericEditor7.TabIndex = 1164
        Me.UltraNumericEditor7.Value = 3
        Appearance165.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance165.TextHAlignAsString = "Left"
        Appearance165.TextVAlignAsString = "Middle"
        Me.UltraLabel107.Appearance = Appearance165
        Me.UltraLabel107.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel107.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel107.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel107.Location = New System.Drawing.Point(715, 367)
        Me.UltraLabel107.Name = "UltraLabel107"
        Me.UltraLabel107.Size = New System.Drawing.Size(43, 24)
        Me.UltraLabel107.TabIndex = 1163
        Me.UltraLabel107.Text = "Hrs"
        Me.UltraLabel107.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance166.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance166.TextHAlignAsString = "Left"
        Appearance166.TextVAlignAsString = "Middle"
        Me.UltraLabel108.Appearance = Appearance166
        Me.UltraLabel108.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel108.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel108.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel108.Location = New System.Drawing.Point(530, 370)
        Me.UltraLabel108.Name = "UltraLabel108"
        Me.UltraLabel108.Size = New System.Drawing.Size(130, 24)
        Me.UltraLabel108.TabIndex = 1161
        Me.UltraLabel108.Text = "Time between feeds :"
        Me.UltraLabel108.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance167.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance167.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance167.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalSolid
        Appearance167.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton4.Appearance = Appearance167
        Me.UltraButton4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton4.Location = New System.Drawing.Point(402, 623)
        Me.UltraButton4.Name = "UltraButton4"
        Me.UltraButton4.Size = New System.Drawing.Size(108, 24)
        Me.UltraButton4.TabIndex = 1156
        Me.UltraButton4.Text = "Cancel changes"
        Me.UltraButton4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraTextEditor17.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.address", True))
        Me.UltraTextEditor17.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor17.Location = New System.Drawing.Point(127, 212)
        Me.UltraTextEditor17.MaxLength = 255
        Me.UltraTextEditor17.Multiline = True
        Me.UltraTextEditor17.Name = "UltraTextEditor17"
        Me.UltraTextEditor17.Size = New System.Drawing.Size(383, 82)
        Me.UltraTextEditor17.TabIndex = 1151
        Appearance168.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance168.TextHAlignAsString = "Left"
        Appearance168.TextVAlignAsString = "Middle"
        Me.UltraLabel114.Appearance = Appearance168
        Me.UltraLabel114.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel114.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel114.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel114.Location = New System.Drawing.Point(11, 212)
        Me.UltraLabel114.Name = "UltraLabel114"
        Me.UltraLabel114.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel114.TabIndex = 1150
        Me.UltraLabel114.Text = "My Address :"
        Me.UltraLabel114.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor18.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.doctor_address", True))
        Me.UltraTextEditor18.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor18.Location = New System.Drawing.Point(127, 331)
        Me.UltraTextEditor18.MaxLength = 255
        Me.UltraTextEditor18.Multiline = True
        Me.UltraTextEditor18.Name = "UltraTextEditor18"
        Me.UltraTextEditor18.Size = New System.Drawing.Size(383, 79)
        Me.UltraTextEditor18.TabIndex = 1149
        Appearance169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance169.TextHAlignAsString = "Left"
        Appearance169.TextVAlignAsString = "Middle"
        Me.UltraLabel115.Appearance = Appearance169
        Me.UltraLabel115.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel115.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel115.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel115.Location = New System.Drawing.Point(11, 331)
        Me.UltraLabel115.Name = "UltraLabel115"
        Me.UltraLabel115.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel115.TabIndex = 1148
        Me.UltraLabel115.Text = "Doctors Address :"
        Me.UltraLabel115.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor19.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.doctor", True))
        Me.UltraTextEditor19.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor19.Location = New System.Drawing.Point(127, 301)
        Me.UltraTextEditor19.Name = "UltraTextEditor19"
        Me.UltraTextEditor19.Size = New System.Drawing.Size(383, 21)
        Me.UltraTextEditor19.TabIndex = 1147
        Appearance170.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance170.TextHAlignAsString = "Left"
        Appearance170.TextVAlignAsString = "Middle"
        Me.UltraLabel116.Appearance = Appearance170
        Me.UltraLabel116.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel116.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel116.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel116.Location = New System.Drawing.Point(11, 301)
        Me.UltraLabel116.Name = "UltraLabel116"
        Me.UltraLabel116.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel116.TabIndex = 1146
        Me.UltraLabel116.Text = "Doctor :"
        Me.UltraLabel116.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor20.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.parent_address", True))
        Me.UltraTextEditor20.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor20.Location = New System.Drawing.Point(126, 515)
        Me.UltraTextEditor20.MaxLength = 255
        Me.UltraTextEditor20.Multiline = True
        Me.UltraTextEditor20.Name = "UltraTextEditor20"
        Me.UltraTextEditor20.Size = New System.Drawing.Size(383, 102)
        Me.UltraTextEditor20.TabIndex = 1145
        Appearance171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance171.TextHAlignAsString = "Left"
        Appearance171.TextVAlignAsString = "Middle"
        Me.UltraLabel117.Appearance = Appearance171
        Me.UltraLabel117.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel117.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel117.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel117.Location = New System.Drawing.Point(10, 515)
        Me.UltraLabel117.Name = "UltraLabel117"
        Me.UltraLabel117.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel117.TabIndex = 1144
        Me.UltraLabel117.Text = "Address :"
        Me.UltraLabel117.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor21.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.father", True))
        Me.UltraTextEditor21.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor21.Location = New System.Drawing.Point(127, 485)
        Me.UltraTextEditor21.Name = "UltraTextEditor21"
        Me.UltraTextEditor21.Size = New System.Drawing.Size(383, 21)
        Me.UltraTextEditor21.TabIndex = 1143
        Appearance172.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance172.TextHAlignAsString = "Left"
        Appearance172.TextVAlignAsString = "Middle"
        Me.UltraLabel118.Appearance = Appearance172
        Me.UltraLabel118.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel118.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel118.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel118.Location = New System.Drawing.Point(11, 485)
        Me.UltraLabel118.Name = "UltraLabel118"
        Me.UltraLabel118.Size = New System.Drawing.Size(55, 24)
    End Sub
End Class
