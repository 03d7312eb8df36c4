Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim PaintElement1 As Infragistics.UltraChart.Resources.Appearance.PaintElement = New Infragistics.UltraChart.Resources.Appearance.PaintElement
        Me.UltraTabPageControl10 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ucFeedChartComposite = New Infragistics.Win.UltraWinChart.UltraChart
        Me.UltraTabPageControl11 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ucChartByInstance = New Infragistics.Win.UltraWinChart.UltraChart
        Me.UltraTabPageControl8 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.ucFeed = New Infragistics.Win.UltraWinChart.UltraChart
        Me.uceDateFilter = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraTabPageControl13 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.ucAccumulated = New Infragistics.Win.UltraWinChart.UltraChart
        Me.DsAccumulative1 = New BabyMonitor.dsAccumulative
        Me.UltraTabPageControl9 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel45 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgToday = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel42 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel37 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel44 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgTime = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel32 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel33 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgTimeWeek = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedTimesToday = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel40 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.lblCurrentFeedTotal = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel43 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel23 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgTimeThree = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel29 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedToday = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgYest = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgWeek = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel38 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.lblAvgThreeFeed = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel39 = New Infragistics.Win.Misc.UltraLabel
        Me.lblminutes = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedTotalYesterday = New Infragistics.Win.Misc.UltraLabel
        Me.lblNextFeed = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedAvgTimesYest = New Infragistics.Win.Misc.UltraLabel
        Me.lblLastTime = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel36 = New Infragistics.Win.Misc.UltraLabel
        Me.lblNextFeedTime = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel41 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel35 = New Infragistics.Win.Misc.UltraLabel
        Me.lblFeedYestTimes = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl12 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraGrid4 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl6 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.UltraButton18 = New Infragistics.Win.Misc.UltraButton
        Me.lblHomeMyAge = New Infragistics.Win.Misc.UltraLabel
        Me.lblSolidFeedSum = New Infragistics.Win.Misc.UltraLabel
        Me.ucFrontChart = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.ucePeriod = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.btnFullCharts = New Infragistics.Win.Misc.UltraButton
        Me.lblSummaryNappy = New Infragistics.Win.Misc.UltraLabel
        Me.lblBottleFeedSum = New Infragistics.Win.Misc.UltraLabel
        Me.lblBreastFeedSum = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel93 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel92 = New Infragistics.Win.Misc.UltraLabel
        Me.ucMeasure = New Infragistics.Win.UltraWinChart.UltraChart
        Me.ugMedicine = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsMedicine1 = New BabyMonitor.dsMedicine
        Me.UltraLabel21 = New Infragistics.Win.Misc.UltraLabel
        Me.imgHomePic = New System.Windows.Forms.PictureBox
        Me.btnGallery = New Infragistics.Win.Misc.UltraButton
        Me.FileView2 = New LogicNP.FileViewControl.FileView(Me.components)
        Me.UltraLabel137 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel134 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraMonthViewMulti1 = New Infragistics.Win.UltraWinSchedule.UltraMonthViewMulti
        Me.UltraCalendarInfo1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarInfo(Me.components)
        Me.DsTasks1 = New BabyMonitor.dsTasks
        Me.UltraCalendarLook1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarLook(Me.components)
        Me.UltraLabel130 = New Infragistics.Win.Misc.UltraLabel
        Me.btnNotComplete = New Infragistics.Win.Misc.UltraButton
        Me.cbTasks = New System.Windows.Forms.CheckBox
        Me.btnDeleteTask = New Infragistics.Win.Misc.UltraButton
        Me.btnEditTask = New Infragistics.Win.Misc.UltraButton
        Me.btnNewTask = New Infragistics.Win.Misc.UltraButton
        Me.btnCompleteTask = New Infragistics.Win.Misc.UltraButton
        Me.ugTasks = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.lblWhenBorn = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel53 = New Infragistics.Win.Misc.UltraLabel
        Me.lblName = New Infragistics.Win.Misc.UltraLabel
        Me.FolderView2 = New LogicNP.FolderViewControl.FolderView
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblAccumulativeCharts = New Infragistics.Win.Misc.UltraLabel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.btnEdit = New Infragistics.Win.Misc.UltraButton
        Me.btnNew = New Infragistics.Win.Misc.UltraButton
        Me.btnDelete = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel
        Me.uceFeedChoose = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.uccFeedTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.uccFeedFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsBabyFeed1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsBabyFeed1 = New BabyMonitor.dsBabyFeed
        Me.lblPeriod = New Infragistics.Win.Misc.UltraLabel
        Me.lblInstanceCharts = New Infragistics.Win.Misc.UltraLabel
        Me.uceFeedType = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.lblDailyCharts = New Infragistics.Win.Misc.UltraLabel
        Me.uceFeedPeriod = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel142 = New Infragistics.Win.Misc.UltraLabel
        Me.utFeedCharts = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraLabel64 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.lblSleepForwardMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepBackMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepMonth = New Infragistics.Win.Misc.UltraLabel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.ugSleepRight = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsSleepChart1 = New BabyMonitor.dsSleepChart
        Me.ugsleepLeft = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ugSleep = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.ugSleepFooter = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraLabel77 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel86 = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepTimePeriod = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel31 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel81 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel84 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.imgDiaryPic = New System.Windows.Forms.PictureBox
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel135 = New Infragistics.Win.Misc.UltraLabel
        Me.btnSaveDiary = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton
        Me.btnNewDiary = New Infragistics.Win.Misc.UltraButton
        Me.btnCancelDiary = New Infragistics.Win.Misc.UltraButton
        Me.ugDiary = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsDiary1 = New BabyMonitor.dsDiary
        Me.UltraLabel30 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel51 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel49 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel47 = New Infragistics.Win.Misc.UltraLabel
        Me.btnLoadDailyPic = New Infragistics.Win.Misc.UltraButton
        Me.txtCaptionDiary = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtPicPathDiary = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.lblNappyMonthForward = New Infragistics.Win.Misc.UltraLabel
        Me.lblNappyMonthBack = New Infragistics.Win.Misc.UltraLabel
        Me.lblNappyMonth = New Infragistics.Win.Misc.UltraLabel
        Me.ugNappyMonthFooter = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraLabel78 = New Infragistics.Win.Misc.UltraLabel
        Me.uccNappyTo = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.uccNappyFrom = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel79 = New Infragistics.Win.Misc.UltraLabel
        Me.btnEditNappy = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel80 = New Infragistics.Win.Misc.UltraLabel
        Me.ugNappy = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsNappy2 = New BabyMonitor.dsNappy
        Me.btnNewNappy = New Infragistics.Win.Misc.UltraButton
        Me.btnNappyDelete = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel85 = New Infragistics.Win.Misc.UltraLabel
        Me.lblDirty = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel83 = New Infragistics.Win.Misc.UltraLabel
        Me.lblWet = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel82 = New Infragistics.Win.Misc.UltraLabel
        Me.lblWetandDirty = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel50 = New Infragistics.Win.Misc.UltraLabel
        Me.ugNappyMonth = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraTabPageControl7 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel111 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel54 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel122 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel139 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraComboEditor8 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.DsNyDetails1 = New BabyMonitor.dsNyDetails
        Me.UltraLabel46 = New Infragistics.Win.Misc.UltraLabel
        Me.btnLoadCoverPic = New Infragistics.Win.Misc.UltraButton
        Me.imgDefPic = New System.Windows.Forms.PictureBox
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor6 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel133 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraComboEditor7 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel129 = New Infragistics.Win.Misc.UltraLabel
        Me.btnSaveDetails = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel103 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraNumericEditor5 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel104 = New Infragistics.Win.Misc.UltraLabel
        Me.btnLoadReminder = New Infragistics.Win.Misc.UltraButton
        Me.txtRemSound = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel105 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel106 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraNumericEditor6 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraNumericEditor7 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel107 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel108 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor17 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel114 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor18 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel115 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor19 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel116 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor20 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel117 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor21 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel118 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor22 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel119 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraComboEditor2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraCalendarCombo4 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraTextEditor23 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor24 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor25 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor26 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel121 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel123 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel124 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel125 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel126 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel127 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraCheckEditor1 = New Infragistics.Win.UltraWinEditors.UltraCheckEditor
        Me.UltraLabel102 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraNumericEditor4 = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel101 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel100 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel99 = New Infragistics.Win.Misc.UltraLabel
        Me.uneMin = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.uneHour = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.UltraLabel98 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel97 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel95 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel96 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel56 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel73 = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancelDetails = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel72 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor16 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel71 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor15 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel70 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor14 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel69 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor13 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel68 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor12 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel67 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor11 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel65 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel66 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraComboEditor3 = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraCalendarCombo1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraTextEditor10 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor9 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor8 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor7 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel63 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel62 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel61 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel60 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel59 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel58 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel55 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel57 = New Infragistics.Win.Misc.UltraLabel
        Me.DsNappyPie1 = New BabyMonitor.dsNappyPie
        Me.DsFeedChart1 = New BabyMonitor.dsFeedChart
        Me.DsNappy1 = New BabyMonitor.dsNappy
        Me.DsFeedingInstance1 = New BabyMonitor.dsFeedingInstance
        Me.DsGrowth1 = New BabyMonitor.dsGrowth
        Me.daBabyFeed = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.UltraDropDown1 = New Infragistics.Win.UltraWinGrid.UltraDropDown
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daFeedChart = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daDistinctDate = New System.Data.OleDb.OleDbDataAdapter
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.btnDetails = New Infragistics.Win.Misc.UltraButton
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daMyDetails = New System.Data.OleDb.OleDbDataAdapter
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.btnHome = New Infragistics.Win.Misc.UltraButton
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.UltraButton8 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton17 = New Infragistics.Win.Misc.UltraButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UltraButton16 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton12 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton
        Me.btnContacts = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton3 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton14 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton13 = New Infragistics.Win.Misc.UltraButton
        Me.btnNappy = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton11 = New Infragistics.Win.Misc.UltraButton
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.lblNextFeedHeader = New Infragistics.Win.Misc.UltraLabel
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel52 = New Infragistics.Win.Misc.UltraLabel
        Me.DsSolidMini1 = New BabyMonitor.dsSolidMini
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daTasks = New System.Data.OleDb.OleDbDataAdapter
        Me.daNappy = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.daDiary = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand7 = New System.Data.OleDb.OleDbCommand
        Me.daGrowth = New System.Data.OleDb.OleDbDataAdapter
        Me.DsDistinctDate1 = New BabyMonitor.dsDistinctDate
        Me.OleDbSelectCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand
        Me.daRecentPics = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand9 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand6 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand6 = New System.Data.OleDb.OleDbCommand
        Me.DaMedicine = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand10 = New System.Data.OleDb.OleDbCommand
        Me.daNappyPie = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand11 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand7 = New System.Data.OleDb.OleDbCommand
        Me.daFeedingInstance = New System.Data.OleDb.OleDbDataAdapter
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.UltraTabSharedControlsPage4 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.WetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DirtyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BothToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CancelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.dbcNappy = New System.Data.OleDb.OleDbCommand
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DaytimeNapToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.DsSleep1 = New BabyMonitor.dsSleep
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.OleDbSelectCommand12 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand7 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand8 = New System.Data.OleDb.OleDbCommand
        Me.daSleep = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand13 = New System.Data.OleDb.OleDbCommand
        Me.daAccumulative = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand14 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand8 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand9 = New System.Data.OleDb.OleDbCommand
        Me.daSolids = New System.Data.OleDb.OleDbDataAdapter
        Me.UltraTabPageControl10.SuspendLayout()
        CType(Me.ucFeedChartComposite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl11.SuspendLayout()
        CType(Me.ucChartByInstance, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.ucFeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceDateFilter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl13.SuspendLayout()
        CType(Me.ucAccumulated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAccumulative1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl9.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.UltraTabPageControl12.SuspendLayout()
        CType(Me.UltraGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.ucFrontChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucePeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucMeasure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugMedicine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedicine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgHomePic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraMonthViewMulti1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTasks1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel15.SuspendLayout()
        CType(Me.uceFeedChoose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccFeedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccFeedFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBabyFeed1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBabyFeed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceFeedType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceFeedPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.utFeedCharts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.utFeedCharts.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ugSleepRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSleepChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugsleepLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugSleep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugSleepFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.imgDiaryPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugDiary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDiary1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaptionDiary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPicPathDiary, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.ugNappyMonthFooter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccNappyTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccNappyFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugNappy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNappy2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugNappyMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl7.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.UltraComboEditor8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNyDetails1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imgDefPic, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemSound, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCalendarCombo4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraNumericEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraComboEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCalendarCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNappyPie1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFeedChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNappy1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsFeedingInstance1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGrowth1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.DsSolidMini1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDistinctDate1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.DsSleep1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl10
        '
        Me.UltraTabPageControl10.Controls.Add(Me.ucFeedChartComposite)
        Me.UltraTabPageControl10.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabPageControl10.Name = "UltraTabPageControl10"
        Me.UltraTabPageControl10.Size = New System.Drawing.Size(1062, 346)
        '
        'ucFeedChartComposite
        '
        Me.ucFeedChartComposite.Axis.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(220, Byte), Integer))
        PaintElement1.ElementType = Infragistics.UltraChart.Shared.Styles.PaintElementType.None
        PaintElement1.Fill = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ucFeedChartComposite.Axis.PE = PaintElement1
        Me.ucFeedChartComposite.Axis.X.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.X.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucFeedChartComposite.Axis.X.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucFeedChartComposite.Axis.X.Labels.ItemFormatString = "<ITEM_LABEL>"
        Me.ucFeedChartComposite.Axis.X.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.X.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucFeedChartComposite.Axis.X.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.X.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucFeedChartComposite.Axis.X.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.X.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.X.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.X.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.X.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.X.LineThickness = 1
        Me.ucFeedChartComposite.Axis.X.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.X.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucFeedChartComposite.Axis.X.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.X.MajorGridLines.Visible = True
        Me.ucFeedChartComposite.Axis.X.Margin.Far.Value = 5
        Me.ucFeedChartComposite.Axis.X.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.X.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucFeedChartComposite.Axis.X.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.X.MinorGridLines.Visible = False
        Me.ucFeedChartComposite.Axis.X.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucFeedChartComposite.Axis.X.Visible = True
        Me.ucFeedChartComposite.Axis.X2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.X2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucFeedChartComposite.Axis.X2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Far
        Me.ucFeedChartComposite.Axis.X2.Labels.ItemFormatString = "<ITEM_LABEL>"
        Me.ucFeedChartComposite.Axis.X2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.X2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucFeedChartComposite.Axis.X2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.X2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucFeedChartComposite.Axis.X2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.X2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.X2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.X2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.X2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.X2.LineThickness = 1
        Me.ucFeedChartComposite.Axis.X2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.X2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucFeedChartComposite.Axis.X2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.X2.MajorGridLines.Visible = True
        Me.ucFeedChartComposite.Axis.X2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.X2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucFeedChartComposite.Axis.X2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.X2.MinorGridLines.Visible = False
        Me.ucFeedChartComposite.Axis.X2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucFeedChartComposite.Axis.X2.Visible = False
        Me.ucFeedChartComposite.Axis.Y.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Y.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucFeedChartComposite.Axis.Y.Labels.HorizontalAlign = System.Drawing.StringAlignment.Far
        Me.ucFeedChartComposite.Axis.Y.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucFeedChartComposite.Axis.Y.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Y.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.Y.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Y.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucFeedChartComposite.Axis.Y.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Y.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Y.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucFeedChartComposite.Axis.Y.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Y.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Y.LineThickness = 1
        Me.ucFeedChartComposite.Axis.Y.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.Y.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucFeedChartComposite.Axis.Y.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.Y.MajorGridLines.Visible = True
        Me.ucFeedChartComposite.Axis.Y.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.Y.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucFeedChartComposite.Axis.Y.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.Y.MinorGridLines.Visible = False
        Me.ucFeedChartComposite.Axis.Y.TickmarkInterval = 40
        Me.ucFeedChartComposite.Axis.Y.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucFeedChartComposite.Axis.Y.Visible = True
        Me.ucFeedChartComposite.Axis.Y2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Y2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucFeedChartComposite.Axis.Y2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucFeedChartComposite.Axis.Y2.Labels.ItemFormatString = "<DATA_VALUE:00.##>"
        Me.ucFeedChartComposite.Axis.Y2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Y2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.Y2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Y2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucFeedChartComposite.Axis.Y2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Y2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Y2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.Horizontal
        Me.ucFeedChartComposite.Axis.Y2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Y2.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Y2.LineThickness = 1
        Me.ucFeedChartComposite.Axis.Y2.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.Y2.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucFeedChartComposite.Axis.Y2.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.Y2.MajorGridLines.Visible = True
        Me.ucFeedChartComposite.Axis.Y2.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.Y2.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucFeedChartComposite.Axis.Y2.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.Y2.MinorGridLines.Visible = False
        Me.ucFeedChartComposite.Axis.Y2.TickmarkInterval = 40
        Me.ucFeedChartComposite.Axis.Y2.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucFeedChartComposite.Axis.Y2.Visible = False
        Me.ucFeedChartComposite.Axis.Z.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Z.Labels.FontColor = System.Drawing.Color.DimGray
        Me.ucFeedChartComposite.Axis.Z.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucFeedChartComposite.Axis.Z.Labels.ItemFormatString = ""
        Me.ucFeedChartComposite.Axis.Z.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Z.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.Z.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Z.Labels.SeriesLabels.FontColor = System.Drawing.Color.DimGray
        Me.ucFeedChartComposite.Axis.Z.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Z.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Z.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.Z.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Z.Labels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Z.LineThickness = 1
        Me.ucFeedChartComposite.Axis.Z.MajorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.Z.MajorGridLines.Color = System.Drawing.Color.Gainsboro
        Me.ucFeedChartComposite.Axis.Z.MajorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.Z.MajorGridLines.Visible = True
        Me.ucFeedChartComposite.Axis.Z.MinorGridLines.AlphaLevel = CType(255, Byte)
        Me.ucFeedChartComposite.Axis.Z.MinorGridLines.Color = System.Drawing.Color.LightGray
        Me.ucFeedChartComposite.Axis.Z.MinorGridLines.DrawStyle = Infragistics.UltraChart.Shared.Styles.LineDrawStyle.Dot
        Me.ucFeedChartComposite.Axis.Z.MinorGridLines.Visible = False
        Me.ucFeedChartComposite.Axis.Z.TickmarkStyle = Infragistics.UltraChart.Shared.Styles.AxisTickStyle.Smart
        Me.ucFeedChartComposite.Axis.Z.Visible = False
        Me.ucFeedChartComposite.Axis.Z2.Labels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Z2.Labels.FontColor = System.Drawing.Color.Gray
        Me.ucFeedChartComposite.Axis.Z2.Labels.HorizontalAlign = System.Drawing.StringAlignment.Near
        Me.ucFeedChartComposite.Axis.Z2.Labels.ItemFormatString = ""
        Me.ucFeedChartComposite.Axis.Z2.Labels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Z2.Labels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.Z2.Labels.SeriesLabels.Font = New System.Drawing.Font("Verdana", 7.0!)
        Me.ucFeedChartComposite.Axis.Z2.Labels.SeriesLabels.FontColor = System.Drawing.Color.Gray
        Me.ucFeedChartComposite.Axis.Z2.Labels.SeriesLabels.HorizontalAlign = System.Drawing.StringAlignment.Center
        Me.ucFeedChartComposite.Axis.Z2.Labels.SeriesLabels.Layout.Behavior = Infragistics.UltraChart.Shared.Styles.AxisLabelLayoutBehaviors.Auto
        Me.ucFeedChartComposite.Axis.Z2.Labels.SeriesLabels.Orientation = Infragistics.UltraChart.Shared.Styles.TextOrientation.VerticalLeftFacing
        Me.ucFeedChartComposite.Axis.Z2.Labels.SeriesLabels.VerticalAlign = System.Drawing.StringAlignment.Center
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
        Me.InitializeComponentPart20()
    End Sub

End Class
