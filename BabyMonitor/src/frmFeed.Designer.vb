<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFeed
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton21 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFeed))
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem5 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem6 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem7 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem8 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txtComment = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.lblFeedVariant = New Infragistics.Win.Misc.UltraLabel
        Me.uccDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.uneAmount = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.uneHour = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.uneMin = New Infragistics.Win.UltraWinEditors.UltraNumericEditor
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.daBabyFeed = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel48 = New Infragistics.Win.Misc.UltraLabel
        Me.daMyDetails = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.uceFeedChoose = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel
        Me.ucesolid = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daSolids = New System.Data.OleDb.OleDbDataAdapter
        Me.DsBabyFeed1 = New BabyMonitor.dsBabyFeed
        Me.DsSolidMini1 = New BabyMonitor.dsSolidMini
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneHour, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uneMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceFeedChoose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel14.SuspendLayout()
        CType(Me.ucesolid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsBabyFeed1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSolidMini1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraLabel10
        '
        Appearance16.ForeColor = System.Drawing.Color.DimGray
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance16
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(11, 155)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(50, 24)
        Me.UltraLabel10.TabIndex = 1115
        Me.UltraLabel10.Text = "Date :"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel4
        '
        Appearance6.ForeColor = System.Drawing.Color.DimGray
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance6
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(11, 191)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel4.TabIndex = 1117
        Me.UltraLabel4.Text = "Time :"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel5
        '
        Appearance5.ForeColor = System.Drawing.Color.DimGray
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance5
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(11, 284)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel5.TabIndex = 1118
        Me.UltraLabel5.Text = "Comment :"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel8
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance7
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(11, 356)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel8.TabIndex = 1122
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtComment
        '
        Me.txtComment.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtComment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment.Location = New System.Drawing.Point(87, 291)
        Me.txtComment.MaxLength = 255
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(349, 59)
        Me.txtComment.TabIndex = 7
        Me.txtComment.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblFeedVariant
        '
        Appearance17.ForeColor = System.Drawing.Color.DimGray
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblFeedVariant.Appearance = Appearance17
        Me.lblFeedVariant.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedVariant.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFeedVariant.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFeedVariant.Location = New System.Drawing.Point(11, 225)
        Me.lblFeedVariant.Name = "lblFeedVariant"
        Me.lblFeedVariant.Size = New System.Drawing.Size(55, 24)
        Me.lblFeedVariant.TabIndex = 1124
        Me.lblFeedVariant.Text = "Amount :"
        Me.lblFeedVariant.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblFeedVariant.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'uccDate
        '
        Appearance3.TextHAlignAsString = "Center"
        Me.uccDate.Appearance = Appearance3
        Me.uccDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.WindowsVista
        Me.uccDate.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaToolbarButton
        Me.uccDate.DateButtons.Add(DateButton21)
        Me.uccDate.Format = "D"
        Me.uccDate.Location = New System.Drawing.Point(87, 158)
        Me.uccDate.Name = "uccDate"
        Me.uccDate.NonAutoSizeHeight = 21
        Me.uccDate.Size = New System.Drawing.Size(124, 21)
        Me.uccDate.TabIndex = 1
        Me.uccDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.uccDate.Value = New Date(2008, 8, 30, 0, 0, 0, 0)
        '
        'uneAmount
        '
        Me.uneAmount.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.uneAmount.FormatString = "0"
        Me.uneAmount.Location = New System.Drawing.Point(87, 228)
        Me.uneAmount.Name = "uneAmount"
        Me.uneAmount.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneAmount.Size = New System.Drawing.Size(57, 21)
        Me.uneAmount.TabIndex = 5
        Me.uneAmount.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'uneHour
        '
        Appearance11.TextHAlignAsString = "Left"
        Me.uneHour.Appearance = Appearance11
        Me.uneHour.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.uneHour.FormatString = "00"
        Me.uneHour.Location = New System.Drawing.Point(88, 191)
        Me.uneHour.MaxValue = 23
        Me.uneHour.MinValue = 0
        Me.uneHour.Name = "uneHour"
        Me.uneHour.NullText = "0"
        Me.uneHour.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneHour.Size = New System.Drawing.Size(43, 21)
        Me.uneHour.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.uneHour.SpinIncrement = 1
        Me.uneHour.TabIndex = 2
        Me.uneHour.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'uneMin
        '
        Appearance1.TextHAlignAsString = "Left"
        Me.uneMin.Appearance = Appearance1
        Me.uneMin.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.uneMin.FormatString = "00"
        Me.uneMin.Location = New System.Drawing.Point(137, 191)
        Me.uneMin.MaskClipMode = Infragistics.Win.UltraWinMaskedEdit.MaskMode.Raw
        Me.uneMin.MaxValue = 59
        Me.uneMin.MinValue = 0
        Me.uneMin.Name = "uneMin"
        Me.uneMin.NullText = "0"
        Me.uneMin.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.uneMin.Size = New System.Drawing.Size(43, 21)
        Me.uneMin.SpinButtonDisplayStyle = Infragistics.Win.ButtonDisplayStyle.Always
        Me.uneMin.SpinIncrement = 1
        Me.uneMin.TabIndex = 3
        Me.uneMin.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = resources.GetString("OleDbConnection1.ConnectionString")
        '
        'daBabyFeed
        '
        Me.daBabyFeed.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daBabyFeed.InsertCommand = Me.OleDbInsertCommand1
        Me.daBabyFeed.SelectCommand = Me.OleDbSelectCommand1
        Me.daBabyFeed.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblBaby", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("amount", "amount"), New System.Data.Common.DataColumnMapping("candour_after", "candour_after"), New System.Data.Common.DataColumnMapping("candour_before", "candour_before"), New System.Data.Common.DataColumnMapping("feed_time", "feed_time"), New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("feed_day", "feed_day"), New System.Data.Common.DataColumnMapping("wet", "wet"), New System.Data.Common.DataColumnMapping("dirty", "dirty"), New System.Data.Common.DataColumnMapping("time_from_last_feed", "time_from_last_feed"), New System.Data.Common.DataColumnMapping("feed_type", "feed_type"), New System.Data.Common.DataColumnMapping("breast", "breast"), New System.Data.Common.DataColumnMapping("solid_name", "solid_name"), New System.Data.Common.DataColumnMapping("solid_hit", "solid_hit")})})
        Me.daBabyFeed.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("IsNull_amount", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_amount", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_after", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_before", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_day", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_wet", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_wet", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dirty", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dirty", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_breast", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_breast", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_hit", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("amount", System.Data.OleDb.OleDbType.[Double], 0, "amount"), New System.Data.OleDb.OleDbParameter("candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_after"), New System.Data.OleDb.OleDbParameter("candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_before"), New System.Data.OleDb.OleDbParameter("feed_time", System.Data.OleDb.OleDbType.[Date], 0, "feed_time"), New System.Data.OleDb.OleDbParameter("feed_day", System.Data.OleDb.OleDbType.[Date], 0, "feed_day"), New System.Data.OleDb.OleDbParameter("wet", System.Data.OleDb.OleDbType.VarWChar, 0, "wet"), New System.Data.OleDb.OleDbParameter("dirty", System.Data.OleDb.OleDbType.VarWChar, 0, "dirty"), New System.Data.OleDb.OleDbParameter("time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, "time_from_last_feed"), New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type"), New System.Data.OleDb.OleDbParameter("breast", System.Data.OleDb.OleDbType.VarWChar, 0, "breast"), New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name"), New System.Data.OleDb.OleDbParameter("solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_hit")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     amount, candour_after, candour_before, feed_time, ID, feed_day, wet," & _
            " dirty, time_from_last_feed, feed_type, breast, solid_name, solid_hit" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblBaby" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER " & _
            "BY feed_time"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("amount", System.Data.OleDb.OleDbType.[Double], 0, "amount"), New System.Data.OleDb.OleDbParameter("candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_after"), New System.Data.OleDb.OleDbParameter("candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_before"), New System.Data.OleDb.OleDbParameter("feed_time", System.Data.OleDb.OleDbType.[Date], 0, "feed_time"), New System.Data.OleDb.OleDbParameter("feed_day", System.Data.OleDb.OleDbType.[Date], 0, "feed_day"), New System.Data.OleDb.OleDbParameter("wet", System.Data.OleDb.OleDbType.VarWChar, 0, "wet"), New System.Data.OleDb.OleDbParameter("dirty", System.Data.OleDb.OleDbType.VarWChar, 0, "dirty"), New System.Data.OleDb.OleDbParameter("time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, "time_from_last_feed"), New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type"), New System.Data.OleDb.OleDbParameter("breast", System.Data.OleDb.OleDbType.VarWChar, 0, "breast"), New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name"), New System.Data.OleDb.OleDbParameter("solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_hit"), New System.Data.OleDb.OleDbParameter("IsNull_amount", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_amount", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_after", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_before", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_day", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_wet", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_wet", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dirty", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dirty", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_breast", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_breast", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_hit", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, Nothing)})
        '
        'btnSave
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance4.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance4.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance4
        Me.btnSave.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Location = New System.Drawing.Point(88, 369)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(72, 24)
        Me.btnSave.TabIndex = 8
        Me.btnSave.Text = "Save"
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCancel
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance9.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance9.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = Appearance9
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.Location = New System.Drawing.Point(190, 369)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel1
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance8
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(464, 1)
        Me.UltraLabel1.TabIndex = 1127
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel48
        '
        Appearance10.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel48.Appearance = Appearance10
        Me.UltraLabel48.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel48.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel48.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel48.Location = New System.Drawing.Point(12, 124)
        Me.UltraLabel48.Name = "UltraLabel48"
        Me.UltraLabel48.Size = New System.Drawing.Size(71, 24)
        Me.UltraLabel48.TabIndex = 1133
        Me.UltraLabel48.Text = "Feed type"
        Me.UltraLabel48.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel48.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'daMyDetails
        '
        Me.daMyDetails.SelectCommand = Me.OleDbCommand3
        Me.daMyDetails.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMyDetails", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("feed_type", "feed_type")})})
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT     feed_type" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMyDetails"
        Me.OleDbCommand3.Connection = Me.OleDbConnection1
        '
        'uceFeedChoose
        '
        Me.uceFeedChoose.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.uceFeedChoose.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem5.DataValue = "BreastL"
        ValueListItem5.DisplayText = "Breast (Left)"
        ValueListItem6.DataValue = "BreastR"
        ValueListItem6.DisplayText = "Breast (Right)"
        ValueListItem7.DataValue = "BottleB"
        ValueListItem7.DisplayText = "Bottle (Breastmilk)"
        ValueListItem8.DataValue = "BottleF"
        ValueListItem8.DisplayText = "Bottle (Formula)"
        Me.uceFeedChoose.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem5, ValueListItem6, ValueListItem7, ValueListItem8})
        Me.uceFeedChoose.Location = New System.Drawing.Point(86, 124)
        Me.uceFeedChoose.Name = "uceFeedChoose"
        Me.uceFeedChoose.Size = New System.Drawing.Size(160, 21)
        Me.uceFeedChoose.TabIndex = 1136
        Me.uceFeedChoose.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.UltraButton10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(464, 78)
        Me.Panel1.TabIndex = 1217
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 78)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'UltraButton10
        '
        Appearance2.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance2.BackColor2 = System.Drawing.Color.White
        Appearance2.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance2.BorderColor = System.Drawing.Color.Silver
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.TextVAlignAsString = "Bottom"
        Me.UltraButton10.Appearance = Appearance2
        Me.UltraButton10.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoftExtended
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance20.BackGradientStyle = CType(15, Infragistics.Win.GradientStyle)
        Me.UltraButton10.HotTrackAppearance = Appearance20
        Me.UltraButton10.Location = New System.Drawing.Point(406, 19)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 45)
        Me.UltraButton10.TabIndex = 1215
        Me.UltraButton10.Text = "Exit"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Panel14.Controls.Add(Me.lblTitle)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel14.Location = New System.Drawing.Point(0, 79)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(464, 29)
        Me.Panel14.TabIndex = 1218
        '
        'lblTitle
        '
        Appearance12.ForeColor = System.Drawing.Color.Azure
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance12
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(12, 3)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(430, 24)
        Me.lblTitle.TabIndex = 1160
        Me.lblTitle.Text = "Record / Edit Feed details"
        Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblTitle.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'ucesolid
        '
        Me.ucesolid.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.ucesolid.Location = New System.Drawing.Point(86, 260)
        Me.ucesolid.Name = "ucesolid"
        Me.ucesolid.Size = New System.Drawing.Size(353, 21)
        Me.ucesolid.TabIndex = 6
        Me.ucesolid.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel2
        '
        Appearance13.ForeColor = System.Drawing.Color.DarkSlateGray
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance13
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 260)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(71, 24)
        Me.UltraLabel2.TabIndex = 1219
        Me.UltraLabel2.Text = "Solids"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraLabel2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     ID, solid_name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblSolids"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO `tblSolids` (`solid_name`) VALUES (?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE `tblSolids` SET `solid_name` = ? WHERE ((`ID` = ?) AND ((? = 1 AND `solid_" & _
            "name` IS NULL) OR (`solid_name` = ?)))"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM `tblSolids` WHERE ((`ID` = ?) AND ((? = 1 AND `solid_name` IS NULL) O" & _
            "R (`solid_name` = ?)))"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daSolids
        '
        Me.daSolids.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daSolids.InsertCommand = Me.OleDbInsertCommand2
        Me.daSolids.SelectCommand = Me.OleDbSelectCommand2
        Me.daSolids.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblSolids", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("solid_name", "solid_name")})})
        Me.daSolids.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'DsBabyFeed1
        '
        Me.DsBabyFeed1.DataSetName = "dsBabyFeed"
        Me.DsBabyFeed1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsSolidMini1
        '
        Me.DsSolidMini1.DataSetName = "dsSolidMini"
        Me.DsSolidMini1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'frmFeed
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(464, 410)
        Me.Controls.Add(Me.ucesolid)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.uceFeedChoose)
        Me.Controls.Add(Me.UltraLabel48)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.uneMin)
        Me.Controls.Add(Me.uneHour)
        Me.Controls.Add(Me.uneAmount)
        Me.Controls.Add(Me.uccDate)
        Me.Controls.Add(Me.lblFeedVariant)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel10)
        Me.ForeColor = System.Drawing.Color.Olive
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFeed"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Feeding details"
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneHour, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uneMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceFeedChoose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        CType(Me.ucesolid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsBabyFeed1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSolidMini1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblFeedVariant As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents uneAmount As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents uneHour As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents uneMin As Infragistics.Win.UltraWinEditors.UltraNumericEditor
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents daBabyFeed As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsBabyFeed1 As BabyMonitor.dsBabyFeed
    Friend WithEvents UltraLabel48 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents daMyDetails As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents uceFeedChoose As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ucesolid As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daSolids As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsSolidMini1 As BabyMonitor.dsSolidMini
End Class
