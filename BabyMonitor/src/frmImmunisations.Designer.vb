<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmImmunisations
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
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmImmunisations))
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton2 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.uccDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.DsImmunisation1 = New BabyMonitor.dsImmunisation
        Me.txtComment = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daImmunisation = New System.Data.OleDb.OleDbDataAdapter
        Me.txtAgeDue = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraCalendarCombo1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsImmunisation1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.txtAgeDue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraCalendarCombo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel48
        '
        Appearance1.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance1.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance1.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel48.Appearance = Appearance1
        Me.UltraLabel48.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel48.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel48.Location = New System.Drawing.Point(10, 117)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(71, 24)
        Me.UltraLabel48.TabIndex = 1153
        Me.UltraLabel48.Text = "Age due"
        Me.UltraLabel48.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance2.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance2.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = Appearance2
        Me.btnCancel.Location = New System.Drawing.Point(170, 390)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 1151
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance3.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance3.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance3
        Me.btnSave.Location = New System.Drawing.Point(84, 390)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(72, 24)
        Me.btnSave.TabIndex = 1150
        Me.btnSave.Text = "Save"
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'uccDate
        '
        Appearance4.TextHAlign = Infragistics.Win.HAlign.Center
        Me.uccDate.Appearance = Appearance4
        Me.uccDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccDate.BorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.uccDate.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.uccDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsImmunisation1, "tblImmunisation.date_due", True))
        Me.uccDate.DateButtons.Add(DateButton1)
        Me.uccDate.Format = "D"
        Me.uccDate.Location = New System.Drawing.Point(83, 235)
        Me.uccDate.Name = "uccDate"
        Me.uccDate.NonAutoSizeHeight = 21
        Me.uccDate.Size = New System.Drawing.Size(124, 21)
        Me.uccDate.TabIndex = 1137
        Me.uccDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.uccDate.Value = New Date(2008, 8, 30, 0, 0, 0, 0)
        '
        'DsImmunisation1
        '
        Me.DsImmunisation1.DataSetName = "dsImmunisation"
        Me.DsImmunisation1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtComment
        '
        Me.txtComment.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsImmunisation1, "tblImmunisation.comments", True))
        Me.txtComment.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtComment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment.Location = New System.Drawing.Point(82, 312)
        Me.txtComment.MaxLength = 255
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(349, 59)
        Me.txtComment.TabIndex = 1141
        Me.txtComment.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel8
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance5.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance5.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel8.Appearance = Appearance5
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(6, 377)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel8.TabIndex = 1148
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel34
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance6.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance6.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel34.Appearance = Appearance6
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(7, 261)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel34.TabIndex = 1145
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel5
        '
        Appearance7.ForeColor = System.Drawing.Color.DimGray
        Appearance7.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance7.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel5.Appearance = Appearance7
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(6, 305)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel5.TabIndex = 1144
        Me.UltraLabel5.Text = "Comment :"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance8.ForeColor = System.Drawing.Color.DimGray
        Appearance8.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance8.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(7, 232)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(61, 24)
        Me.UltraLabel10.TabIndex = 1142
        Me.UltraLabel10.Text = "Date due "
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Lavender
        Me.Panel13.Controls.Add(Me.Panel1)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(451, 102)
        Me.Panel13.TabIndex = 1227
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.UltraButton10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(451, 71)
        Me.Panel1.TabIndex = 1217
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.BabyMonitor.My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 71)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'UltraButton10
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.White
        Appearance9.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.ForeColor = System.Drawing.Color.Black
        Appearance9.TextVAlign = Infragistics.Win.VAlign.Bottom
        Me.UltraButton10.Appearance = Appearance9
        Me.UltraButton10.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Dock = System.Windows.Forms.DockStyle.Right
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance20.BackGradientStyle = CType(15, Infragistics.Win.GradientStyle)
        Me.UltraButton10.HotTrackAppearance = Appearance20
        Me.UltraButton10.Location = New System.Drawing.Point(403, 0)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 71)
        Me.UltraButton10.TabIndex = 1215
        Me.UltraButton10.Text = "Exit"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Panel14.Controls.Add(Me.lblTitle)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.Location = New System.Drawing.Point(0, 73)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(451, 29)
        Me.Panel14.TabIndex = 1158
        '
        'lblTitle
        '
        Appearance21.ForeColor = System.Drawing.Color.Azure
        Appearance21.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance21.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.lblTitle.Appearance = Appearance21
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(430, 24)
        Me.lblTitle.TabIndex = 1160
        Me.lblTitle.Text = "Amend or create immunisation records"
        Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     tblImmunisation.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblImmunisation"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblImmunisation` (`age_due`, `description`, `date_due`, `date_give" & _
            "n`, `comments`) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("age_due", System.Data.OleDb.OleDbType.VarWChar, 0, "age_due"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.LongVarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("date_due", System.Data.OleDb.OleDbType.[Date], 0, "date_due"), New System.Data.OleDb.OleDbParameter("date_given", System.Data.OleDb.OleDbType.[Date], 0, "date_given"), New System.Data.OleDb.OleDbParameter("comments", System.Data.OleDb.OleDbType.LongVarWChar, 0, "comments")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("age_due", System.Data.OleDb.OleDbType.VarWChar, 0, "age_due"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.LongVarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("date_due", System.Data.OleDb.OleDbType.[Date], 0, "date_due"), New System.Data.OleDb.OleDbParameter("date_given", System.Data.OleDb.OleDbType.[Date], 0, "date_given"), New System.Data.OleDb.OleDbParameter("comments", System.Data.OleDb.OleDbType.LongVarWChar, 0, "comments"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_age_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_age_due", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_due", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_given", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_given", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_age_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_age_due", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_due", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_given", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_given", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daImmunisation
        '
        Me.daImmunisation.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daImmunisation.InsertCommand = Me.OleDbInsertCommand1
        Me.daImmunisation.SelectCommand = Me.OleDbSelectCommand1
        Me.daImmunisation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblImmunisation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("age_due", "age_due"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("date_due", "date_due"), New System.Data.Common.DataColumnMapping("date_given", "date_given"), New System.Data.Common.DataColumnMapping("comments", "comments")})})
        Me.daImmunisation.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'txtAgeDue
        '
        Me.txtAgeDue.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsImmunisation1, "tblImmunisation.age_due", True))
        Me.txtAgeDue.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtAgeDue.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAgeDue.Location = New System.Drawing.Point(84, 121)
        Me.txtAgeDue.MaxLength = 255
        Me.txtAgeDue.Name = "txtAgeDue"
        Me.txtAgeDue.Size = New System.Drawing.Size(349, 21)
        Me.txtAgeDue.TabIndex = 1228
        Me.txtAgeDue.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel2
        '
        Appearance10.ForeColor = System.Drawing.Color.DimGray
        Appearance10.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance10.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel2.Appearance = Appearance10
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(7, 153)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel2.TabIndex = 1229
        Me.UltraLabel2.Text = "Description"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsImmunisation1, "tblImmunisation.description", True))
        Me.UltraTextEditor2.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(83, 159)
        Me.UltraTextEditor2.MaxLength = 255
        Me.UltraTextEditor2.Multiline = True
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(349, 59)
        Me.UltraTextEditor2.TabIndex = 1230
        Me.UltraTextEditor2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel3
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance11.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance11.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel3.Appearance = Appearance11
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(11, 222)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel3.TabIndex = 1231
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraCalendarCombo1
        '
        Appearance12.TextHAlign = Infragistics.Win.HAlign.Center
        Me.UltraCalendarCombo1.Appearance = Appearance12
        Me.UltraCalendarCombo1.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCalendarCombo1.BorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.UltraCalendarCombo1.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.UltraCalendarCombo1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsImmunisation1, "tblImmunisation.date_given", True))
        Me.UltraCalendarCombo1.DateButtons.Add(DateButton2)
        Me.UltraCalendarCombo1.Format = "D"
        Me.UltraCalendarCombo1.Location = New System.Drawing.Point(82, 273)
        Me.UltraCalendarCombo1.Name = "UltraCalendarCombo1"
        Me.UltraCalendarCombo1.NonAutoSizeHeight = 21
        Me.UltraCalendarCombo1.Size = New System.Drawing.Size(124, 21)
        Me.UltraCalendarCombo1.TabIndex = 1232
        Me.UltraCalendarCombo1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraCalendarCombo1.Value = New Date(2008, 8, 30, 0, 0, 0, 0)
        '
        'UltraLabel4
        '
        Appearance13.BackColor = System.Drawing.Color.White
        Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance13.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance13.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel4.Appearance = Appearance13
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(6, 299)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel4.TabIndex = 1234
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel6
        '
        Appearance14.ForeColor = System.Drawing.Color.DimGray
        Appearance14.TextHAlign = Infragistics.Win.HAlign.Left
        Appearance14.TextVAlign = Infragistics.Win.VAlign.Middle
        Me.UltraLabel6.Appearance = Appearance14
        Me.UltraLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(6, 270)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(72, 24)
        Me.UltraLabel6.TabIndex = 1233
        Me.UltraLabel6.Text = "Date given"
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmImmunisations
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(451, 425)
        Me.Controls.Add(Me.UltraCalendarCombo1)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.UltraTextEditor2)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.txtAgeDue)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.UltraLabel48)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.uccDate)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmImmunisations"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImmunisation1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.txtAgeDue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraCalendarCombo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel48 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents uccDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents txtComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daImmunisation As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsImmunisation1 As BabyMonitor.dsImmunisation
    Friend WithEvents txtAgeDue As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraCalendarCombo1 As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
End Class
