<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGifts
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblGifts", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gift_from")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("date_received")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("gift_description")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("image_path")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("event_id")
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGifts))
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblGiftEvent", -1)
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("event_date", -1, Nothing, 0, Infragistics.Win.UltraWinGrid.SortIndicator.Ascending, False)
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("event_description")
        Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("attendees")
        Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("photo_album")
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSave = New Infragistics.Win.Misc.UltraButton()
        Me.btnEditEvent = New Infragistics.Win.Misc.UltraButton()
        Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
        Me.txtGiftDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.DsGifts1 = New BabyMonitor.dsGifts()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.uccGiftDateRec = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo()
        Me.uccGiftFrom = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.pbGiftImg = New System.Windows.Forms.PictureBox()
        Me.btnDelGift = New Infragistics.Win.Misc.UltraButton()
        Me.btnEditGift = New Infragistics.Win.Misc.UltraButton()
        Me.btnNewGift = New Infragistics.Win.Misc.UltraButton()
        Me.ugGifts = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnLoadPic = New Infragistics.Win.Misc.UltraButton()
        Me.btnAddContact = New Infragistics.Win.Misc.UltraButton()
        Me.txtGiftID = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtGiftPath = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnCancelGift = New Infragistics.Win.Misc.UltraButton()
        Me.btnSaveGift = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel64 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.daGiftEvent = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.daGifts = New System.Data.OleDb.OleDbDataAdapter()
        Me.ugEvent = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DsGiftEvent1 = New BabyMonitor.dsGiftEvent()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.daContacts = New System.Data.OleDb.OleDbDataAdapter()
        Me.DsContacts1 = New BabyMonitor.dsContacts()
        Me.Panel13.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.txtGiftDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGifts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccGiftDateRec, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccGiftFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGiftImg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugGifts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.txtGiftID, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGiftPath, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ugEvent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGiftEvent1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContacts1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Azure
        Me.Panel13.Controls.Add(Me.PictureBox1)
        Me.Panel13.Controls.Add(Me.UltraButton1)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(877, 107)
        Me.Panel13.TabIndex = 4
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 77)
        Me.PictureBox1.TabIndex = 1216
        Me.PictureBox1.TabStop = False
        '
        'UltraButton1
        '
        Appearance1.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance1.BackColor2 = System.Drawing.Color.White
        Appearance1.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance1.BorderColor = System.Drawing.Color.Silver
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.TextVAlignAsString = "Bottom"
        Me.UltraButton1.Appearance = Appearance1
        Me.UltraButton1.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance2.BackGradientStyle = CType(15, Infragistics.Win.GradientStyle)
        Me.UltraButton1.HotTrackAppearance = Appearance2
        Me.UltraButton1.Location = New System.Drawing.Point(819, 23)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(48, 45)
        Me.UltraButton1.TabIndex = 1217
        Me.UltraButton1.Text = "Exit"
        Me.UltraButton1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Panel14.Controls.Add(Me.lblTitle)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.Location = New System.Drawing.Point(0, 77)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(877, 30)
        Me.Panel14.TabIndex = 1158
        '
        'lblTitle
        '
        Appearance3.ForeColor = System.Drawing.Color.Azure
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance3
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(856, 30)
        Me.lblTitle.TabIndex = 1160
        Me.lblTitle.Text = "Gift records"
        Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSave
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance4.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance4.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance4
        Me.btnSave.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(245, 122)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(44, 24)
        Me.btnSave.TabIndex = 1127
        Me.btnSave.Text = "New"
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnEditEvent
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance5.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance5.ForeColor = System.Drawing.Color.Azure
        Me.btnEditEvent.Appearance = Appearance5
        Me.btnEditEvent.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnEditEvent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditEvent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditEvent.Location = New System.Drawing.Point(295, 122)
        Me.btnEditEvent.Name = "btnEditEvent"
        Me.btnEditEvent.Size = New System.Drawing.Size(44, 24)
        Me.btnEditEvent.TabIndex = 1128
        Me.btnEditEvent.Text = "Edit"
        Me.btnEditEvent.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraButton2
        '
        Appearance6.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance6.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance6.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance6.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton2.Appearance = Appearance6
        Me.UltraButton2.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraButton2.Location = New System.Drawing.Point(344, 122)
        Me.UltraButton2.Name = "UltraButton2"
        Me.UltraButton2.Size = New System.Drawing.Size(49, 24)
        Me.UltraButton2.TabIndex = 1129
        Me.UltraButton2.Text = "Delete"
        Me.UltraButton2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtGiftDescription
        '
        Me.txtGiftDescription.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGifts1, "tblGifts.gift_description", True))
        Me.txtGiftDescription.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtGiftDescription.Location = New System.Drawing.Point(108, 64)
        Me.txtGiftDescription.MaxLength = 255
        Me.txtGiftDescription.Multiline = True
        Me.txtGiftDescription.Name = "txtGiftDescription"
        Me.txtGiftDescription.ReadOnly = True
        Me.txtGiftDescription.Size = New System.Drawing.Size(316, 105)
        Me.txtGiftDescription.TabIndex = 2
        Me.txtGiftDescription.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DsGifts1
        '
        Me.DsGifts1.DataSetName = "dsGifts"
        Me.DsGifts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel10
        '
        Appearance7.ForeColor = System.Drawing.Color.DimGray
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance7
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(15, 3)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel10.TabIndex = 1156
        Me.UltraLabel10.Text = "Gift from :"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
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
        Me.UltraLabel2.Location = New System.Drawing.Point(14, 62)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel2.TabIndex = 1157
        Me.UltraLabel2.Text = "Gift description :"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel3
        '
        Appearance9.ForeColor = System.Drawing.Color.DimGray
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance9
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(14, 184)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(88, 24)
        Me.UltraLabel3.TabIndex = 1158
        Me.UltraLabel3.Text = "Date received :"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uccGiftDateRec
        '
        Me.uccGiftDateRec.BackColor = System.Drawing.SystemColors.Window
        Me.uccGiftDateRec.BorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.uccGiftDateRec.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGifts1, "tblGifts.date_received", True))
        Me.uccGiftDateRec.DateButtons.Add(DateButton1)
        Me.uccGiftDateRec.Location = New System.Drawing.Point(108, 184)
        Me.uccGiftDateRec.Name = "uccGiftDateRec"
        Me.uccGiftDateRec.NonAutoSizeHeight = 21
        Me.uccGiftDateRec.ReadOnly = True
        Me.uccGiftDateRec.Size = New System.Drawing.Size(100, 21)
        Me.uccGiftDateRec.TabIndex = 3
        '
        'uccGiftFrom
        '
        Me.uccGiftFrom.AutoCompleteMode = CType(2, Infragistics.Win.AutoCompleteMode)
        Me.uccGiftFrom.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGifts1, "tblGifts.gift_from", True))
        Me.uccGiftFrom.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.uccGiftFrom.Location = New System.Drawing.Point(109, 8)
        Me.uccGiftFrom.Name = "uccGiftFrom"
        Me.uccGiftFrom.ReadOnly = True
        Me.uccGiftFrom.Size = New System.Drawing.Size(315, 21)
        Me.uccGiftFrom.TabIndex = 1
        Me.uccGiftFrom.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel4
        '
        Appearance10.ForeColor = System.Drawing.Color.DimGray
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance10
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(14, 227)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel4.TabIndex = 1161
        Me.UltraLabel4.Text = "Gift image :"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pbGiftImg
        '
        Me.pbGiftImg.Location = New System.Drawing.Point(110, 225)
        Me.pbGiftImg.Name = "pbGiftImg"
        Me.pbGiftImg.Size = New System.Drawing.Size(320, 240)
        Me.pbGiftImg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbGiftImg.TabIndex = 1162
        Me.pbGiftImg.TabStop = False
        '
        'btnDelGift
        '
        Appearance11.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance11.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance11.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance11.ForeColor = System.Drawing.Color.Azure
        Me.btnDelGift.Appearance = Appearance11
        Me.btnDelGift.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnDelGift.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelGift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelGift.Location = New System.Drawing.Point(781, 121)
        Me.btnDelGift.Name = "btnDelGift"
        Me.btnDelGift.Size = New System.Drawing.Size(76, 24)
        Me.btnDelGift.TabIndex = 1166
        Me.btnDelGift.Text = "Delete Gift"
        Me.btnDelGift.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnEditGift
        '
        Appearance12.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance12.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance12.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance12.ForeColor = System.Drawing.Color.Azure
        Me.btnEditGift.Appearance = Appearance12
        Me.btnEditGift.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnEditGift.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditGift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditGift.Location = New System.Drawing.Point(723, 121)
        Me.btnEditGift.Name = "btnEditGift"
        Me.btnEditGift.Size = New System.Drawing.Size(55, 24)
        Me.btnEditGift.TabIndex = 1165
        Me.btnEditGift.Text = "Edit Gift"
        Me.btnEditGift.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnNewGift
        '
        Appearance13.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance13.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance13.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance13.ForeColor = System.Drawing.Color.Azure
        Me.btnNewGift.Appearance = Appearance13
        Me.btnNewGift.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnNewGift.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewGift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewGift.Location = New System.Drawing.Point(661, 121)
        Me.btnNewGift.Name = "btnNewGift"
        Me.btnNewGift.Size = New System.Drawing.Size(59, 24)
        Me.btnNewGift.TabIndex = 1164
        Me.btnNewGift.Text = "New Gift"
        Me.btnNewGift.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ugGifts
        '
        Me.ugGifts.DataSource = Me.DsGifts1
        Appearance14.BackColor = System.Drawing.SystemColors.Window
        Appearance14.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugGifts.DisplayLayout.Appearance = Appearance14
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn2.Header.Caption = "From"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 159
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn4.Header.Caption = "Description"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 218
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6})
        UltraGridBand1.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugGifts.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugGifts.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugGifts.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance15.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance15.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance15.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance15.BorderColor = System.Drawing.SystemColors.Window
        Me.ugGifts.DisplayLayout.GroupByBox.Appearance = Appearance15
        Appearance16.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugGifts.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance16
        Me.ugGifts.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugGifts.DisplayLayout.GroupByBox.Hidden = True
        Appearance17.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance17.BackColor2 = System.Drawing.SystemColors.Control
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugGifts.DisplayLayout.GroupByBox.PromptAppearance = Appearance17
        Me.ugGifts.DisplayLayout.MaxColScrollRegions = 1
        Me.ugGifts.DisplayLayout.MaxRowScrollRegions = 1
        Appearance18.BackColor = System.Drawing.SystemColors.Window
        Appearance18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugGifts.DisplayLayout.Override.ActiveCellAppearance = Appearance18
        Appearance19.BackColor = System.Drawing.SystemColors.Highlight
        Appearance19.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugGifts.DisplayLayout.Override.ActiveRowAppearance = Appearance19
        Me.ugGifts.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugGifts.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance20.BackColor = System.Drawing.SystemColors.Window
        Me.ugGifts.DisplayLayout.Override.CardAreaAppearance = Appearance20
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Appearance21.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugGifts.DisplayLayout.Override.CellAppearance = Appearance21
        Me.ugGifts.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugGifts.DisplayLayout.Override.CellPadding = 0
        Appearance22.BackColor = System.Drawing.SystemColors.Control
        Appearance22.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance22.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance22.BorderColor = System.Drawing.SystemColors.Window
        Me.ugGifts.DisplayLayout.Override.GroupByRowAppearance = Appearance22
        Appearance23.TextHAlignAsString = "Left"
        Me.ugGifts.DisplayLayout.Override.HeaderAppearance = Appearance23
        Me.ugGifts.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugGifts.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Appearance24.BorderColor = System.Drawing.Color.Silver
        Me.ugGifts.DisplayLayout.Override.RowAppearance = Appearance24
        Me.ugGifts.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance25.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugGifts.DisplayLayout.Override.TemplateAddRowAppearance = Appearance25
        Me.ugGifts.DisplayLayout.Scrollbars = CType(2, Infragistics.Win.UltraWinGrid.Scrollbars)
        Me.ugGifts.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugGifts.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugGifts.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugGifts.Location = New System.Drawing.Point(12, 395)
        Me.ugGifts.Name = "ugGifts"
        Me.ugGifts.Size = New System.Drawing.Size(396, 315)
        Me.ugGifts.TabIndex = 1163
        Me.ugGifts.Text = "UltraGrid2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.Controls.Add(Me.btnLoadPic)
        Me.Panel1.Controls.Add(Me.txtGiftDescription)
        Me.Panel1.Controls.Add(Me.UltraLabel10)
        Me.Panel1.Controls.Add(Me.UltraLabel2)
        Me.Panel1.Controls.Add(Me.UltraLabel3)
        Me.Panel1.Controls.Add(Me.uccGiftDateRec)
        Me.Panel1.Controls.Add(Me.UltraLabel4)
        Me.Panel1.Controls.Add(Me.uccGiftFrom)
        Me.Panel1.Controls.Add(Me.btnAddContact)
        Me.Panel1.Controls.Add(Me.pbGiftImg)
        Me.Panel1.Controls.Add(Me.txtGiftID)
        Me.Panel1.Controls.Add(Me.txtGiftPath)
        Me.Panel1.Location = New System.Drawing.Point(428, 153)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(436, 545)
        Me.Panel1.TabIndex = 1167
        '
        'btnLoadPic
        '
        Appearance26.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance26.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance26.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance26.ForeColor = System.Drawing.Color.Azure
        Me.btnLoadPic.Appearance = Appearance26
        Me.btnLoadPic.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnLoadPic.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnLoadPic.Enabled = False
        Me.btnLoadPic.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoadPic.Location = New System.Drawing.Point(344, 472)
        Me.btnLoadPic.Name = "btnLoadPic"
        Me.btnLoadPic.Size = New System.Drawing.Size(86, 24)
        Me.btnLoadPic.TabIndex = 4
        Me.btnLoadPic.Text = "Load image"
        Me.btnLoadPic.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnAddContact
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance27.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance27.ForeColor = System.Drawing.Color.Azure
        Me.btnAddContact.Appearance = Appearance27
        Me.btnAddContact.ButtonStyle = CType(19, Infragistics.Win.UIElementButtonStyle)
        Me.btnAddContact.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddContact.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddContact.Location = New System.Drawing.Point(343, 31)
        Me.btnAddContact.Name = "btnAddContact"
        Me.btnAddContact.Size = New System.Drawing.Size(80, 24)
        Me.btnAddContact.TabIndex = 1171
        Me.btnAddContact.Text = "New contact"
        Me.btnAddContact.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtGiftID
        '
        Me.txtGiftID.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGifts1, "tblGifts.event_id", True))
        Me.txtGiftID.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtGiftID.Location = New System.Drawing.Point(168, 267)
        Me.txtGiftID.MaxLength = 255
        Me.txtGiftID.Multiline = True
        Me.txtGiftID.Name = "txtGiftID"
        Me.txtGiftID.Size = New System.Drawing.Size(79, 18)
        Me.txtGiftID.TabIndex = 1168
        '
        'txtGiftPath
        '
        Me.txtGiftPath.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGifts1, "tblGifts.image_path", True))
        Me.txtGiftPath.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtGiftPath.Location = New System.Drawing.Point(155, 115)
        Me.txtGiftPath.MaxLength = 255
        Me.txtGiftPath.Multiline = True
        Me.txtGiftPath.Name = "txtGiftPath"
        Me.txtGiftPath.ReadOnly = True
        Me.txtGiftPath.Size = New System.Drawing.Size(225, 16)
        Me.txtGiftPath.TabIndex = 1172
        '
        'btnCancelGift
        '
        Appearance28.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance28.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance28.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance28.ForeColor = System.Drawing.Color.Azure
        Me.btnCancelGift.Appearance = Appearance28
        Me.btnCancelGift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancelGift.Location = New System.Drawing.Point(757, 121)
        Me.btnCancelGift.Name = "btnCancelGift"
        Me.btnCancelGift.Size = New System.Drawing.Size(50, 24)
        Me.btnCancelGift.TabIndex = 1170
        Me.btnCancelGift.Text = "Cancel "
        Me.btnCancelGift.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnCancelGift.Visible = False
        '
        'btnSaveGift
        '
        Appearance29.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance29.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance29.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance29.ForeColor = System.Drawing.Color.Azure
        Me.btnSaveGift.Appearance = Appearance29
        Me.btnSaveGift.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveGift.Location = New System.Drawing.Point(810, 121)
        Me.btnSaveGift.Name = "btnSaveGift"
        Me.btnSaveGift.Size = New System.Drawing.Size(47, 24)
        Me.btnSaveGift.TabIndex = 1169
        Me.btnSaveGift.Text = "Save"
        Me.btnSaveGift.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.btnSaveGift.Visible = False
        '
        'UltraLabel64
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.White
        Appearance30.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel64.Appearance = Appearance30
        Me.UltraLabel64.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel64.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel64.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel64.Location = New System.Drawing.Point(12, 363)
        Me.UltraLabel64.Name = "UltraLabel64"
        Me.UltraLabel64.Size = New System.Drawing.Size(396, 26)
        Me.UltraLabel64.TabIndex = 1168
        Me.UltraLabel64.Text = "Gift listing"
        Me.UltraLabel64.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel64.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel6
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.White
        Appearance31.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance31
        Me.UltraLabel6.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(13, 120)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(396, 26)
        Me.UltraLabel6.TabIndex = 1169
        Me.UltraLabel6.Text = "Event listing"
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel6.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel5
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance32.BackColor2 = System.Drawing.Color.White
        Appearance32.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance32.BorderColor = System.Drawing.Color.Silver
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance32
        Me.UltraLabel5.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(428, 119)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(436, 26)
        Me.UltraLabel5.TabIndex = 1170
        Me.UltraLabel5.Text = "Gift details"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     tblGiftEvent.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblGiftEvent"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblGiftEvent` (`event_date`, `event_description`, `attendees`, `phot" & _
            "o_album`) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("event_date", System.Data.OleDb.OleDbType.[Date], 0, "event_date"), New System.Data.OleDb.OleDbParameter("event_description", System.Data.OleDb.OleDbType.VarWChar, 0, "event_description"), New System.Data.OleDb.OleDbParameter("attendees", System.Data.OleDb.OleDbType.VarWChar, 0, "attendees"), New System.Data.OleDb.OleDbParameter("photo_album", System.Data.OleDb.OleDbType.[Integer], 0, "photo_album")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("event_date", System.Data.OleDb.OleDbType.[Date], 0, "event_date"), New System.Data.OleDb.OleDbParameter("event_description", System.Data.OleDb.OleDbType.VarWChar, 0, "event_description"), New System.Data.OleDb.OleDbParameter("attendees", System.Data.OleDb.OleDbType.VarWChar, 0, "attendees"), New System.Data.OleDb.OleDbParameter("photo_album", System.Data.OleDb.OleDbType.[Integer], 0, "photo_album"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_event_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "event_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_event_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "event_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_event_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "event_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_event_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "event_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_attendees", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "attendees", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_attendees", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "attendees", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_photo_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "photo_album", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_photo_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "photo_album", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_event_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "event_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_event_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "event_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_event_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "event_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_event_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "event_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_attendees", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "attendees", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_attendees", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "attendees", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_photo_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "photo_album", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_photo_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "photo_album", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daGiftEvent
        '
        Me.daGiftEvent.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daGiftEvent.InsertCommand = Me.OleDbInsertCommand1
        Me.daGiftEvent.SelectCommand = Me.OleDbSelectCommand1
        Me.daGiftEvent.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblGiftEvent", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("event_date", "event_date"), New System.Data.Common.DataColumnMapping("event_description", "event_description"), New System.Data.Common.DataColumnMapping("attendees", "attendees"), New System.Data.Common.DataColumnMapping("photo_album", "photo_album")})})
        Me.daGiftEvent.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     tblGifts.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblGifts"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO `tblGifts` (`gift_from`, `date_received`, `gift_description`, `image_" & _
            "path`, `event_id`) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("gift_from", System.Data.OleDb.OleDbType.VarWChar, 0, "gift_from"), New System.Data.OleDb.OleDbParameter("date_received", System.Data.OleDb.OleDbType.[Date], 0, "date_received"), New System.Data.OleDb.OleDbParameter("gift_description", System.Data.OleDb.OleDbType.VarWChar, 0, "gift_description"), New System.Data.OleDb.OleDbParameter("image_path", System.Data.OleDb.OleDbType.VarWChar, 0, "image_path"), New System.Data.OleDb.OleDbParameter("event_id", System.Data.OleDb.OleDbType.[Integer], 0, "event_id")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("gift_from", System.Data.OleDb.OleDbType.VarWChar, 0, "gift_from"), New System.Data.OleDb.OleDbParameter("date_received", System.Data.OleDb.OleDbType.[Date], 0, "date_received"), New System.Data.OleDb.OleDbParameter("gift_description", System.Data.OleDb.OleDbType.VarWChar, 0, "gift_description"), New System.Data.OleDb.OleDbParameter("image_path", System.Data.OleDb.OleDbType.VarWChar, 0, "image_path"), New System.Data.OleDb.OleDbParameter("event_id", System.Data.OleDb.OleDbType.[Integer], 0, "event_id"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_gift_from", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "gift_from", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_gift_from", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gift_from", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_received", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_received", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_received", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_received", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_gift_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "gift_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_gift_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gift_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_image_path", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "image_path", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_image_path", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "image_path", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_event_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "event_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_event_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "event_id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_gift_from", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "gift_from", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_gift_from", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gift_from", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_received", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_received", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_received", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_received", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_gift_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "gift_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_gift_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gift_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_image_path", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "image_path", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_image_path", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "image_path", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_event_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "event_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_event_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "event_id", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daGifts
        '
        Me.daGifts.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daGifts.InsertCommand = Me.OleDbInsertCommand2
        Me.daGifts.SelectCommand = Me.OleDbSelectCommand2
        Me.daGifts.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblGifts", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("gift_from", "gift_from"), New System.Data.Common.DataColumnMapping("date_received", "date_received"), New System.Data.Common.DataColumnMapping("gift_description", "gift_description"), New System.Data.Common.DataColumnMapping("image_path", "image_path"), New System.Data.Common.DataColumnMapping("event_id", "event_id")})})
        Me.daGifts.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'ugEvent
        '
        Me.ugEvent.DataSource = Me.DsGiftEvent1
        Appearance33.BackColor = System.Drawing.SystemColors.Window
        Appearance33.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Appearance33.FontData.Name = "Arial"
        Appearance33.FontData.SizeInPoints = 8.0!
        Me.ugEvent.DisplayLayout.Appearance = Appearance33
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn7.Header.VisiblePosition = 0
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn8.Header.Caption = "Date"
        UltraGridColumn8.Header.VisiblePosition = 1
        UltraGridColumn8.Width = 62
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn9.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn9.Header.Caption = "Description"
        UltraGridColumn9.Header.VisiblePosition = 2
        UltraGridColumn9.Width = 314
        UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn10.Header.VisiblePosition = 3
        UltraGridColumn10.Hidden = True
        UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn11.Header.VisiblePosition = 4
        UltraGridColumn11.Hidden = True
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11})
        UltraGridBand2.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.ugEvent.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ugEvent.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugEvent.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientStyle = CType(2, Infragistics.Win.GradientStyle)
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.ugEvent.DisplayLayout.GroupByBox.Appearance = Appearance34
        Appearance35.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugEvent.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance35
        Me.ugEvent.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugEvent.DisplayLayout.GroupByBox.Hidden = True
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance36.BackColor2 = System.Drawing.SystemColors.Control
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugEvent.DisplayLayout.GroupByBox.PromptAppearance = Appearance36
        Me.ugEvent.DisplayLayout.MaxColScrollRegions = 1
        Me.ugEvent.DisplayLayout.MaxRowScrollRegions = 1
        Appearance37.BackColor = System.Drawing.SystemColors.Window
        Appearance37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugEvent.DisplayLayout.Override.ActiveCellAppearance = Appearance37
        Appearance38.BackColor = System.Drawing.SystemColors.Highlight
        Appearance38.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugEvent.DisplayLayout.Override.ActiveRowAppearance = Appearance38
        Me.ugEvent.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugEvent.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance39.BackColor = System.Drawing.SystemColors.Window
        Me.ugEvent.DisplayLayout.Override.CardAreaAppearance = Appearance39
        Appearance40.BorderColor = System.Drawing.Color.Silver
        Appearance40.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugEvent.DisplayLayout.Override.CellAppearance = Appearance40
        Me.ugEvent.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugEvent.DisplayLayout.Override.CellPadding = 0
        Appearance41.BackColor = System.Drawing.SystemColors.Control
        Appearance41.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance41.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance41.BorderColor = System.Drawing.SystemColors.Window
        Me.ugEvent.DisplayLayout.Override.GroupByRowAppearance = Appearance41
        Appearance42.TextHAlignAsString = "Left"
        Me.ugEvent.DisplayLayout.Override.HeaderAppearance = Appearance42
        Me.ugEvent.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugEvent.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance43.BackColor = System.Drawing.SystemColors.Window
        Appearance43.BorderColor = System.Drawing.Color.Silver
        Me.ugEvent.DisplayLayout.Override.RowAppearance = Appearance43
        Me.ugEvent.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance44.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugEvent.DisplayLayout.Override.TemplateAddRowAppearance = Appearance44
        Me.ugEvent.DisplayLayout.Scrollbars = CType(2, Infragistics.Win.UltraWinGrid.Scrollbars)
        Me.ugEvent.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugEvent.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugEvent.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugEvent.Location = New System.Drawing.Point(13, 152)
        Me.ugEvent.Name = "ugEvent"
        Me.ugEvent.Size = New System.Drawing.Size(395, 195)
        Me.ugEvent.TabIndex = 5
        Me.ugEvent.Text = "UltraGrid1"
        '
        'DsGiftEvent1
        '
        Me.DsGiftEvent1.DataSetName = "dsGiftEvent"
        Me.DsGiftEvent1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT     ID, contact_name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblContacts"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO `tblContacts` (`contact_name`) VALUES (?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_name")})
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE `tblContacts` SET `contact_name` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `co" & _
            "ntact_name` IS NULL) OR (`contact_name` = ?)))"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_name"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM `tblContacts` WHERE ((`ID` = ?) AND ((? = 1 AND `contact_name` IS NUL" & _
            "L) OR (`contact_name` = ?)))"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daContacts
        '
        Me.daContacts.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daContacts.InsertCommand = Me.OleDbInsertCommand3
        Me.daContacts.SelectCommand = Me.OleDbSelectCommand3
        Me.daContacts.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblContacts", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("contact_name", "contact_name")})})
        Me.daContacts.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'DsContacts1
        '
        Me.DsContacts1.DataSetName = "dsContacts"
        Me.DsContacts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmGifts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ClientSize = New System.Drawing.Size(877, 717)
        Me.Controls.Add(Me.btnEditGift)
        Me.Controls.Add(Me.btnDelGift)
        Me.Controls.Add(Me.btnCancelGift)
        Me.Controls.Add(Me.btnNewGift)
        Me.Controls.Add(Me.UltraButton2)
        Me.Controls.Add(Me.btnSaveGift)
        Me.Controls.Add(Me.btnEditEvent)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel64)
        Me.Controls.Add(Me.ugGifts)
        Me.Controls.Add(Me.ugEvent)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "frmGifts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Gift History"
        Me.Panel13.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.txtGiftDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGifts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccGiftDateRec, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccGiftFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGiftImg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugGifts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.txtGiftID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGiftPath, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugEvent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGiftEvent1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContacts1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ugEvent As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEditEvent As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtGiftDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccGiftDateRec As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents uccGiftFrom As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents pbGiftImg As System.Windows.Forms.PictureBox
    Friend WithEvents btnDelGift As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEditGift As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNewGift As Infragistics.Win.Misc.UltraButton
    Friend WithEvents ugGifts As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents UltraLabel64 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsGiftEvent1 As BabyMonitor.dsGiftEvent
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daGiftEvent As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daGifts As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsGifts1 As BabyMonitor.dsGifts
    Friend WithEvents btnLoadPic As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtGiftID As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnCancelGift As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSaveGift As Infragistics.Win.Misc.UltraButton
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daContacts As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsContacts1 As BabyMonitor.dsContacts
    Friend WithEvents btnAddContact As Infragistics.Win.Misc.UltraButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents txtGiftPath As Infragistics.Win.UltraWinEditors.UltraTextEditor
End Class
