Partial Class frmMedicine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand13 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblApplicationChart", -1)
        Dim UltraGridColumn236 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("application_date")
        Dim UltraGridColumn237 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("1", 0)
        Dim Appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn238 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("2", 1)
        Dim UltraGridColumn239 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("3", 2)
        Dim Appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn240 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("4", 3)
        Dim UltraGridColumn241 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("5", 4)
        Dim Appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn242 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("6", 5)
        Dim UltraGridColumn243 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("7", 6)
        Dim Appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn244 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("8", 7)
        Dim UltraGridColumn245 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("9", 8)
        Dim Appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn246 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("10", 9)
        Dim UltraGridColumn247 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("11", 10)
        Dim Appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn248 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("12", 11)
        Dim UltraGridColumn249 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("13", 12)
        Dim Appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn250 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("14", 13)
        Dim UltraGridColumn251 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("15", 14)
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn252 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("16", 15)
        Dim UltraGridColumn253 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("17", 16)
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn254 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("18", 17)
        Dim UltraGridColumn255 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("19", 18)
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn256 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("20", 19)
        Dim UltraGridColumn257 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("21", 20)
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn258 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("22", 21)
        Dim UltraGridColumn259 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("23", 22)
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn260 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("24", 23)
        Dim UltraGridColumn261 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("25", 24)
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn262 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("26", 25)
        Dim UltraGridColumn263 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("27", 26)
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn264 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("28", 27)
        Dim UltraGridColumn265 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("29", 28)
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn266 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("30", 29)
        Dim UltraGridColumn267 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("31", 30)
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn268 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("32", 31)
        Dim UltraGridColumn269 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("33", 32)
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn270 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("34", 33)
        Dim UltraGridColumn271 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("35", 34)
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn272 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("36", 35)
        Dim UltraGridColumn273 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("37", 36)
        Dim Appearance232 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn274 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("38", 37)
        Dim UltraGridColumn275 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("39", 38)
        Dim Appearance233 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn276 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("40", 39)
        Dim UltraGridColumn277 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("41", 40)
        Dim Appearance234 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn278 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("42", 41)
        Dim UltraGridColumn279 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("43", 42)
        Dim Appearance235 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn280 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("44", 43)
        Dim UltraGridColumn281 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("45", 44)
        Dim Appearance236 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn282 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("46", 45)
        Dim UltraGridColumn283 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("47", 46)
        Dim Appearance237 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn284 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("48", 47)
        Dim UltraGridColumn285 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("49", 48)
        Dim Appearance238 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn286 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("doses", 49, Nothing, 13495079, 0, 0)
        Dim Appearance239 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn287 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Remaining", 50, Nothing, 13495080, 0, 0)
        Dim Appearance240 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance241 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridColumn288 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("nap", 51)
        Dim Appearance242 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridGroup3 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Awake", 13495079)
        Dim UltraGridGroup4 As Infragistics.Win.UltraWinGrid.UltraGridGroup = New Infragistics.Win.UltraWinGrid.UltraGridGroup("Sleep Time", 13495080)
        Dim Appearance243 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance244 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance245 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance246 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance247 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance211 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel77 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel86 = New Infragistics.Win.Misc.UltraLabel
        Me.btnDelete = New Infragistics.Win.Misc.UltraButton
        Me.ugApplicationRight = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsApplicationChart1 = New BabyMonitor.dsApplicationChart
        Me.ugApplicationLeft = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnEditCont = New Infragistics.Win.Misc.UltraButton
        Me.ugApplication = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnNewCont = New Infragistics.Win.Misc.UltraButton
        Me.lblSleepForwardMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepBackMonth = New Infragistics.Win.Misc.UltraLabel
        Me.lblSleepMonth = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.ugMedicine = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsMedicine1 = New BabyMonitor.dsMedicine
        Me.cbShowAll = New System.Windows.Forms.CheckBox
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtMedID = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtSearch = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DsMedical1 = New BabyMonitor.dsMedical
        Me.UltraTextEditor5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTask = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.uccDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.ugMedical = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton4 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton5 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton6 = New Infragistics.Win.Misc.UltraButton
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraButton7 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton8 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton9 = New Infragistics.Win.Misc.UltraButton
        Me.ugImmunisation = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.DsImmunisation1 = New BabyMonitor.dsImmunisation
        Me.DsTasks1 = New BabyMonitor.dsTasks
        Me.ucecomplete = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.UltraButton12 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.UltraButton11 = New Infragistics.Win.Misc.UltraButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daMedicine = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daTasks = New System.Data.OleDb.OleDbDataAdapter
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
        Me.daMedical = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daImmunisation = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.daApplication = New System.Data.OleDb.OleDbDataAdapter
        Me.DsApplication1 = New BabyMonitor.dsApplication
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OneDoseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HalfDoseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PlannedApplicationTimeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CancelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.odcApplication = New System.Data.OleDb.OleDbCommand
        Me.UltraTabPageControl1.SuspendLayout()
        CType(Me.ugApplicationRight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsApplicationChart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugApplicationLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugApplication, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugMedicine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedicine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMedID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl2.SuspendLayout()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedical1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugMedical, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.ugImmunisation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImmunisation1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTasks1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucecomplete, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.DsApplication1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel19)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel77)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel86)
        Me.UltraTabPageControl1.Controls.Add(Me.btnDelete)
        Me.UltraTabPageControl1.Controls.Add(Me.ugApplicationRight)
        Me.UltraTabPageControl1.Controls.Add(Me.ugApplicationLeft)
        Me.UltraTabPageControl1.Controls.Add(Me.btnEditCont)
        Me.UltraTabPageControl1.Controls.Add(Me.ugApplication)
        Me.UltraTabPageControl1.Controls.Add(Me.btnNewCont)
        Me.UltraTabPageControl1.Controls.Add(Me.lblSleepForwardMonth)
        Me.UltraTabPageControl1.Controls.Add(Me.lblSleepBackMonth)
        Me.UltraTabPageControl1.Controls.Add(Me.lblSleepMonth)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl1.Controls.Add(Me.ugMedicine)
        Me.UltraTabPageControl1.Controls.Add(Me.cbShowAll)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel3)
        Me.UltraTabPageControl1.Controls.Add(Me.txtMedID)
        Me.UltraTabPageControl1.Controls.Add(Me.txtSearch)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(972, 667)
        '
        'UltraLabel18
        '
        Appearance33.ForeColor = System.Drawing.Color.DimGray
        Appearance33.TextHAlignAsString = "Left"
        Appearance33.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance33
        Me.UltraLabel18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(821, 308)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(127, 15)
        Me.UltraLabel18.TabIndex = 1277
        Me.UltraLabel18.Text = "Planned application time"
        Me.UltraLabel18.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel19
        '
        Appearance49.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance49.BackColor2 = System.Drawing.Color.White
        Appearance49.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance49.ForeColor = System.Drawing.Color.DimGray
        Appearance49.TextHAlignAsString = "Left"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance49
        Me.UltraLabel19.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(801, 308)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(16, 15)
        Me.UltraLabel19.TabIndex = 1276
        Me.UltraLabel19.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel77
        '
        Appearance61.ForeColor = System.Drawing.Color.DimGray
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel77.Appearance = Appearance61
        Me.UltraLabel77.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel77.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel77.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel77.Location = New System.Drawing.Point(701, 308)
        Me.UltraLabel77.Name = "UltraLabel77"
        Me.UltraLabel77.Size = New System.Drawing.Size(90, 15)
        Me.UltraLabel77.TabIndex = 1275
        Me.UltraLabel77.Text = "Single dose"
        Me.UltraLabel77.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel86
        '
        Appearance67.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(126, Byte), Integer))
        Appearance67.BackColor2 = System.Drawing.Color.White
        Appearance67.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance67.ForeColor = System.Drawing.Color.DimGray
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel86.Appearance = Appearance67
        Me.UltraLabel86.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel86.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel86.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel86.Location = New System.Drawing.Point(678, 308)
        Me.UltraLabel86.Name = "UltraLabel86"
        Me.UltraLabel86.Size = New System.Drawing.Size(16, 15)
        Me.UltraLabel86.TabIndex = 1274
        Me.UltraLabel86.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDelete
        '
        Appearance73.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance73.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance73.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance73.ForeColor = System.Drawing.Color.Azure
        Me.btnDelete.Appearance = Appearance73
        Me.btnDelete.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelete.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(879, 31)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(57, 24)
        Me.btnDelete.TabIndex = 6
        Me.btnDelete.Text = "Delete"
        '
        'ugApplicationRight
        '
        Me.ugApplicationRight.DataSource = Me.DsApplicationChart1
        Appearance213.BackColor = System.Drawing.SystemColors.Window
        Appearance213.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugApplicationRight.DisplayLayout.Appearance = Appearance213
        UltraGridBand13.ColHeadersVisible = False
        UltraGridColumn236.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn236.Header.VisiblePosition = 3
        UltraGridColumn236.RowLayoutColumnInfo.LabelPosition = CType(6, Infragistics.Win.UltraWinGrid.LabelPosition)
        UltraGridColumn236.RowLayoutColumnInfo.OriginX = 0
        UltraGridColumn236.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn236.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn236.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn236.Width = 80
        UltraGridColumn237.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance214.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn237.CellAppearance = Appearance214
        UltraGridColumn237.Header.VisiblePosition = 4
        UltraGridColumn237.RowLayoutColumnInfo.OriginX = 2
        UltraGridColumn237.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn237.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(16, 0)
        UltraGridColumn237.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn237.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn237.Width = 14
        UltraGridColumn238.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn238.Header.VisiblePosition = 5
        UltraGridColumn238.RowLayoutColumnInfo.LabelPosition = CType(1, Infragistics.Win.UltraWinGrid.LabelPosition)
        UltraGridColumn238.RowLayoutColumnInfo.OriginX = 4
        UltraGridColumn238.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn238.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn238.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn238.Width = 14
        UltraGridColumn239.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance215.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn239.CellAppearance = Appearance215
        UltraGridColumn239.Header.VisiblePosition = 6
        UltraGridColumn239.RowLayoutColumnInfo.OriginX = 6
        UltraGridColumn239.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn239.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn239.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn239.Width = 14
        UltraGridColumn240.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn240.Header.VisiblePosition = 7
        UltraGridColumn240.RowLayoutColumnInfo.LabelPosition = CType(6, Infragistics.Win.UltraWinGrid.LabelPosition)
        UltraGridColumn240.RowLayoutColumnInfo.OriginX = 8
        UltraGridColumn240.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn240.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn240.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn240.Width = 14
        UltraGridColumn241.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance216.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn241.CellAppearance = Appearance216
        UltraGridColumn241.Header.VisiblePosition = 8
        UltraGridColumn241.RowLayoutColumnInfo.OriginX = 10
        UltraGridColumn241.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn241.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn241.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn241.Width = 14
        UltraGridColumn242.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn242.Header.VisiblePosition = 9
        UltraGridColumn242.RowLayoutColumnInfo.OriginX = 12
        UltraGridColumn242.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn242.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn242.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn242.Width = 14
        UltraGridColumn243.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance217.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn243.CellAppearance = Appearance217
        UltraGridColumn243.Header.VisiblePosition = 10
        UltraGridColumn243.RowLayoutColumnInfo.OriginX = 14
        UltraGridColumn243.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn243.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn243.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn243.Width = 14
        UltraGridColumn244.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn244.Header.VisiblePosition = 11
        UltraGridColumn244.RowLayoutColumnInfo.OriginX = 16
        UltraGridColumn244.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn244.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn244.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn244.Width = 14
        UltraGridColumn245.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance218.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn245.CellAppearance = Appearance218
        UltraGridColumn245.Header.VisiblePosition = 12
        UltraGridColumn245.RowLayoutColumnInfo.OriginX = 18
        UltraGridColumn245.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn245.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn245.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn245.Width = 14
        UltraGridColumn246.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn246.Header.VisiblePosition = 13
        UltraGridColumn246.RowLayoutColumnInfo.OriginX = 20
        UltraGridColumn246.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn246.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn246.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn246.Width = 14
        UltraGridColumn247.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance219.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn247.CellAppearance = Appearance219
        UltraGridColumn247.Header.VisiblePosition = 14
        UltraGridColumn247.RowLayoutColumnInfo.OriginX = 22
        UltraGridColumn247.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn247.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn247.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn247.Width = 14
        UltraGridColumn248.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn248.Header.VisiblePosition = 15
        UltraGridColumn248.RowLayoutColumnInfo.OriginX = 24
        UltraGridColumn248.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn248.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn248.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn248.Width = 14
        UltraGridColumn249.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance220.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn249.CellAppearance = Appearance220
        UltraGridColumn249.Header.VisiblePosition = 16
        UltraGridColumn249.RowLayoutColumnInfo.OriginX = 26
        UltraGridColumn249.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn249.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn249.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn249.Width = 14
        UltraGridColumn250.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn250.Header.VisiblePosition = 17
        UltraGridColumn250.RowLayoutColumnInfo.OriginX = 28
        UltraGridColumn250.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn250.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn250.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn250.Width = 14
        UltraGridColumn251.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance221.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn251.CellAppearance = Appearance221
        UltraGridColumn251.Header.VisiblePosition = 18
        UltraGridColumn251.RowLayoutColumnInfo.LabelPosition = CType(6, Infragistics.Win.UltraWinGrid.LabelPosition)
        UltraGridColumn251.RowLayoutColumnInfo.OriginX = 30
        UltraGridColumn251.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn251.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn251.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn251.Width = 14
        UltraGridColumn252.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn252.Header.VisiblePosition = 19
        UltraGridColumn252.RowLayoutColumnInfo.OriginX = 32
        UltraGridColumn252.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn252.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn252.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn252.Width = 14
        UltraGridColumn253.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance222.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn253.CellAppearance = Appearance222
        UltraGridColumn253.Header.VisiblePosition = 20
        UltraGridColumn253.RowLayoutColumnInfo.OriginX = 34
        UltraGridColumn253.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn253.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn253.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn253.Width = 14
        UltraGridColumn254.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn254.Header.VisiblePosition = 21
        UltraGridColumn254.RowLayoutColumnInfo.OriginX = 36
        UltraGridColumn254.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn254.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn254.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn254.Width = 14
        UltraGridColumn255.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance223.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn255.CellAppearance = Appearance223
        UltraGridColumn255.Header.VisiblePosition = 22
        UltraGridColumn255.RowLayoutColumnInfo.OriginX = 38
        UltraGridColumn255.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn255.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn255.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn255.Width = 14
        UltraGridColumn256.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn256.Header.VisiblePosition = 23
        UltraGridColumn256.RowLayoutColumnInfo.OriginX = 40
        UltraGridColumn256.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn256.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn256.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn256.Width = 14
        UltraGridColumn257.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance224.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn257.CellAppearance = Appearance224
        UltraGridColumn257.Header.VisiblePosition = 24
        UltraGridColumn257.RowLayoutColumnInfo.OriginX = 42
        UltraGridColumn257.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn257.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn257.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn257.Width = 14
        UltraGridColumn258.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn258.Header.VisiblePosition = 25
        UltraGridColumn258.RowLayoutColumnInfo.OriginX = 44
        UltraGridColumn258.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn258.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn258.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn258.Width = 14
        UltraGridColumn259.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance225.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn259.CellAppearance = Appearance225
        UltraGridColumn259.Header.VisiblePosition = 26
        UltraGridColumn259.RowLayoutColumnInfo.OriginX = 46
        UltraGridColumn259.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn259.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn259.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn259.Width = 14
        UltraGridColumn260.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn260.Header.VisiblePosition = 27
        UltraGridColumn260.RowLayoutColumnInfo.OriginX = 48
        UltraGridColumn260.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn260.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn260.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn260.Width = 14
        UltraGridColumn261.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance226.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn261.CellAppearance = Appearance226
        UltraGridColumn261.Header.VisiblePosition = 28
        UltraGridColumn261.RowLayoutColumnInfo.OriginX = 50
        UltraGridColumn261.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn261.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn261.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn261.Width = 14
        UltraGridColumn262.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn262.Header.VisiblePosition = 29
        UltraGridColumn262.RowLayoutColumnInfo.OriginX = 52
        UltraGridColumn262.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn262.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn262.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn262.Width = 14
        UltraGridColumn263.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance227.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn263.CellAppearance = Appearance227
        UltraGridColumn263.Header.VisiblePosition = 30
        UltraGridColumn263.RowLayoutColumnInfo.OriginX = 54
        UltraGridColumn263.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn263.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn263.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn263.Width = 14
        UltraGridColumn264.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn264.Header.VisiblePosition = 31
        UltraGridColumn264.RowLayoutColumnInfo.OriginX = 56
        UltraGridColumn264.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn264.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn264.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn264.Width = 14
        UltraGridColumn265.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance228.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn265.CellAppearance = Appearance228
        UltraGridColumn265.Header.VisiblePosition = 32
        UltraGridColumn265.RowLayoutColumnInfo.OriginX = 58
        UltraGridColumn265.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn265.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn265.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn265.Width = 14
        UltraGridColumn266.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn266.Header.VisiblePosition = 33
        UltraGridColumn266.RowLayoutColumnInfo.OriginX = 60
        UltraGridColumn266.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn266.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn266.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn266.Width = 14
        UltraGridColumn267.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance229.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn267.CellAppearance = Appearance229
        UltraGridColumn267.Header.VisiblePosition = 34
        UltraGridColumn267.RowLayoutColumnInfo.OriginX = 62
        UltraGridColumn267.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn267.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn267.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn267.Width = 14
        UltraGridColumn268.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn268.Header.VisiblePosition = 35
        UltraGridColumn268.RowLayoutColumnInfo.OriginX = 64
        UltraGridColumn268.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn268.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn268.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn268.Width = 14
        UltraGridColumn269.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance230.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn269.CellAppearance = Appearance230
        UltraGridColumn269.Header.VisiblePosition = 36
        UltraGridColumn269.RowLayoutColumnInfo.OriginX = 66
        UltraGridColumn269.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn269.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn269.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn269.Width = 14
        UltraGridColumn270.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn270.Header.VisiblePosition = 37
        UltraGridColumn270.RowLayoutColumnInfo.OriginX = 68
        UltraGridColumn270.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn270.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn270.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn270.Width = 14
        UltraGridColumn271.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance231.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn271.CellAppearance = Appearance231
        UltraGridColumn271.Header.VisiblePosition = 38
        UltraGridColumn271.RowLayoutColumnInfo.OriginX = 70
        UltraGridColumn271.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn271.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn271.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn271.Width = 14
        UltraGridColumn272.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn272.Header.VisiblePosition = 39
        UltraGridColumn272.RowLayoutColumnInfo.OriginX = 72
        UltraGridColumn272.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn272.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn272.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn272.Width = 14
        UltraGridColumn273.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance232.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn273.CellAppearance = Appearance232
        UltraGridColumn273.Header.VisiblePosition = 40
        UltraGridColumn273.RowLayoutColumnInfo.OriginX = 74
        UltraGridColumn273.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn273.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn273.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn273.Width = 14
        UltraGridColumn274.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn274.Header.VisiblePosition = 41
        UltraGridColumn274.RowLayoutColumnInfo.OriginX = 76
        UltraGridColumn274.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn274.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn274.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn274.Width = 14
        UltraGridColumn275.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance233.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn275.CellAppearance = Appearance233
        UltraGridColumn275.Header.VisiblePosition = 42
        UltraGridColumn275.RowLayoutColumnInfo.OriginX = 78
        UltraGridColumn275.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn275.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn275.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn275.Width = 14
        UltraGridColumn276.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn276.Header.VisiblePosition = 43
        UltraGridColumn276.RowLayoutColumnInfo.OriginX = 80
        UltraGridColumn276.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn276.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn276.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn276.Width = 14
        UltraGridColumn277.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance234.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn277.CellAppearance = Appearance234
        UltraGridColumn277.Header.VisiblePosition = 44
        UltraGridColumn277.RowLayoutColumnInfo.OriginX = 82
        UltraGridColumn277.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn277.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn277.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn277.Width = 14
        UltraGridColumn278.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn278.Header.VisiblePosition = 45
        UltraGridColumn278.RowLayoutColumnInfo.OriginX = 84
        UltraGridColumn278.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn278.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn278.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn278.Width = 14
        UltraGridColumn279.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance235.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn279.CellAppearance = Appearance235
        UltraGridColumn279.Header.VisiblePosition = 46
        UltraGridColumn279.RowLayoutColumnInfo.OriginX = 86
        UltraGridColumn279.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn279.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn279.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn279.Width = 14
        UltraGridColumn280.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn280.Header.VisiblePosition = 47
        UltraGridColumn280.RowLayoutColumnInfo.OriginX = 88
        UltraGridColumn280.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn280.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn280.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn280.Width = 14
        UltraGridColumn281.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance236.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn281.CellAppearance = Appearance236
        UltraGridColumn281.Header.VisiblePosition = 48
        UltraGridColumn281.RowLayoutColumnInfo.OriginX = 90
        UltraGridColumn281.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn281.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn281.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn281.Width = 14
        UltraGridColumn282.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn282.Header.VisiblePosition = 49
        UltraGridColumn282.RowLayoutColumnInfo.OriginX = 92
        UltraGridColumn282.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn282.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn282.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn282.Width = 14
        UltraGridColumn283.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance237.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn283.CellAppearance = Appearance237
        UltraGridColumn283.Header.VisiblePosition = 50
        UltraGridColumn283.RowLayoutColumnInfo.OriginX = 94
        UltraGridColumn283.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn283.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn283.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn283.Width = 14
        UltraGridColumn284.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        UltraGridColumn284.Header.VisiblePosition = 51
        UltraGridColumn284.RowLayoutColumnInfo.OriginX = 96
        UltraGridColumn284.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn284.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn284.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn284.Width = 14
        UltraGridColumn285.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance238.BorderColor = System.Drawing.Color.Gray
        UltraGridColumn285.CellAppearance = Appearance238
        UltraGridColumn285.Header.VisiblePosition = 0
        UltraGridColumn285.RowLayoutColumnInfo.OriginX = 98
        UltraGridColumn285.RowLayoutColumnInfo.OriginY = 0
        UltraGridColumn285.RowLayoutColumnInfo.SpanX = 2
        UltraGridColumn285.RowLayoutColumnInfo.SpanY = 2
        UltraGridColumn285.Width = 14
        UltraGridColumn286.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance239.TextHAlignAsString = "Center"
        UltraGridColumn286.CellAppearance = Appearance239
        UltraGridColumn286.Width = 83
        UltraGridColumn287.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance240.TextHAlignAsString = "Center"
        UltraGridColumn287.CellAppearance = Appearance240
        Appearance241.TextHAlignAsString = "Right"
        UltraGridColumn287.Header.Appearance = Appearance241
        UltraGridColumn288.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.Append
        Appearance242.TextHAlignAsString = "Right"
        UltraGridColumn288.CellAppearance = Appearance242
        UltraGridColumn288.Header.VisiblePosition = 52
        UltraGridBand13.Columns.AddRange(New Object() {UltraGridColumn236, UltraGridColumn237, UltraGridColumn238, UltraGridColumn239, UltraGridColumn240, UltraGridColumn241, UltraGridColumn242, UltraGridColumn243, UltraGridColumn244, UltraGridColumn245, UltraGridColumn246, UltraGridColumn247, UltraGridColumn248, UltraGridColumn249, UltraGridColumn250, UltraGridColumn251, UltraGridColumn252, UltraGridColumn253, UltraGridColumn254, UltraGridColumn255, UltraGridColumn256, UltraGridColumn257, UltraGridColumn258, UltraGridColumn259, UltraGridColumn260, UltraGridColumn261, UltraGridColumn262, UltraGridColumn263, UltraGridColumn264, UltraGridColumn265, UltraGridColumn266, UltraGridColumn267, UltraGridColumn268, UltraGridColumn269, UltraGridColumn270, UltraGridColumn271, UltraGridColumn272, UltraGridColumn273, UltraGridColumn274, UltraGridColumn275, UltraGridColumn276, UltraGridColumn277, UltraGridColumn278, UltraGridColumn279, UltraGridColumn280, UltraGridColumn281, UltraGridColumn282, UltraGridColumn283, UltraGridColumn284, UltraGridColumn285, UltraGridColumn286, UltraGridColumn287, UltraGridColumn288})
        UltraGridGroup3.Header.Caption = "Doses Given"
        UltraGridGroup3.Key = "Awake"
        UltraGridGroup4.Header.Caption = "Doses Remaning"
        UltraGridGroup4.Key = "Sleep Time"
        UltraGridBand13.Groups.AddRange(New Infragistics.Win.UltraWinGrid.UltraGridGroup() {UltraGridGroup3, UltraGridGroup4})
        Appearance243.TextHAlignAsString = "Center"
        UltraGridBand13.Header.Appearance = Appearance243
        Appearance244.BackColor = System.Drawing.Color.Lavender
        Appearance244.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraGridBand13.Override.ActiveCellAppearance = Appearance244
        UltraGridBand13.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
        Appearance245.BackColor = System.Drawing.Color.Lavender
        Appearance245.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraGridBand13.Override.CellAppearance = Appearance245
        UltraGridBand13.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.CellSelect
        UltraGridBand13.Override.GroupHeaderTextOrientation = New Infragistics.Win.TextOrientationInfo(0, Infragistics.Win.TextFlowDirection.Horizontal)
        Appearance246.TextHAlignAsString = "Center"
        UltraGridBand13.Override.HeaderAppearance = Appearance246
        UltraGridBand13.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.[Select]
        UltraGridBand13.Override.HeaderStyle = CType(4, Infragistics.Win.HeaderStyle)
        Appearance247.BackColor = System.Drawing.Color.Lavender
        Appearance247.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraGridBand13.Override.SelectedCellAppearance = Appearance247
        UltraGridBand13.Override.SelectTypeCell = Infragistics.Win.UltraWinGrid.SelectType.Extended
        UltraGridBand13.Override.SelectTypeCol = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand13.Override.SelectTypeGroupByRow = Infragistics.Win.UltraWinGrid.SelectType.None
        UltraGridBand13.Override.SelectTypeRow = Infragistics.Win.UltraWinGrid.SelectType.None
        Me.ugApplicationRight.DisplayLayout.BandsSerializer.Add(UltraGridBand13)
        Me.ugApplicationRight.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugApplicationRight.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance75.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance75.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance75.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance75.BorderColor = System.Drawing.SystemColors.Window
        Me.ugApplicationRight.DisplayLayout.GroupByBox.Appearance = Appearance75
        Appearance211.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugApplicationRight.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance211
        Me.ugApplicationRight.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugApplicationRight.DisplayLayout.GroupByBox.Hidden = True
        Appearance212.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance212.BackColor2 = System.Drawing.SystemColors.Control
        Appearance212.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance212.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugApplicationRight.DisplayLayout.GroupByBox.PromptAppearance = Appearance212
        Me.ugApplicationRight.DisplayLayout.MaxColScrollRegions = 1
        Me.ugApplicationRight.DisplayLayout.MaxRowScrollRegions = 1
        Appearance74.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ugApplicationRight.DisplayLayout.Override.ActiveCellAppearance = Appearance74
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
