#Region " Imports "
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Data.SqlClient
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win
Imports System.Drawing.Printing
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinChart
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing.PrinterSettings
#End Region
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ' NOTE: The following procedure is required by the Windows Form Designer
    ' It can be modified using the Windows Form Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart12()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblDaily", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("day_no")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("weight")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mum_breakfast")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mum_lunch")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mum_dinner")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("hot_or_warm")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("picture")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("actual_date", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("feeding_notes")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("behaviour_notes")
        Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("misc_notes")
        Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("mum_notes")
        Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("dad_notes")
        Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("climate")
        Dim UltraGridColumn16 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("disposition_general")
        Dim UltraGridColumn17 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("hours_slept")
        Dim UltraGridColumn18 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("hours_crying")
        Dim UltraGridColumn19 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("daily_caption")
        Dim UltraGridColumn20 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("daily_notes")
        Dim UltraGridColumn21 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("daily_activities")
        Dim UltraGridColumn22 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("picture_path")
        Dim UltraGridColumn23 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("length")
        Dim UltraGridColumn24 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("diary_entry")
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand15 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("", -1)
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel84.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel84.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel84.Location = New System.Drawing.Point(944, 53)
        Me.UltraLabel84.Name = "UltraLabel84"
        Me.UltraLabel84.Size = New System.Drawing.Size(16, 15)
        Me.UltraLabel84.TabIndex = 1210
        Me.UltraLabel84.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance82.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance82.BackColor2 = System.Drawing.Color.White
        Appearance82.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance82.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance82.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance82.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = Appearance82
        Me.UltraLabel89.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel89.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel89.Location = New System.Drawing.Point(17, 15)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(1064, 21)
        Me.UltraLabel89.TabIndex = 1206
        Me.UltraLabel89.Text = "Sleep Patterns"
        Me.UltraLabel89.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTabPageControl3.Controls.Add(Me.WebBrowser1)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(1098, 718)
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(1098, 718)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.diarysite.example", System.UriKind.Absolute)
        Me.UltraTabPageControl4.Controls.Add(Me.Panel4)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(1098, 718)
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1098, 718)
        Me.Panel4.TabIndex = 0
        Me.Panel9.BackColor = System.Drawing.Color.Azure
        Me.Panel9.Controls.Add(Me.imgDiaryPic)
        Me.Panel9.Controls.Add(Me.UltraButton2)
        Me.Panel9.Controls.Add(Me.UltraButton6)
        Me.Panel9.Controls.Add(Me.btnSave)
        Me.Panel9.Controls.Add(Me.UltraLabel135)
        Me.Panel9.Controls.Add(Me.btnSaveDiary)
        Me.Panel9.Controls.Add(Me.UltraButton7)
        Me.Panel9.Controls.Add(Me.btnNewDiary)
        Me.Panel9.Controls.Add(Me.btnCancelDiary)
        Me.Panel9.Controls.Add(Me.ugDiary)
        Me.Panel9.Controls.Add(Me.UltraLabel30)
        Me.Panel9.Controls.Add(Me.UltraLabel20)
        Me.Panel9.Controls.Add(Me.UltraLabel51)
        Me.Panel9.Controls.Add(Me.UltraTextEditor2)
        Me.Panel9.Controls.Add(Me.UltraLabel49)
        Me.Panel9.Controls.Add(Me.UltraLabel47)
        Me.Panel9.Controls.Add(Me.btnLoadDailyPic)
        Me.Panel9.Controls.Add(Me.txtCaptionDiary)
        Me.Panel9.Controls.Add(Me.txtPicPathDiary)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(0, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1098, 718)
        Me.Panel9.TabIndex = 1
        Me.imgDiaryPic.Location = New System.Drawing.Point(440, 83)
        Me.imgDiaryPic.MaximumSize = New System.Drawing.Size(0, 335)
        Me.imgDiaryPic.Name = "imgDiaryPic"
        Me.imgDiaryPic.Size = New System.Drawing.Size(400, 300)
        Me.imgDiaryPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imgDiaryPic.TabIndex = 1205
        Me.imgDiaryPic.TabStop = False
        Appearance83.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance83.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance83.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance83.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton2.Appearance = Appearance83
        Me.UltraButton2.Location = New System.Drawing.Point(1139, 198)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(50, 24)
        Me.UltraButton2.TabIndex = 1203
        Me.UltraButton2.Text = "New"
        Appearance84.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance84.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance84.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance84.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton6.Appearance = Appearance84
        Me.UltraButton6.Location = New System.Drawing.Point(1137, 134)
        Me.UltraButton6.Name = "UltraButton6"
        Me.UltraButton6.Size = New System.Drawing.Size(50, 24)
        Me.UltraButton6.TabIndex = 1202
        Me.UltraButton6.Text = "Cancel"
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance85.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance85.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance85.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance85
        Me.btnSave.Location = New System.Drawing.Point(1138, 168)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(50, 24)
        Me.btnSave.TabIndex = 1200
        Me.btnSave.Text = "Save"
        Appearance86.ForeColor = System.Drawing.Color.DimGray
        Appearance86.TextHAlignAsString = "Left"
        Appearance86.TextVAlignAsString = "Middle"
        Me.UltraLabel135.Appearance = Appearance86
        Me.UltraLabel135.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel135.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel135.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel135.Location = New System.Drawing.Point(704, 390)
        Me.UltraLabel135.Name = "UltraLabel135"
        Me.UltraLabel135.Size = New System.Drawing.Size(80, 24)
        Me.UltraLabel135.TabIndex = 1196
        Me.UltraLabel135.Text = "Daily picture:"
        Me.UltraLabel135.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance87.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance87.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance87.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance87.ForeColor = System.Drawing.Color.Azure
        Me.btnSaveDiary.Appearance = Appearance87
        Me.btnSaveDiary.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnSaveDiary.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveDiary.Location = New System.Drawing.Point(782, 46)
        Me.btnSaveDiary.Name = "btnSaveDiary"
        Me.btnSaveDiary.Size = New System.Drawing.Size(58, 30)
        Me.btnSaveDiary.TabIndex = 1190
        Me.btnSaveDiary.Text = "Save"
        Me.btnSaveDiary.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance88.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance88.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance88.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance88.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton7.Appearance = Appearance88
        Me.UltraButton7.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton7.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton7.Location = New System.Drawing.Point(514, 46)
        Me.UltraButton7.Name = "UltraButton7"
        Me.UltraButton7.Size = New System.Drawing.Size(64, 30)
        Me.UltraButton7.TabIndex = 1189
        Me.UltraButton7.Text = "Delete"
        Me.UltraButton7.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance89.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance89.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance89.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance89.ForeColor = System.Drawing.Color.Azure
        Me.btnNewDiary.Appearance = Appearance89
        Me.btnNewDiary.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnNewDiary.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewDiary.Location = New System.Drawing.Point(440, 46)
        Me.btnNewDiary.Name = "btnNewDiary"
        Me.btnNewDiary.Size = New System.Drawing.Size(66, 30)
        Me.btnNewDiary.TabIndex = 1187
        Me.btnNewDiary.Text = "New"
        Me.btnNewDiary.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance90.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance90.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance90.ForeColor = System.Drawing.Color.Azure
        Me.btnCancelDiary.Appearance = Appearance90
        Me.btnCancelDiary.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnCancelDiary.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelDiary.Location = New System.Drawing.Point(714, 46)
        Me.btnCancelDiary.Name = "btnCancelDiary"
        Me.btnCancelDiary.Size = New System.Drawing.Size(62, 30)
        Me.btnCancelDiary.TabIndex = 1186
        Me.btnCancelDiary.Text = "Cancel"
        Me.btnCancelDiary.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugDiary.DataSource = Me.DsDiary1
        Appearance91.BackColor = System.Drawing.SystemColors.Window
        Appearance91.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugDiary.DisplayLayout.Appearance = Appearance91
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Hidden = True
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Hidden = True
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn9.Header.Caption = "Date"
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn10.Header.VisiblePosition = 9
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn11.Header.VisiblePosition = 10
        UltraGridColumn11.Hidden = True
        UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn12.Header.VisiblePosition = 11
        UltraGridColumn12.Hidden = True
        UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn13.Header.VisiblePosition = 12
        UltraGridColumn13.Hidden = True
        UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn14.Header.VisiblePosition = 13
        UltraGridColumn14.Hidden = True
        UltraGridColumn15.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn15.Header.VisiblePosition = 14
        UltraGridColumn15.Hidden = True
        UltraGridColumn16.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn16.Header.VisiblePosition = 15
        UltraGridColumn16.Hidden = True
        UltraGridColumn17.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn17.Header.VisiblePosition = 16
        UltraGridColumn17.Hidden = True
        UltraGridColumn18.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn18.Header.VisiblePosition = 17
        UltraGridColumn18.Hidden = True
        UltraGridColumn19.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn19.Header.Caption = "Caption"
        UltraGridColumn19.Header.VisiblePosition = 18
        UltraGridColumn19.Width = 303
        UltraGridColumn20.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn20.Header.VisiblePosition = 19
        UltraGridColumn20.Hidden = True
        UltraGridColumn21.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn21.Header.VisiblePosition = 20
        UltraGridColumn21.Hidden = True
        UltraGridColumn22.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn22.Header.VisiblePosition = 21
        UltraGridColumn22.Hidden = True
        UltraGridColumn23.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn23.Header.VisiblePosition = 22
        UltraGridColumn23.Hidden = True
        UltraGridColumn24.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn24.Header.VisiblePosition = 23
        UltraGridColumn24.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15, UltraGridColumn16, UltraGridColumn17, UltraGridColumn18, UltraGridColumn19, UltraGridColumn20, UltraGridColumn21, UltraGridColumn22, UltraGridColumn23, UltraGridColumn24})
        Me.ugDiary.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugDiary.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugDiary.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance52.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance52.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance52.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance52.BorderColor = System.Drawing.SystemColors.Window
        Me.ugDiary.DisplayLayout.GroupByBox.Appearance = Appearance52
        Appearance53.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugDiary.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance53
        Me.ugDiary.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugDiary.DisplayLayout.GroupByBox.Hidden = True
        Appearance54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance54.BackColor2 = System.Drawing.SystemColors.Control
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance54.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugDiary.DisplayLayout.GroupByBox.PromptAppearance = Appearance54
        Me.ugDiary.DisplayLayout.MaxColScrollRegions = 1
        Me.ugDiary.DisplayLayout.MaxRowScrollRegions = 1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugDiary.DisplayLayout.Override.ActiveCellAppearance = Appearance15
        Appearance10.BackColor = System.Drawing.SystemColors.Highlight
        Appearance10.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugDiary.DisplayLayout.Override.ActiveRowAppearance = Appearance10
        Me.ugDiary.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugDiary.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance9.BackColor = System.Drawing.SystemColors.Window
        Me.ugDiary.DisplayLayout.Override.CardAreaAppearance = Appearance9
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugDiary.DisplayLayout.Override.CellAppearance = Appearance8
        Me.ugDiary.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugDiary.DisplayLayout.Override.CellPadding = 0
        Appearance14.BackColor = System.Drawing.SystemColors.Control
        Appearance14.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance14.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance14.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance14.BorderColor = System.Drawing.SystemColors.Window
        Me.ugDiary.DisplayLayout.Override.GroupByRowAppearance = Appearance14
        Appearance13.TextHAlignAsString = "Left"
        Me.ugDiary.DisplayLayout.Override.HeaderAppearance = Appearance13
        Me.ugDiary.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugDiary.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance11.BackColor = System.Drawing.SystemColors.Window
        Appearance11.BorderColor = System.Drawing.Color.Silver
        Me.ugDiary.DisplayLayout.Override.RowAppearance = Appearance11
        Me.ugDiary.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugDiary.DisplayLayout.Override.TemplateAddRowAppearance = Appearance12
        Me.ugDiary.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Vertical
        Me.ugDiary.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugDiary.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugDiary.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugDiary.Location = New System.Drawing.Point(12, 47)
        Me.ugDiary.Name = "ugDiary"
        Me.ugDiary.Size = New System.Drawing.Size(416, 633)
        Me.ugDiary.TabIndex = 1185
        Me.ugDiary.Text = "UltraGrid2"
        Me.DsDiary1.DataSetName = "dsDiary"
        Me.DsDiary1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.White
        Appearance2.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance2.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel30.Appearance = Appearance2
        Me.UltraLabel30.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel30.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel30.Location = New System.Drawing.Point(10, 15)
        Me.UltraLabel30.Name = "UltraLabel30"
        Me.UltraLabel30.Size = New System.Drawing.Size(829, 21)
        Me.UltraLabel30.TabIndex = 1180
        Me.UltraLabel30.Text = "Daily diary"
        Me.UltraLabel30.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance16
        Me.UltraLabel20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel20.Location = New System.Drawing.Point(442, 467)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel20.TabIndex = 1179
        Me.UltraLabel20.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance17.ForeColor = System.Drawing.Color.DimGray
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel51.Appearance = Appearance17
        Me.UltraLabel51.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel51.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel51.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel51.Location = New System.Drawing.Point(439, 417)
        Me.UltraLabel51.Name = "UltraLabel51"
        Me.UltraLabel51.Size = New System.Drawing.Size(80, 24)
        Me.UltraLabel51.TabIndex = 1178
        Me.UltraLabel51.Text = "Daily caption :"
        Me.UltraLabel51.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsDiary1, "tblDaily.diary_entry", True))
        Me.UltraTextEditor2.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(444, 502)
        Me.UltraTextEditor2.MaxLength = 255
        Me.UltraTextEditor2.Multiline = True
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(397, 178)
        Me.UltraTextEditor2.TabIndex = 1174
        Appearance6.ForeColor = System.Drawing.Color.DimGray
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel49.Appearance = Appearance6
        Me.UltraLabel49.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel49.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel49.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel49.Location = New System.Drawing.Point(442, 473)
        Me.UltraLabel49.Name = "UltraLabel49"
        Me.UltraLabel49.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel49.TabIndex = 1175
        Me.UltraLabel49.Text = "Daily note :"
        Me.UltraLabel49.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance18.BackColor = System.Drawing.Color.White
        Appearance18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance18.TextHAlignAsString = "Left"
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel47.Appearance = Appearance18
        Me.UltraLabel47.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel47.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel47.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel47.Location = New System.Drawing.Point(442, 644)
        Me.UltraLabel47.Name = "UltraLabel47"
        Me.UltraLabel47.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel47.TabIndex = 1173
        Me.UltraLabel47.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.Lavender
        Appearance3.BackGradientStyle = CType(13, Infragistics.Win.GradientStyle)
        Appearance3.ForeColor = System.Drawing.Color.Azure
        Me.btnLoadDailyPic.Appearance = Appearance3
        Me.btnLoadDailyPic.Location = New System.Drawing.Point(787, 388)
        Me.btnLoadDailyPic.Name = "btnLoadDailyPic"
        Me.btnLoadDailyPic.Size = New System.Drawing.Size(53, 24)
        Me.btnLoadDailyPic.TabIndex = 1102
        Me.btnLoadDailyPic.Text = "Load..."
        Me.btnLoadDailyPic.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.txtCaptionDiary.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsDiary1, "tblDaily.daily_caption", True))
        Me.txtCaptionDiary.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtCaptionDiary.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaptionDiary.Location = New System.Drawing.Point(441, 442)
        Me.txtCaptionDiary.Name = "txtCaptionDiary"
        Me.txtCaptionDiary.Size = New System.Drawing.Size(400, 21)
        Me.txtCaptionDiary.TabIndex = 1083
        Me.txtPicPathDiary.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsDiary1, "tblDaily.picture_path", True))
        Me.txtPicPathDiary.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtPicPathDiary.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPicPathDiary.Location = New System.Drawing.Point(443, 240)
        Me.txtPicPathDiary.Name = "txtPicPathDiary"
        Me.txtPicPathDiary.Size = New System.Drawing.Size(258, 22)
        Me.txtPicPathDiary.TabIndex = 1197
        Me.UltraTabPageControl5.Controls.Add(Me.Panel5)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(1098, 718)
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1098, 718)
        Me.Panel5.TabIndex = 1
        Me.Panel7.BackColor = System.Drawing.Color.Azure
        Me.Panel7.Controls.Add(Me.lblNappyMonthForward)
        Me.Panel7.Controls.Add(Me.lblNappyMonthBack)
        Me.Panel7.Controls.Add(Me.lblNappyMonth)
        Me.Panel7.Controls.Add(Me.ugNappyMonthFooter)
        Me.Panel7.Controls.Add(Me.UltraLabel78)
        Me.Panel7.Controls.Add(Me.uccNappyTo)
        Me.Panel7.Controls.Add(Me.uccNappyFrom)
        Me.Panel7.Controls.Add(Me.UltraLabel79)
        Me.Panel7.Controls.Add(Me.btnEditNappy)
        Me.Panel7.Controls.Add(Me.UltraLabel80)
        Me.Panel7.Controls.Add(Me.ugNappy)
        Me.Panel7.Controls.Add(Me.btnNewNappy)
        Me.Panel7.Controls.Add(Me.btnNappyDelete)
        Me.Panel7.Controls.Add(Me.UltraLabel85)
        Me.Panel7.Controls.Add(Me.lblDirty)
        Me.Panel7.Controls.Add(Me.UltraLabel83)
        Me.Panel7.Controls.Add(Me.lblWet)
        Me.Panel7.Controls.Add(Me.UltraLabel82)
        Me.Panel7.Controls.Add(Me.lblWetandDirty)
        Me.Panel7.Controls.Add(Me.UltraLabel50)
        Me.Panel7.Controls.Add(Me.ugNappyMonth)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(0, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1098, 718)
        Me.Panel7.TabIndex = 2
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.Lavender
        Appearance4.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance4.FontData.BoldAsString = "True"
        Appearance4.ForeColor = System.Drawing.Color.White
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNappyMonthForward.Appearance = Appearance4
        Me.lblNappyMonthForward.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblNappyMonthForward.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNappyMonthForward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNappyMonthForward.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNappyMonthForward.Location = New System.Drawing.Point(198, 39)
        Me.lblNappyMonthForward.Name = "lblNappyMonthForward"
        Me.lblNappyMonthForward.Size = New System.Drawing.Size(69, 24)
        Me.lblNappyMonthForward.TabIndex = 1223
        Me.lblNappyMonthForward.Text = "Forward >"
        Me.lblNappyMonthForward.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.Lavender
        Appearance19.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance19.FontData.BoldAsString = "True"
        Appearance19.ForeColor = System.Drawing.Color.White
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblNappyMonthBack.Appearance = Appearance19
        Me.lblNappyMonthBack.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblNappyMonthBack.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNappyMonthBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNappyMonthBack.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNappyMonthBack.Location = New System.Drawing.Point(12, 39)
        Me.lblNappyMonthBack.Name = "lblNappyMonthBack"
        Me.lblNappyMonthBack.Size = New System.Drawing.Size(64, 24)
        Me.lblNappyMonthBack.TabIndex = 1222
        Me.lblNappyMonthBack.Text = "< Back"
        Me.lblNappyMonthBack.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(188, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.Lavender
        Appearance20.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance20.FontData.BoldAsString = "True"
        Appearance20.ForeColor = System.Drawing.Color.White
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblNappyMonth.Appearance = Appearance20
        Me.lblNappyMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblNappyMonth.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNappyMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNappyMonth.Location = New System.Drawing.Point(80, 39)
        Me.lblNappyMonth.Name = "lblNappyMonth"
        Me.lblNappyMonth.Size = New System.Drawing.Size(114, 24)
        Me.lblNappyMonth.TabIndex = 1221
        Me.lblNappyMonth.Text = "December 2008"
        Me.lblNappyMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Appearance21.BackColor = System.Drawing.SystemColors.Window
        Appearance21.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugNappyMonthFooter.DisplayLayout.Appearance = Appearance21
        UltraGridBand15.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        UltraGridBand15.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        UltraGridBand15.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Single
        UltraGridBand15.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand15.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand15.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugNappyMonthFooter.DisplayLayout.BandsSerializer.Add(UltraGridBand15)
        Me.ugNappyMonthFooter.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugNappyMonthFooter.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance22.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.ugNappyMonthFooter.DisplayLayout.GroupByBox.Appearance = Appearance22
        Appearance23.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugNappyMonthFooter.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance23
        Me.ugNappyMonthFooter.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugNappyMonthFooter.DisplayLayout.GroupByBox.Hidden = True
        Appearance24.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance24.BackColor2 = System.Drawing.SystemColors.Control
        Appearance24.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance24.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugNappyMonthFooter.DisplayLayout.GroupByBox.PromptAppearance = Appearance24
        Me.ugNappyMonthFooter.DisplayLayout.MaxColScrollRegions = 1
        Me.ugNappyMonthFooter.DisplayLayout.MaxRowScrollRegions = 1
        Appearance27.BackColor = System.Drawing.Color.Transparent
        Me.ugNappyMonthFooter.DisplayLayout.Override.ActiveCellAppearance = Appearance27
    End Sub

#End Region

End Class
