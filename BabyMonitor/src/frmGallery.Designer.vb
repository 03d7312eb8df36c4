Partial Class frmGallery
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblTag", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tag")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 0)
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraGridBand2 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblTag", -1)
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("tag")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("Select", 0)
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem3 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim ValueListItem4 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem15 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem16 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGallery))
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraTab10 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Dim UltraTab11 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab()
        Me.UltraTabPageControl3 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel()
        Me.DsGallery3 = New BabyMonitor.dsGallery()
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel25 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.txtComment = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.uceAlbum2 = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl5 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.btnNewTags = New Infragistics.Win.Misc.UltraButton()
        Me.ugTags = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DsTags1 = New BabyMonitor.dsTags()
        Me.UltraLabel28 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl4 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lblDateTaken = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel26 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabPageControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.lstProperties = New System.Windows.Forms.ListBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.UltraLabel19 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel20 = New Infragistics.Win.Misc.UltraLabel()
        Me.ugTagSearch = New Infragistics.Win.UltraWinGrid.UltraGrid()
        Me.DsTags2 = New BabyMonitor.dsTags()
        Me.btnClear = New Infragistics.Win.Misc.UltraButton()
        Me.txtCaption = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.btnGallerySearch = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel24 = New Infragistics.Win.Misc.UltraLabel()
        Me.txtCommentSearch = New Infragistics.Win.UltraWinEditors.UltraTextEditor()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.uceFileType = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel()
        Me.uceAlbum = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel22 = New Infragistics.Win.Misc.UltraLabel()
        Me.lblNewAlbum = New Infragistics.Win.Misc.UltraLabel()
        Me.lblEditAlbum = New Infragistics.Win.Misc.UltraLabel()
        Me.ucRecentlyAdded = New Infragistics.Win.UltraWinEditors.UltraComboEditor()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.acVids = New AxMediaPlayer.AxMediaPlayer()
        Me.UpPreview = New System.Windows.Forms.PictureBox()
        Me.BtnSaveMediaData = New Infragistics.Win.Misc.UltraButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnCancelMediaData = New Infragistics.Win.Misc.UltraButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnDeleteMedia = New Infragistics.Win.Misc.UltraButton()
        Me.UltraLabel27 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage3 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.lblMediaCount = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel()
        Me.FileView2 = New LogicNP.FileViewControl.FileView(Me.components)
        Me.FolderView2 = New LogicNP.FolderViewControl.FolderView()
        Me.UltraTabPageControl2 = New Infragistics.Win.UltraWinTabControl.UltraTabPageControl()
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel()
        Me.btnSelectNone = New Infragistics.Win.Misc.UltraButton()
        Me.FileView1 = New LogicNP.FileViewControl.FileView(Me.components)
        Me.FolderView1 = New LogicNP.FolderViewControl.FolderView()
        Me.btnImportMedia = New Infragistics.Win.Misc.UltraButton()
        Me.btnSelectAll = New Infragistics.Win.Misc.UltraButton()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnImport = New Infragistics.Win.Misc.UltraButton()
        Me.btnGallery = New Infragistics.Win.Misc.UltraButton()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraTabControl1 = New Infragistics.Win.UltraWinTabControl.UltraTabControl()
        Me.UltraTabSharedControlsPage1 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.daGallery = New System.Data.OleDb.OleDbDataAdapter()
        Me.UltraTabSharedControlsPage2 = New Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.daAlbum = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.daMediaType = New System.Data.OleDb.OleDbDataAdapter()
        Me.dbDeleteGallery = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand()
        Me.daMediaTag = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbSelectCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbDeleteCommand5 = New System.Data.OleDb.OleDbCommand()
        Me.daTags = New System.Data.OleDb.OleDbDataAdapter()
        Me.DsAlbum1 = New BabyMonitor.dsAlbum()
        Me.DsMediaType1 = New BabyMonitor.dsMediaType()
        Me.DsGallery1 = New BabyMonitor.dsGallery()
        Me.DsGallery2 = New BabyMonitor.dsGallery()
        Me.DsMediaTag1 = New BabyMonitor.dsMediaTag()
        Me.UltraTabPageControl3.SuspendLayout()
        CType(Me.DsGallery3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceAlbum2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl5.SuspendLayout()
        CType(Me.ugTags, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTags1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabPageControl4.SuspendLayout()
        Me.UltraTabPageControl1.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.ugTagSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTags2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCaption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCommentSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.uceFileType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceAlbum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucRecentlyAdded, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.acVids, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UpPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl2.SuspendLayout()
        Me.UltraTabPageControl2.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UltraTabControl1.SuspendLayout()
        CType(Me.DsAlbum1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMediaType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGallery1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGallery2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMediaTag1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTabPageControl3
        '
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel15)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel14)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel13)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel25)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraTextEditor2)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel12)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel11)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel10)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel34)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel8)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel7)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraTextEditor1)
        Me.UltraTabPageControl3.Controls.Add(Me.txtComment)
        Me.UltraTabPageControl3.Controls.Add(Me.uceAlbum2)
        Me.UltraTabPageControl3.Controls.Add(Me.UltraLabel9)
        Me.UltraTabPageControl3.Location = New System.Drawing.Point(2, 24)
        Me.UltraTabPageControl3.Name = "UltraTabPageControl3"
        Me.UltraTabPageControl3.Size = New System.Drawing.Size(437, 244)
        '
        'UltraLabel15
        '
        Appearance47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance47.TextHAlignAsString = "Left"
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance47
        Me.UltraLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsGallery3, "tblGallery.date_added", True))
        Me.UltraLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(85, 205)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(337, 24)
        Me.UltraLabel15.TabIndex = 1178
        Me.UltraLabel15.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'DsGallery3
        '
        Me.DsGallery3.DataSetName = "dsGallery"
        Me.DsGallery3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel14
        '
        Appearance50.BackColor = System.Drawing.Color.White
        Appearance50.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance50.TextHAlignAsString = "Left"
        Appearance50.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance50
        Me.UltraLabel14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(9, 197)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel14.TabIndex = 1177
        Me.UltraLabel14.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel13
        '
        Appearance31.ForeColor = System.Drawing.Color.DimGray
        Appearance31.TextHAlignAsString = "Left"
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance31
        Me.UltraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(8, 205)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel13.TabIndex = 1176
        Me.UltraLabel13.Text = "Date added :"
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel25
        '
        Appearance32.BackColor = System.Drawing.Color.White
        Appearance32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance32.TextHAlignAsString = "Left"
        Appearance32.TextVAlignAsString = "Middle"
        Me.UltraLabel25.Appearance = Appearance32
        Me.UltraLabel25.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel25.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel25.Location = New System.Drawing.Point(7, 232)
        Me.UltraLabel25.Name = "UltraLabel25"
        Me.UltraLabel25.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel25.TabIndex = 1175
        Me.UltraLabel25.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGallery3, "tblGallery.caption", True))
        Me.UltraTextEditor2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(84, 5)
        Me.UltraTextEditor2.MaxLength = 255
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(349, 21)
        Me.UltraTextEditor2.TabIndex = 1167
        '
        'UltraLabel12
        '
        Appearance35.ForeColor = System.Drawing.Color.DimGray
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance35
        Me.UltraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(8, 6)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel12.TabIndex = 1157
        Me.UltraLabel12.Text = "Caption :"
        Me.UltraLabel12.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel11
        '
        Appearance61.ForeColor = System.Drawing.Color.DimGray
        Appearance61.TextHAlignAsString = "Left"
        Appearance61.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance61
        Me.UltraLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(8, 35)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel11.TabIndex = 1158
        Me.UltraLabel11.Text = "Event :"
        Me.UltraLabel11.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance113.ForeColor = System.Drawing.Color.DimGray
        Appearance113.TextHAlignAsString = "Left"
        Appearance113.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance113
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(8, 99)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel10.TabIndex = 1159
        Me.UltraLabel10.Text = "Comment :"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel34
        '
        Appearance111.BackColor = System.Drawing.Color.White
        Appearance111.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance111.TextHAlignAsString = "Left"
        Appearance111.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance111
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(8, 30)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel34.TabIndex = 1160
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel8
        '
        Appearance37.BackColor = System.Drawing.Color.White
        Appearance37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance37.TextHAlignAsString = "Left"
        Appearance37.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance37
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 62)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel8.TabIndex = 1161
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel7
        '
        Appearance45.BackColor = System.Drawing.Color.White
        Appearance45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance45.TextHAlignAsString = "Left"
        Appearance45.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance45
        Me.UltraLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(9, 93)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel7.TabIndex = 1162
        Me.UltraLabel7.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGallery3, "tblGallery.category", True))
        Me.UltraTextEditor1.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.UltraTextEditor1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor1.Location = New System.Drawing.Point(84, 36)
        Me.UltraTextEditor1.MaxLength = 255
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(349, 21)
        Me.UltraTextEditor1.TabIndex = 1165
        '
        'txtComment
        '
        Me.txtComment.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGallery3, "tblGallery.comment", True))
        Me.txtComment.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment.Location = New System.Drawing.Point(84, 99)
        Me.txtComment.MaxLength = 255
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(349, 92)
        Me.txtComment.TabIndex = 1156
        '
        'uceAlbum2
        '
        Me.uceAlbum2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsGallery3, "tblGallery.album", True))
        Me.uceAlbum2.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.uceAlbum2.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.uceAlbum2.Location = New System.Drawing.Point(85, 66)
        Me.uceAlbum2.Name = "uceAlbum2"
        Me.uceAlbum2.Size = New System.Drawing.Size(348, 21)
        Me.uceAlbum2.TabIndex = 1164
        '
        'UltraLabel9
        '
        Appearance96.ForeColor = System.Drawing.Color.DimGray
        Appearance96.TextHAlignAsString = "Left"
        Appearance96.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance96
        Me.UltraLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(9, 66)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel9.TabIndex = 1163
        Me.UltraLabel9.Text = "Album :"
        Me.UltraLabel9.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabPageControl5
        '
        Me.UltraTabPageControl5.Controls.Add(Me.btnNewTags)
        Me.UltraTabPageControl5.Controls.Add(Me.ugTags)
        Me.UltraTabPageControl5.Controls.Add(Me.UltraLabel28)
        Me.UltraTabPageControl5.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl5.Name = "UltraTabPageControl5"
        Me.UltraTabPageControl5.Size = New System.Drawing.Size(437, 244)
        '
        'btnNewTags
        '
        Appearance109.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance109.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance109.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance109.ForeColor = System.Drawing.Color.Azure
        Me.btnNewTags.Appearance = Appearance109
        Me.btnNewTags.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnNewTags.Location = New System.Drawing.Point(321, 210)
        Me.btnNewTags.Name = "btnNewTags"
        Me.btnNewTags.Size = New System.Drawing.Size(108, 24)
        Me.btnNewTags.TabIndex = 1174
        Me.btnNewTags.Text = "Create/Edit Tags"
        '
        'ugTags
        '
        Me.ugTags.DataSource = Me.DsTags1
        Appearance108.BackColor = System.Drawing.Color.Lavender
        Appearance108.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugTags.DisplayLayout.Appearance = Appearance108
        UltraGridBand1.ColHeadersVisible = False
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Width = 301
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn2.DataType = GetType(Boolean)
        UltraGridColumn2.DefaultCellValue = False
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.NullText = ""
        UltraGridColumn2.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn2.Width = 25
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2})
        Me.ugTags.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.ugTags.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugTags.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance110.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance110.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance110.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance110.BorderColor = System.Drawing.SystemColors.Window
        Me.ugTags.DisplayLayout.GroupByBox.Appearance = Appearance110
        Appearance1.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugTags.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance1
        Me.ugTags.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugTags.DisplayLayout.GroupByBox.Hidden = True
        Appearance27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance27.BackColor2 = System.Drawing.SystemColors.Control
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance27.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugTags.DisplayLayout.GroupByBox.PromptAppearance = Appearance27
        Me.ugTags.DisplayLayout.MaxColScrollRegions = 1
        Me.ugTags.DisplayLayout.MaxRowScrollRegions = 1
        Appearance28.BackColor = System.Drawing.SystemColors.Window
        Appearance28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugTags.DisplayLayout.Override.ActiveCellAppearance = Appearance28
        Appearance112.BackColor = System.Drawing.SystemColors.Highlight
        Appearance112.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugTags.DisplayLayout.Override.ActiveRowAppearance = Appearance112
        Me.ugTags.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugTags.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugTags.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugTags.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugTags.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance114.BackColor = System.Drawing.SystemColors.Window
        Me.ugTags.DisplayLayout.Override.CardAreaAppearance = Appearance114
        Appearance115.BorderColor = System.Drawing.Color.Silver
        Appearance115.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugTags.DisplayLayout.Override.CellAppearance = Appearance115
        Me.ugTags.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugTags.DisplayLayout.Override.CellPadding = 0
        Appearance116.BackColor = System.Drawing.SystemColors.Control
        Appearance116.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance116.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance116.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance116.BorderColor = System.Drawing.SystemColors.Window
        Me.ugTags.DisplayLayout.Override.GroupByRowAppearance = Appearance116
        Appearance117.TextHAlignAsString = "Left"
        Me.ugTags.DisplayLayout.Override.HeaderAppearance = Appearance117
        Me.ugTags.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugTags.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance118.BackColor = System.Drawing.SystemColors.Window
        Appearance118.BorderColor = System.Drawing.Color.Silver
        Me.ugTags.DisplayLayout.Override.RowAppearance = Appearance118
        Me.ugTags.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance119.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugTags.DisplayLayout.Override.TemplateAddRowAppearance = Appearance119
        Me.ugTags.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugTags.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugTags.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugTags.Location = New System.Drawing.Point(77, 4)
        Me.ugTags.Name = "ugTags"
        Me.ugTags.Size = New System.Drawing.Size(351, 199)
        Me.ugTags.TabIndex = 1173
        Me.ugTags.Text = "UltraGrid1"
        '
        'DsTags1
        '
        Me.DsTags1.DataSetName = "dsTags"
        Me.DsTags1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel28
        '
        Appearance120.ForeColor = System.Drawing.Color.DimGray
        Appearance120.TextHAlignAsString = "Left"
        Appearance120.TextVAlignAsString = "Middle"
        Me.UltraLabel28.Appearance = Appearance120
        Me.UltraLabel28.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel28.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel28.Location = New System.Drawing.Point(11, 2)
        Me.UltraLabel28.Name = "UltraLabel28"
        Me.UltraLabel28.Size = New System.Drawing.Size(43, 24)
        Me.UltraLabel28.TabIndex = 1172
        Me.UltraLabel28.Text = "Tags :"
        Me.UltraLabel28.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabPageControl4
        '
        Me.UltraTabPageControl4.Controls.Add(Me.lblDateTaken)
        Me.UltraTabPageControl4.Controls.Add(Me.UltraLabel26)
        Me.UltraTabPageControl4.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl4.Name = "UltraTabPageControl4"
        Me.UltraTabPageControl4.Size = New System.Drawing.Size(437, 244)
        '
        'lblDateTaken
        '
        Appearance89.ForeColor = System.Drawing.Color.DimGray
        Appearance89.TextHAlignAsString = "Left"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblDateTaken.Appearance = Appearance89
        Me.lblDateTaken.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDateTaken.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDateTaken.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDateTaken.Location = New System.Drawing.Point(133, 22)
        Me.lblDateTaken.Name = "lblDateTaken"
        Me.lblDateTaken.Size = New System.Drawing.Size(292, 24)
        Me.lblDateTaken.TabIndex = 1159
        Me.lblDateTaken.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel26
        '
        Appearance26.ForeColor = System.Drawing.Color.DimGray
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.UltraLabel26.Appearance = Appearance26
        Me.UltraLabel26.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel26.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel26.Location = New System.Drawing.Point(16, 22)
        Me.UltraLabel26.Name = "UltraLabel26"
        Me.UltraLabel26.Size = New System.Drawing.Size(111, 24)
        Me.UltraLabel26.TabIndex = 1158
        Me.UltraLabel26.Text = "Date Picture taken :"
        Me.UltraLabel26.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabPageControl1
        '
        Me.UltraTabPageControl1.Controls.Add(Me.lstProperties)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel5)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel4)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel3)
        Me.UltraTabPageControl1.Controls.Add(Me.BtnSaveMediaData)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel2)
        Me.UltraTabPageControl1.Controls.Add(Me.btnCancelMediaData)
        Me.UltraTabPageControl1.Controls.Add(Me.Panel1)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel18)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraTabControl2)
        Me.UltraTabPageControl1.Controls.Add(Me.lblMediaCount)
        Me.UltraTabPageControl1.Controls.Add(Me.UltraLabel6)
        Me.UltraTabPageControl1.Controls.Add(Me.FileView2)
        Me.UltraTabPageControl1.Controls.Add(Me.FolderView2)
        Me.UltraTabPageControl1.Location = New System.Drawing.Point(0, 0)
        Me.UltraTabPageControl1.Name = "UltraTabPageControl1"
        Me.UltraTabPageControl1.Size = New System.Drawing.Size(1165, 674)
        '
        'lstProperties
        '
        Me.lstProperties.FormattingEnabled = True
        Me.lstProperties.Location = New System.Drawing.Point(859, 5)
        Me.lstProperties.Name = "lstProperties"
        Me.lstProperties.Size = New System.Drawing.Size(167, 4)
        Me.lstProperties.TabIndex = 1198
        Me.lstProperties.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Lavender
        Me.Panel5.Controls.Add(Me.UltraLabel19)
        Me.Panel5.Controls.Add(Me.UltraLabel20)
        Me.Panel5.Controls.Add(Me.ugTagSearch)
        Me.Panel5.Controls.Add(Me.btnClear)
        Me.Panel5.Controls.Add(Me.txtCaption)
        Me.Panel5.Controls.Add(Me.btnGallerySearch)
        Me.Panel5.Controls.Add(Me.UltraLabel24)
        Me.Panel5.Controls.Add(Me.txtCommentSearch)
        Me.Panel5.Location = New System.Drawing.Point(3, 232)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(258, 442)
        Me.Panel5.TabIndex = 1200
        '
        'UltraLabel19
        '
        Appearance29.ForeColor = System.Drawing.Color.DarkCyan
        Appearance29.TextHAlignAsString = "Left"
        Appearance29.TextVAlignAsString = "Middle"
        Me.UltraLabel19.Appearance = Appearance29
        Me.UltraLabel19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel19.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel19.Location = New System.Drawing.Point(3, 2)
        Me.UltraLabel19.Name = "UltraLabel19"
        Me.UltraLabel19.Size = New System.Drawing.Size(120, 21)
        Me.UltraLabel19.TabIndex = 1177
        Me.UltraLabel19.Text = "Caption :"
        Me.UltraLabel19.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel20
        '
        Appearance3.ForeColor = System.Drawing.Color.DarkCyan
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel20.Appearance = Appearance3
        Me.UltraLabel20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel20.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel20.Location = New System.Drawing.Point(6, 102)
        Me.UltraLabel20.Name = "UltraLabel20"
        Me.UltraLabel20.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel20.TabIndex = 1178
        Me.UltraLabel20.Text = "Tags :"
        Me.UltraLabel20.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ugTagSearch
        '
        Me.ugTagSearch.DataSource = Me.DsTags2
        Appearance33.BackColor = System.Drawing.Color.Lavender
        Appearance33.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.ugTagSearch.DisplayLayout.Appearance = Appearance33
        UltraGridBand2.ColHeadersVisible = False
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
        UltraGridColumn3.Header.VisiblePosition = 0
        UltraGridColumn3.Width = 202
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn4.DataType = GetType(Boolean)
        UltraGridColumn4.DefaultCellValue = False
        UltraGridColumn4.Header.VisiblePosition = 1
        UltraGridColumn4.NullText = ""
        UltraGridColumn4.Style = Infragistics.Win.UltraWinGrid.ColumnStyle.CheckBox
        UltraGridColumn4.Width = 25
        UltraGridBand2.Columns.AddRange(New Object() {UltraGridColumn3, UltraGridColumn4})
        Me.ugTagSearch.DisplayLayout.BandsSerializer.Add(UltraGridBand2)
        Me.ugTagSearch.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugTagSearch.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance34.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance34.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance34.BorderColor = System.Drawing.SystemColors.Window
        Me.ugTagSearch.DisplayLayout.GroupByBox.Appearance = Appearance34
        Appearance2.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugTagSearch.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance2
        Me.ugTagSearch.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.ugTagSearch.DisplayLayout.GroupByBox.Hidden = True
        Appearance36.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance36.BackColor2 = System.Drawing.SystemColors.Control
        Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance36.ForeColor = System.Drawing.SystemColors.GrayText
        Me.ugTagSearch.DisplayLayout.GroupByBox.PromptAppearance = Appearance36
        Me.ugTagSearch.DisplayLayout.MaxColScrollRegions = 1
        Me.ugTagSearch.DisplayLayout.MaxRowScrollRegions = 1
        Appearance38.BackColor = System.Drawing.SystemColors.Window
        Appearance38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ugTagSearch.DisplayLayout.Override.ActiveCellAppearance = Appearance38
        Appearance7.BackColor = System.Drawing.SystemColors.Highlight
        Appearance7.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ugTagSearch.DisplayLayout.Override.ActiveRowAppearance = Appearance7
        Me.ugTagSearch.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.Yes
        Me.ugTagSearch.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
        Me.ugTagSearch.DisplayLayout.Override.AllowUpdate = Infragistics.Win.DefaultableBoolean.[True]
        Me.ugTagSearch.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.ugTagSearch.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance13.BackColor = System.Drawing.SystemColors.Window
        Me.ugTagSearch.DisplayLayout.Override.CardAreaAppearance = Appearance13
        Appearance12.BorderColor = System.Drawing.Color.Silver
        Appearance12.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.ugTagSearch.DisplayLayout.Override.CellAppearance = Appearance12
        Me.ugTagSearch.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.ugTagSearch.DisplayLayout.Override.CellPadding = 0
        Appearance17.BackColor = System.Drawing.SystemColors.Control
        Appearance17.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance17.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance17.BorderColor = System.Drawing.SystemColors.Window
        Me.ugTagSearch.DisplayLayout.Override.GroupByRowAppearance = Appearance17
        Appearance16.TextHAlignAsString = "Left"
        Me.ugTagSearch.DisplayLayout.Override.HeaderAppearance = Appearance16
        Me.ugTagSearch.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.ugTagSearch.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance49.BackColor = System.Drawing.SystemColors.Window
        Appearance49.BorderColor = System.Drawing.Color.Silver
        Me.ugTagSearch.DisplayLayout.Override.RowAppearance = Appearance49
        Me.ugTagSearch.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.ugTagSearch.DisplayLayout.Override.TemplateAddRowAppearance = Appearance8
        Me.ugTagSearch.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.ugTagSearch.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.ugTagSearch.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.ugTagSearch.Location = New System.Drawing.Point(7, 129)
        Me.ugTagSearch.Name = "ugTagSearch"
        Me.ugTagSearch.Size = New System.Drawing.Size(243, 276)
        Me.ugTagSearch.TabIndex = 1198
        Me.ugTagSearch.Text = "UltraGrid1"
        '
        'DsTags2
        '
        Me.DsTags2.DataSetName = "dsTags"
        Me.DsTags2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClear
        '
        Appearance59.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance59.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance59.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance59.ForeColor = System.Drawing.Color.Azure
        Me.btnClear.Appearance = Appearance59
        Me.btnClear.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnClear.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnClear.Location = New System.Drawing.Point(114, 414)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(60, 24)
        Me.btnClear.TabIndex = 1196
        Me.btnClear.Text = "Clear"
        '
        'txtCaption
        '
        Me.txtCaption.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCaption.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCaption.Location = New System.Drawing.Point(6, 24)
        Me.txtCaption.MaxLength = 255
        Me.txtCaption.Name = "txtCaption"
        Me.txtCaption.Size = New System.Drawing.Size(229, 21)
        Me.txtCaption.TabIndex = 1182
        '
        'btnGallerySearch
        '
        Appearance98.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance98.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance98.ForeColor = System.Drawing.Color.Azure
        Me.btnGallerySearch.Appearance = Appearance98
        Me.btnGallerySearch.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnGallerySearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGallerySearch.Location = New System.Drawing.Point(189, 414)
        Me.btnGallerySearch.Name = "btnGallerySearch"
        Me.btnGallerySearch.Size = New System.Drawing.Size(60, 24)
        Me.btnGallerySearch.TabIndex = 1195
        Me.btnGallerySearch.Text = "Search"
        '
        'UltraLabel24
        '
        Appearance21.ForeColor = System.Drawing.Color.DarkCyan
        Appearance21.TextHAlignAsString = "Left"
        Appearance21.TextVAlignAsString = "Middle"
        Me.UltraLabel24.Appearance = Appearance21
        Me.UltraLabel24.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel24.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel24.Location = New System.Drawing.Point(4, 52)
        Me.UltraLabel24.Name = "UltraLabel24"
        Me.UltraLabel24.Size = New System.Drawing.Size(120, 20)
        Me.UltraLabel24.TabIndex = 1187
        Me.UltraLabel24.Text = "Comment :"
        Me.UltraLabel24.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtCommentSearch
        '
        Me.txtCommentSearch.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtCommentSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCommentSearch.Location = New System.Drawing.Point(6, 75)
        Me.txtCommentSearch.MaxLength = 255
        Me.txtCommentSearch.Name = "txtCommentSearch"
        Me.txtCommentSearch.Size = New System.Drawing.Size(229, 21)
        Me.txtCommentSearch.TabIndex = 1188
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Lavender
        Me.Panel4.Controls.Add(Me.uceFileType)
        Me.Panel4.Controls.Add(Me.UltraLabel4)
        Me.Panel4.Controls.Add(Me.uceAlbum)
        Me.Panel4.Controls.Add(Me.UltraLabel17)
        Me.Panel4.Controls.Add(Me.UltraLabel22)
        Me.Panel4.Controls.Add(Me.lblNewAlbum)
        Me.Panel4.Controls.Add(Me.lblEditAlbum)
        Me.Panel4.Controls.Add(Me.ucRecentlyAdded)
        Me.Panel4.Location = New System.Drawing.Point(3, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(257, 155)
        Me.Panel4.TabIndex = 1199
        '
        'uceFileType
        '
        Me.uceFileType.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.uceFileType.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem1.DataValue = "All"
        ValueListItem2.DataValue = "Image"
        ValueListItem3.DataValue = "Video"
        Me.uceFileType.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2, ValueListItem3})
        Me.uceFileType.Location = New System.Drawing.Point(6, 80)
        Me.uceFileType.Name = "uceFileType"
        Me.uceFileType.Size = New System.Drawing.Size(229, 21)
        Me.uceFileType.TabIndex = 1175
        '
        'UltraLabel4
        '
        Appearance56.ForeColor = System.Drawing.Color.DarkCyan
        Appearance56.TextHAlignAsString = "Left"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance56
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(6, 7)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel4.TabIndex = 1147
        Me.UltraLabel4.Text = "Choose an album :"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uceAlbum
        '
        Me.uceAlbum.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.uceAlbum.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        Me.uceAlbum.Location = New System.Drawing.Point(5, 31)
        Me.uceAlbum.Name = "uceAlbum"
        Me.uceAlbum.Size = New System.Drawing.Size(229, 21)
        Me.uceAlbum.TabIndex = 1149
        '
        'UltraLabel17
        '
        Appearance77.ForeColor = System.Drawing.Color.DarkCyan
        Appearance77.TextHAlignAsString = "Left"
        Appearance77.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance77
        Me.UltraLabel17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(5, 56)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel17.TabIndex = 1174
        Me.UltraLabel17.Text = "File type :"
        Me.UltraLabel17.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel22
        '
        Appearance95.ForeColor = System.Drawing.Color.DarkCyan
        Appearance95.TextHAlignAsString = "Left"
        Appearance95.TextVAlignAsString = "Middle"
        Me.UltraLabel22.Appearance = Appearance95
        Me.UltraLabel22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel22.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel22.Location = New System.Drawing.Point(6, 106)
        Me.UltraLabel22.Name = "UltraLabel22"
        Me.UltraLabel22.Size = New System.Drawing.Size(120, 18)
        Me.UltraLabel22.TabIndex = 1180
        Me.UltraLabel22.Text = "Recently added :"
        Me.UltraLabel22.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblNewAlbum
        '
        Appearance25.ForeColor = System.Drawing.Color.DarkCyan
        Appearance25.TextHAlignAsString = "Right"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblNewAlbum.Appearance = Appearance25
        Me.lblNewAlbum.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNewAlbum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNewAlbum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblNewAlbum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewAlbum.Location = New System.Drawing.Point(153, 7)
        Me.lblNewAlbum.Name = "lblNewAlbum"
        Me.lblNewAlbum.Size = New System.Drawing.Size(38, 24)
        Me.lblNewAlbum.TabIndex = 1189
        Me.lblNewAlbum.Text = "New "
        Me.lblNewAlbum.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblEditAlbum
        '
        Appearance80.ForeColor = System.Drawing.Color.DarkCyan
        Appearance80.TextHAlignAsString = "Right"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblEditAlbum.Appearance = Appearance80
        Me.lblEditAlbum.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEditAlbum.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEditAlbum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEditAlbum.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEditAlbum.Location = New System.Drawing.Point(197, 7)
        Me.lblEditAlbum.Name = "lblEditAlbum"
        Me.lblEditAlbum.Size = New System.Drawing.Size(38, 24)
        Me.lblEditAlbum.TabIndex = 1190
        Me.lblEditAlbum.Text = "Edit "
        Me.lblEditAlbum.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ucRecentlyAdded
        '
        Me.ucRecentlyAdded.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.ucRecentlyAdded.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem4.DataValue = "All"
        ValueListItem4.DisplayText = "All"
        ValueListItem14.DataValue = "0"
        ValueListItem14.DisplayText = "Today"
        ValueListItem15.DataValue = "6"
        ValueListItem15.DisplayText = "Last week"
        ValueListItem16.DataValue = "13"
        ValueListItem16.DisplayText = "Last two weeks"
        ValueListItem5.DataValue = "27"
        ValueListItem5.DisplayText = "Last month"
        Me.ucRecentlyAdded.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem4, ValueListItem14, ValueListItem15, ValueListItem16, ValueListItem5})
        Me.ucRecentlyAdded.Location = New System.Drawing.Point(6, 127)
        Me.ucRecentlyAdded.Name = "ucRecentlyAdded"
        Me.ucRecentlyAdded.Size = New System.Drawing.Size(229, 21)
        Me.ucRecentlyAdded.TabIndex = 1185
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.acVids)
        Me.Panel3.Controls.Add(Me.UpPreview)
        Me.Panel3.Location = New System.Drawing.Point(704, 36)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(444, 335)
        Me.Panel3.TabIndex = 1197
        '
        'acVids
        '
        Me.acVids.Location = New System.Drawing.Point(3, 4)
        Me.acVids.Name = "acVids"
        Me.acVids.OcxState = resources.GetObject("acVids.OcxState")
        Me.acVids.Size = New System.Drawing.Size(438, 332)
        Me.acVids.TabIndex = 1197
        Me.acVids.Visible = False
        '
        'UpPreview
        '
        Me.UpPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UpPreview.Location = New System.Drawing.Point(0, 0)
        Me.UpPreview.MaximumSize = New System.Drawing.Size(0, 335)
        Me.UpPreview.Name = "UpPreview"
        Me.UpPreview.Size = New System.Drawing.Size(444, 335)
        Me.UpPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.UpPreview.TabIndex = 1194
        Me.UpPreview.TabStop = False
        '
        'BtnSaveMediaData
        '
        Appearance90.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance90.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance90.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance90.ForeColor = System.Drawing.Color.Azure
        Me.BtnSaveMediaData.Appearance = Appearance90
        Me.BtnSaveMediaData.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.BtnSaveMediaData.Location = New System.Drawing.Point(1041, 648)
        Me.BtnSaveMediaData.Name = "BtnSaveMediaData"
        Me.BtnSaveMediaData.Size = New System.Drawing.Size(94, 24)
        Me.BtnSaveMediaData.TabIndex = 1174
        Me.BtnSaveMediaData.Text = "Save changes"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Azure
        Me.Panel2.Controls.Add(Me.UltraLabel3)
        Me.Panel2.Location = New System.Drawing.Point(706, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(444, 27)
        Me.Panel2.TabIndex = 1193
        '
        'UltraLabel3
        '
        Appearance41.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance41.BackColor2 = System.Drawing.Color.Lavender
        Appearance41.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance41.BorderColor = System.Drawing.Color.Silver
        Appearance41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance41.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance41
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraLabel3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(444, 27)
        Me.UltraLabel3.TabIndex = 1145
        Me.UltraLabel3.Text = "Media Item Details"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancelMediaData
        '
        Appearance44.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance44.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance44.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance44.ForeColor = System.Drawing.Color.Azure
        Me.btnCancelMediaData.Appearance = Appearance44
        Me.btnCancelMediaData.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnCancelMediaData.Location = New System.Drawing.Point(934, 648)
        Me.btnCancelMediaData.Name = "btnCancelMediaData"
        Me.btnCancelMediaData.Size = New System.Drawing.Size(97, 24)
        Me.btnCancelMediaData.TabIndex = 1173
        Me.btnCancelMediaData.Text = "Cancel changes"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.btnDeleteMedia)
        Me.Panel1.Controls.Add(Me.UltraLabel27)
        Me.Panel1.Location = New System.Drawing.Point(268, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(437, 29)
        Me.Panel1.TabIndex = 1192
        '
        'btnDeleteMedia
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance30.ForeColor = System.Drawing.Color.Azure
        Me.btnDeleteMedia.Appearance = Appearance30
        Me.btnDeleteMedia.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnDeleteMedia.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDeleteMedia.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteMedia.Location = New System.Drawing.Point(275, 3)
        Me.btnDeleteMedia.Name = "btnDeleteMedia"
        Me.btnDeleteMedia.Size = New System.Drawing.Size(148, 22)
        Me.btnDeleteMedia.TabIndex = 1174
        Me.btnDeleteMedia.Text = "Remove From Gallery"
        '
        'UltraLabel27
        '
        Appearance72.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance72.BackColor2 = System.Drawing.Color.Lavender
        Appearance72.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance72.BorderColor = System.Drawing.Color.Silver
        Appearance72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel27.Appearance = Appearance72
        Me.UltraLabel27.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel27.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel27.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel27.Name = "UltraLabel27"
        Me.UltraLabel27.Size = New System.Drawing.Size(433, 26)
        Me.UltraLabel27.TabIndex = 1145
        Me.UltraLabel27.Text = "Media Items"
        Me.UltraLabel27.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel18
        '
        Appearance79.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance79.BackColor2 = System.Drawing.Color.Lavender
        Appearance79.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance79.BorderColor = System.Drawing.Color.Silver
        Appearance79.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance79.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance79
        Me.UltraLabel18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel18.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(1, 202)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(260, 26)
        Me.UltraLabel18.TabIndex = 1176
        Me.UltraLabel18.Text = "Search Media"
        Me.UltraLabel18.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabControl2
        '
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance75.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance75.FontData.BoldAsString = "True"
        Appearance75.ForeColor = System.Drawing.Color.SteelBlue
        Me.UltraTabControl2.Appearance = Appearance75
        Me.UltraTabControl2.Controls.Add(Me.UltraTabSharedControlsPage3)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl2.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl2.Location = New System.Drawing.Point(705, 374)
        Me.UltraTabControl2.Name = "UltraTabControl2"
        Me.UltraTabControl2.SharedControlsPage = Me.UltraTabSharedControlsPage3
        Me.UltraTabControl2.Size = New System.Drawing.Size(441, 270)
        Appearance104.BackColor = System.Drawing.Color.Lavender
        Me.UltraTabControl2.TabHeaderAreaAppearance = Appearance104
        Me.UltraTabControl2.TabIndex = 1173
        UltraTab2.TabPage = Me.UltraTabPageControl3
        UltraTab2.Text = "Categories"
        UltraTab3.TabPage = Me.UltraTabPageControl5
        UltraTab3.Text = "Tags"
        UltraTab6.TabPage = Me.UltraTabPageControl4
        UltraTab6.Text = "Technical Info"
        UltraTab6.Visible = False
        Me.UltraTabControl2.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab3, UltraTab6})
        '
        'UltraTabSharedControlsPage3
        '
        Me.UltraTabSharedControlsPage3.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage3.Name = "UltraTabSharedControlsPage3"
        Me.UltraTabSharedControlsPage3.Size = New System.Drawing.Size(437, 244)
        '
        'lblMediaCount
        '
        Appearance42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance42.TextHAlignAsString = "Left"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblMediaCount.Appearance = Appearance42
        Me.lblMediaCount.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMediaCount.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMediaCount.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMediaCount.Location = New System.Drawing.Point(266, 39)
        Me.lblMediaCount.Name = "lblMediaCount"
        Me.lblMediaCount.Size = New System.Drawing.Size(351, 24)
        Me.lblMediaCount.TabIndex = 1150
        Me.lblMediaCount.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel6
        '
        Appearance43.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance43.BackColor2 = System.Drawing.Color.Lavender
        Appearance43.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance43.BorderColor = System.Drawing.Color.Silver
        Appearance43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance43.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance43
        Me.UltraLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(2, 5)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(258, 26)
        Me.UltraLabel6.TabIndex = 1144
        Me.UltraLabel6.Text = "Filters"
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'FileView2
        '
        Me.FileView2.AllowItemRenaming = False
        Me.FileView2.FilePattern = "*.jpg;*.jpeg;*.bmp;*.png"
        Me.FileView2.Location = New System.Drawing.Point(270, 65)
        Me.FileView2.Name = "FileView2"
        Me.FileView2.Size = New System.Drawing.Size(422, 606)
        Me.FileView2.TabIndex = 1146
        Me.FileView2.Text = "FileView2"
        Me.FileView2.ViewStyle = LogicNP.FileViewControl.ViewStyles.Thumbnails
        '
        'FolderView2
        '
        Me.FolderView2.FileView = Me.FileView2
        Me.FolderView2.Location = New System.Drawing.Point(462, 160)
        Me.FolderView2.Name = "FolderView2"
        Me.FolderView2.Size = New System.Drawing.Size(206, 314)
        Me.FolderView2.TabIndex = 1145
        Me.FolderView2.Text = "FolderView2"
        '
        'UltraTabPageControl2
        '
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel1)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel2)
        Me.UltraTabPageControl2.Controls.Add(Me.UltraLabel5)
        Me.UltraTabPageControl2.Controls.Add(Me.btnSelectNone)
        Me.UltraTabPageControl2.Controls.Add(Me.FileView1)
        Me.UltraTabPageControl2.Controls.Add(Me.FolderView1)
        Me.UltraTabPageControl2.Controls.Add(Me.btnImportMedia)
        Me.UltraTabPageControl2.Controls.Add(Me.btnSelectAll)
        Me.UltraTabPageControl2.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabPageControl2.Name = "UltraTabPageControl2"
        Me.UltraTabPageControl2.Size = New System.Drawing.Size(1165, 674)
        '
        'UltraLabel1
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.White
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance46.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance46.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance46
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded4
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(11, 15)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(1045, 23)
        Me.UltraLabel1.TabIndex = 1266
        Me.UltraLabel1.Text = "Import new media items to your gallery"
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance53.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance53.TextHAlignAsString = "Left"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance53
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(235, 61)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel2.TabIndex = 1143
        Me.UltraLabel2.Text = "Media items :"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel5
        '
        Appearance4.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance4
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(12, 62)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(120, 24)
        Me.UltraLabel5.TabIndex = 1142
        Me.UltraLabel5.Text = "Media source :"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnSelectNone
        '
        Appearance54.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance54.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance54.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance54.ForeColor = System.Drawing.Color.Azure
        Me.btnSelectNone.Appearance = Appearance54
        Me.btnSelectNone.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnSelectNone.Location = New System.Drawing.Point(733, 62)
        Me.btnSelectNone.Name = "btnSelectNone"
        Me.btnSelectNone.Size = New System.Drawing.Size(78, 24)
        Me.btnSelectNone.TabIndex = 1141
        Me.btnSelectNone.Text = "Select None"
        '
        'FileView1
        '
        Me.FileView1.FilePattern = "*.jpg;*.jpeg;*.bmp;*.png;*.avi;*.mp4"
        Me.FileView1.Location = New System.Drawing.Point(234, 91)
        Me.FileView1.Name = "FileView1"
        Me.FileView1.ShowCheckBoxes = True
        Me.FileView1.ShowFolders = False
        Me.FileView1.Size = New System.Drawing.Size(825, 556)
        Me.FileView1.TabIndex = 1140
        Me.FileView1.Text = "FileView1"
        Me.FileView1.ViewStyle = LogicNP.FileViewControl.ViewStyles.Thumbnails
        '
        'FolderView1
        '
        Me.FolderView1.FileView = Me.FileView1
        Me.FolderView1.Location = New System.Drawing.Point(12, 92)
        Me.FolderView1.Name = "FolderView1"
        Me.FolderView1.Size = New System.Drawing.Size(206, 556)
        Me.FolderView1.TabIndex = 1139
        Me.FolderView1.Text = "FolderView1"
        '
        'btnImportMedia
        '
        Appearance55.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance55.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance55.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance55.ForeColor = System.Drawing.Color.Azure
        Me.btnImportMedia.Appearance = Appearance55
        Me.btnImportMedia.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnImportMedia.Location = New System.Drawing.Point(884, 62)
        Me.btnImportMedia.Name = "btnImportMedia"
        Me.btnImportMedia.Size = New System.Drawing.Size(172, 24)
        Me.btnImportMedia.TabIndex = 1137
        Me.btnImportMedia.Text = "Import media to the Gallery"
        '
        'btnSelectAll
        '
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance68.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance68.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance68.ForeColor = System.Drawing.Color.Azure
        Me.btnSelectAll.Appearance = Appearance68
        Me.btnSelectAll.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnSelectAll.Location = New System.Drawing.Point(817, 62)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(61, 24)
        Me.btnSelectAll.TabIndex = 1136
        Me.btnSelectAll.Text = "Select All"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Azure
        Me.Panel13.Controls.Add(Me.Panel6)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1165, 101)
        Me.Panel13.TabIndex = 2
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Azure
        Me.Panel6.Controls.Add(Me.Panel7)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Controls.Add(Me.btnImport)
        Me.Panel6.Controls.Add(Me.btnGallery)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel6.Location = New System.Drawing.Point(0, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1165, 73)
        Me.Panel6.TabIndex = 1218
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.UltraButton1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel7.Location = New System.Drawing.Point(902, 0)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(263, 73)
        Me.Panel7.TabIndex = 1216
        '
        'UltraButton1
        '
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance69.BackColor2 = System.Drawing.Color.White
        Appearance69.BackGradientStyle = Infragistics.Win.GradientStyle.GlassTop50Bright
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Appearance69.ForeColor = System.Drawing.Color.Black
        Appearance69.TextVAlignAsString = "Bottom"
        Me.UltraButton1.Appearance = Appearance69
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.UltraButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance22.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance22.BackColor2 = System.Drawing.Color.White
        Appearance22.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.ForeColor = System.Drawing.Color.White
        Me.UltraButton1.HotTrackAppearance = Appearance22
        Me.UltraButton1.Location = New System.Drawing.Point(199, 15)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(48, 45)
        Me.UltraButton1.TabIndex = 1215
        Me.UltraButton1.Text = "Exit"
        Me.UltraButton1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 73)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'btnImport
        '
        Appearance48.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance48.BackColor2 = System.Drawing.Color.White
        Appearance48.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance48.BorderColor = System.Drawing.Color.Silver
        Appearance48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance48.TextVAlignAsString = "Bottom"
        Me.btnImport.Appearance = Appearance48
        Me.btnImport.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnImport.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnImport.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance60.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance60.BackColor2 = System.Drawing.Color.White
        Appearance60.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance60.BorderColor = System.Drawing.Color.Silver
        Appearance60.ForeColor = System.Drawing.Color.White
        Appearance60.TextVAlignAsString = "Bottom"
        Me.btnImport.HotTrackAppearance = Appearance60
        Me.btnImport.Location = New System.Drawing.Point(332, 9)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(74, 46)
        Me.btnImport.TabIndex = 1086
        Me.btnImport.Text = "IMPORT"
        Me.btnImport.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnGallery
        '
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance71.BackColor2 = System.Drawing.Color.White
        Appearance71.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance71.BorderColor = System.Drawing.Color.Silver
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance71.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance71.ImageVAlign = Infragistics.Win.VAlign.Bottom
        Appearance71.TextVAlignAsString = "Bottom"
        Me.btnGallery.Appearance = Appearance71
        Me.btnGallery.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Office2007RibbonButton
        Me.btnGallery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGallery.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.White
        Appearance9.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.ForeColor = System.Drawing.Color.White
        Appearance9.TextVAlignAsString = "Bottom"
        Me.btnGallery.HotTrackAppearance = Appearance9
        Me.btnGallery.Location = New System.Drawing.Point(238, 9)
        Me.btnGallery.Name = "btnGallery"
        Me.btnGallery.Size = New System.Drawing.Size(84, 46)
        Me.btnGallery.TabIndex = 1157
        Me.btnGallery.Text = "MEDIA CENTRE"
        Me.btnGallery.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Panel14.Controls.Add(Me.lblTitle)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.Location = New System.Drawing.Point(0, 73)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1165, 28)
        Me.Panel14.TabIndex = 1158
        '
        'lblTitle
        '
        Appearance10.ForeColor = System.Drawing.Color.Azure
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance10
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(793, 28)
        Me.lblTitle.TabIndex = 1160
        Me.lblTitle.Text = "Media management"
        Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTabControl1
        '
        Appearance24.BackColor = System.Drawing.Color.Azure
        Me.UltraTabControl1.Appearance = Appearance24
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 101)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1165, 674)
        Me.UltraTabControl1.Style = Infragistics.Win.UltraWinTabControl.UltraTabControlStyle.VisualStudio2005
        Me.UltraTabControl1.TabIndex = 3
        UltraTab10.Key = "gallery"
        UltraTab10.TabPage = Me.UltraTabPageControl1
        UltraTab10.Text = "tab1"
        UltraTab11.Key = "import"
        UltraTab11.TabPage = Me.UltraTabPageControl2
        UltraTab11.Text = "tab2"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab10, UltraTab11})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1165, 674)
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     ID, caption, comment, date_of_media, category, milestone, photographer" & _
            ", tag, path, date_added, album, media_type" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblGallery"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"), New System.Data.OleDb.OleDbParameter("caption", System.Data.OleDb.OleDbType.VarWChar, 0, "caption"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("date_of_media", System.Data.OleDb.OleDbType.[Date], 0, "date_of_media"), New System.Data.OleDb.OleDbParameter("category", System.Data.OleDb.OleDbType.VarWChar, 0, "category"), New System.Data.OleDb.OleDbParameter("milestone", System.Data.OleDb.OleDbType.VarWChar, 0, "milestone"), New System.Data.OleDb.OleDbParameter("photographer", System.Data.OleDb.OleDbType.VarWChar, 0, "photographer"), New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag"), New System.Data.OleDb.OleDbParameter("path", System.Data.OleDb.OleDbType.VarWChar, 0, "path"), New System.Data.OleDb.OleDbParameter("date_added", System.Data.OleDb.OleDbType.[Date], 0, "date_added"), New System.Data.OleDb.OleDbParameter("album", System.Data.OleDb.OleDbType.[Integer], 0, "album"), New System.Data.OleDb.OleDbParameter("media_type", System.Data.OleDb.OleDbType.VarWChar, 0, "media_type")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("ID", System.Data.OleDb.OleDbType.[Integer], 0, "ID"), New System.Data.OleDb.OleDbParameter("caption", System.Data.OleDb.OleDbType.VarWChar, 0, "caption"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("date_of_media", System.Data.OleDb.OleDbType.[Date], 0, "date_of_media"), New System.Data.OleDb.OleDbParameter("category", System.Data.OleDb.OleDbType.VarWChar, 0, "category"), New System.Data.OleDb.OleDbParameter("milestone", System.Data.OleDb.OleDbType.VarWChar, 0, "milestone"), New System.Data.OleDb.OleDbParameter("photographer", System.Data.OleDb.OleDbType.VarWChar, 0, "photographer"), New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag"), New System.Data.OleDb.OleDbParameter("path", System.Data.OleDb.OleDbType.VarWChar, 0, "path"), New System.Data.OleDb.OleDbParameter("date_added", System.Data.OleDb.OleDbType.[Date], 0, "date_added"), New System.Data.OleDb.OleDbParameter("album", System.Data.OleDb.OleDbType.[Integer], 0, "album"), New System.Data.OleDb.OleDbParameter("media_type", System.Data.OleDb.OleDbType.VarWChar, 0, "media_type"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_caption", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "caption", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_caption", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "caption", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_of_media", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_of_media", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_of_media", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_of_media", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_milestone", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "milestone", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_milestone", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "milestone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_photographer", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "photographer", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_photographer", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "photographer", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tag", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_path", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "path", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_path", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "path", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_added", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_added", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "album", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "album", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_media_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "media_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_media_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "media_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_caption", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "caption", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_caption", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "caption", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_of_media", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_of_media", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_of_media", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_of_media", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_category", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_category", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "category", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_milestone", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "milestone", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_milestone", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "milestone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_photographer", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "photographer", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_photographer", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "photographer", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tag", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_path", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "path", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_path", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "path", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_added", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_added", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "album", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_album", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "album", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_media_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "media_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_media_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "media_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daGallery
        '
        Me.daGallery.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daGallery.InsertCommand = Me.OleDbInsertCommand1
        Me.daGallery.SelectCommand = Me.OleDbSelectCommand1
        Me.daGallery.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblGallery", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("caption", "caption"), New System.Data.Common.DataColumnMapping("comment", "comment"), New System.Data.Common.DataColumnMapping("date_of_media", "date_of_media"), New System.Data.Common.DataColumnMapping("category", "category"), New System.Data.Common.DataColumnMapping("milestone", "milestone"), New System.Data.Common.DataColumnMapping("photographer", "photographer"), New System.Data.Common.DataColumnMapping("tag", "tag"), New System.Data.Common.DataColumnMapping("path", "path"), New System.Data.Common.DataColumnMapping("date_added", "date_added"), New System.Data.Common.DataColumnMapping("album", "album"), New System.Data.Common.DataColumnMapping("media_type", "media_type")})})
        Me.daGallery.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'UltraTabSharedControlsPage2
        '
        Me.UltraTabSharedControlsPage2.Location = New System.Drawing.Point(2, 21)
        Me.UltraTabSharedControlsPage2.Name = "UltraTabSharedControlsPage2"
        Me.UltraTabSharedControlsPage2.Size = New System.Drawing.Size(490, 381)
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     tblAlbum.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblAlbum" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY item"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO `tblAlbum` (`item`, `item_type`, `file_ref`, `comment`, `comment_2`, " & _
            "`album_date`, `date_added`, `location`) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("item", System.Data.OleDb.OleDbType.VarWChar, 0, "item"), New System.Data.OleDb.OleDbParameter("item_type", System.Data.OleDb.OleDbType.VarWChar, 0, "item_type"), New System.Data.OleDb.OleDbParameter("file_ref", System.Data.OleDb.OleDbType.VarWChar, 0, "file_ref"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("comment_2", System.Data.OleDb.OleDbType.VarWChar, 0, "comment_2"), New System.Data.OleDb.OleDbParameter("album_date", System.Data.OleDb.OleDbType.[Date], 0, "album_date"), New System.Data.OleDb.OleDbParameter("date_added", System.Data.OleDb.OleDbType.[Date], 0, "date_added"), New System.Data.OleDb.OleDbParameter("location", System.Data.OleDb.OleDbType.VarWChar, 0, "location")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("item", System.Data.OleDb.OleDbType.VarWChar, 0, "item"), New System.Data.OleDb.OleDbParameter("item_type", System.Data.OleDb.OleDbType.VarWChar, 0, "item_type"), New System.Data.OleDb.OleDbParameter("file_ref", System.Data.OleDb.OleDbType.VarWChar, 0, "file_ref"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("comment_2", System.Data.OleDb.OleDbType.VarWChar, 0, "comment_2"), New System.Data.OleDb.OleDbParameter("album_date", System.Data.OleDb.OleDbType.[Date], 0, "album_date"), New System.Data.OleDb.OleDbParameter("date_added", System.Data.OleDb.OleDbType.[Date], 0, "date_added"), New System.Data.OleDb.OleDbParameter("location", System.Data.OleDb.OleDbType.VarWChar, 0, "location"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_item", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "item", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_item", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "item", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_item_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "item_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_item_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "item_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_file_ref", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "file_ref", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_file_ref", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "file_ref", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment_2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment_2", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment_2", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment_2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_album_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "album_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_album_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "album_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_added", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_added", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_location", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "location", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_location", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "location", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_item", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "item", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_item", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "item", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_item_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "item_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_item_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "item_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_file_ref", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "file_ref", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_file_ref", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "file_ref", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment_2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment_2", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment_2", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment_2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_album_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "album_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_album_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "album_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_added", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_added", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_added", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_location", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "location", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_location", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "location", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daAlbum
        '
        Me.daAlbum.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daAlbum.InsertCommand = Me.OleDbInsertCommand2
        Me.daAlbum.SelectCommand = Me.OleDbSelectCommand2
        Me.daAlbum.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblAlbum", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("item", "item"), New System.Data.Common.DataColumnMapping("item_type", "item_type"), New System.Data.Common.DataColumnMapping("file_ref", "file_ref"), New System.Data.Common.DataColumnMapping("comment", "comment"), New System.Data.Common.DataColumnMapping("comment_2", "comment_2"), New System.Data.Common.DataColumnMapping("album_date", "album_date"), New System.Data.Common.DataColumnMapping("date_added", "date_added"), New System.Data.Common.DataColumnMapping("location", "location")})})
        Me.daAlbum.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT     tblMediaType.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMediaType"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO `tblMediaType` (`extension`, `file_type`) VALUES (?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("extension", System.Data.OleDb.OleDbType.VarWChar, 0, "extension"), New System.Data.OleDb.OleDbParameter("file_type", System.Data.OleDb.OleDbType.VarWChar, 0, "file_type")})
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE `tblMediaType` SET `extension` = ?, `file_type` = ? WHERE ((`extension` = " & _
            "?) AND (`file_type` = ?))"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("extension", System.Data.OleDb.OleDbType.VarWChar, 0, "extension"), New System.Data.OleDb.OleDbParameter("file_type", System.Data.OleDb.OleDbType.VarWChar, 0, "file_type"), New System.Data.OleDb.OleDbParameter("Original_extension", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "extension", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_file_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "file_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM `tblMediaType` WHERE ((`extension` = ?) AND (`file_type` = ?))"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_extension", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "extension", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_file_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "file_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daMediaType
        '
        Me.daMediaType.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daMediaType.InsertCommand = Me.OleDbInsertCommand3
        Me.daMediaType.SelectCommand = Me.OleDbSelectCommand3
        Me.daMediaType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMediaType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("extension", "extension"), New System.Data.Common.DataColumnMapping("file_type", "file_type")})})
        Me.daMediaType.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'dbDeleteGallery
        '
        Me.dbDeleteGallery.Connection = Me.OleDbConnection1
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT     tblMediaTag.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMediaTag"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO `tblMediaTag` (`gallery_id`, `tag`) VALUES (?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("gallery_id", System.Data.OleDb.OleDbType.[Integer], 0, "gallery_id"), New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag")})
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE `tblMediaTag` SET `gallery_id` = ?, `tag` = ? WHERE ((`ID` = ?) AND ((? = " & _
            "1 AND `gallery_id` IS NULL) OR (`gallery_id` = ?)) AND ((? = 1 AND `tag` IS NULL)" & _
            " OR (`tag` = ?)))"
        Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("gallery_id", System.Data.OleDb.OleDbType.[Integer], 0, "gallery_id"), New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_gallery_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "gallery_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_gallery_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gallery_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tag", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM `tblMediaTag` WHERE ((`ID` = ?) AND ((? = 1 AND `gallery_id` IS NULL)" & _
            " OR (`gallery_id` = ?)) AND ((? = 1 AND `tag` IS NULL) OR (`tag` = ?)))"
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_gallery_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "gallery_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_gallery_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "gallery_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_tag", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daMediaTag
        '
        Me.daMediaTag.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daMediaTag.InsertCommand = Me.OleDbInsertCommand4
        Me.daMediaTag.SelectCommand = Me.OleDbSelectCommand4
        Me.daMediaTag.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMediaTag", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("gallery_id", "gallery_id"), New System.Data.Common.DataColumnMapping("tag", "tag")})})
        Me.daMediaTag.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbSelectCommand5
        '
        Me.OleDbSelectCommand5.CommandText = "SELECT     tblTag.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblTag"
        Me.OleDbSelectCommand5.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand5
        '
        Me.OleDbInsertCommand5.CommandText = "INSERT INTO `tblTag` (`tag`) VALUES (?)"
        Me.OleDbInsertCommand5.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag")})
        '
        'OleDbUpdateCommand5
        '
        Me.OleDbUpdateCommand5.CommandText = "UPDATE `tblTag` SET `tag` = ? WHERE ((`tag` = ?))"
        Me.OleDbUpdateCommand5.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("tag", System.Data.OleDb.OleDbType.VarWChar, 0, "tag"), New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand5
        '
        Me.OleDbDeleteCommand5.CommandText = "DELETE FROM `tblTag` WHERE ((`tag` = ?))"
        Me.OleDbDeleteCommand5.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand5.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_tag", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "tag", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daTags
        '
        Me.daTags.DeleteCommand = Me.OleDbDeleteCommand5
        Me.daTags.InsertCommand = Me.OleDbInsertCommand5
        Me.daTags.SelectCommand = Me.OleDbSelectCommand5
        Me.daTags.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTag", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("tag", "tag")})})
        Me.daTags.UpdateCommand = Me.OleDbUpdateCommand5
        '
        'DsAlbum1
        '
        Me.DsAlbum1.DataSetName = "dsAlbum"
        Me.DsAlbum1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMediaType1
        '
        Me.DsMediaType1.DataSetName = "dsMediaType"
        Me.DsMediaType1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGallery1
        '
        Me.DsGallery1.DataSetName = "dsGallery"
        Me.DsGallery1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGallery2
        '
        Me.DsGallery2.DataSetName = "dsGallery"
        Me.DsGallery2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMediaTag1
        '
        Me.DsMediaTag1.DataSetName = "dsMediaTag"
        Me.DsMediaTag1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmGallery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(1165, 775)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.Panel13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmGallery"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Media Centre"
        Me.UltraTabPageControl3.ResumeLayout(False)
        Me.UltraTabPageControl3.PerformLayout()
        CType(Me.DsGallery3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceAlbum2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl5.ResumeLayout(False)
        CType(Me.ugTags, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTags1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl4.ResumeLayout(False)
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.ugTagSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTags2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCaption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCommentSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.uceFileType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceAlbum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucRecentlyAdded, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.acVids, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UpPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.UltraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.DsAlbum1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMediaType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGallery1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGallery2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMediaTag1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
