Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Media
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem13 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem14 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab4 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab5 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab6 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab7 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'UltraLabel65
        '
        Me.UltraLabel65.Name = "UltraLabel65"
        Me.UltraLabel65.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel65.TabIndex = 1139
        Me.UltraLabel65.Text = "Mother :"
        Me.UltraLabel65.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel66
        '
        Appearance64.BackColor = System.Drawing.Color.DimGray
        Appearance64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance64.TextHAlignAsString = "Left"
        Appearance64.TextVAlignAsString = "Middle"
        Me.UltraLabel66.Appearance = Appearance64
        Me.UltraLabel66.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel66.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel66.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel66.Location = New System.Drawing.Point(12, 534)
        Me.UltraLabel66.Name = "UltraLabel66"
        Me.UltraLabel66.Size = New System.Drawing.Size(499, 1)
        Me.UltraLabel66.TabIndex = 1138
        Me.UltraLabel66.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraComboEditor3
        '
        Me.UltraComboEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.sex", True))
        Me.UltraComboEditor3.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        ValueListItem13.DataValue = "Male"
        ValueListItem14.DataValue = "Female"
        Me.UltraComboEditor3.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem13, ValueListItem14})
        Me.UltraComboEditor3.Location = New System.Drawing.Point(128, 196)
        Me.UltraComboEditor3.Name = "UltraComboEditor3"
        Me.UltraComboEditor3.Size = New System.Drawing.Size(146, 21)
        Me.UltraComboEditor3.TabIndex = 1137
        Me.UltraComboEditor3.Text = "Male"
        '
        'UltraCalendarCombo1
        '
        Me.UltraCalendarCombo1.BackColor = System.Drawing.SystemColors.Window
        Me.UltraCalendarCombo1.BorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.UltraCalendarCombo1.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.UltraCalendarCombo1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.date_of_birth", True))
        Me.UltraCalendarCombo1.DateButtons.Add(DateButton1)
        Me.UltraCalendarCombo1.Format = "f"
        Me.UltraCalendarCombo1.Location = New System.Drawing.Point(128, 169)
        Me.UltraCalendarCombo1.Name = "UltraCalendarCombo1"
        Me.UltraCalendarCombo1.NonAutoSizeHeight = 21
        Me.UltraCalendarCombo1.Size = New System.Drawing.Size(144, 21)
        Me.UltraCalendarCombo1.TabIndex = 1136
        Me.UltraCalendarCombo1.Value = New Date(2008, 8, 30, 0, 0, 0, 0)
        '
        'UltraTextEditor10
        '
        Me.UltraTextEditor10.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.hospital_born", True))
        Me.UltraTextEditor10.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor10.Location = New System.Drawing.Point(128, 223)
        Me.UltraTextEditor10.Name = "UltraTextEditor10"
        Me.UltraTextEditor10.Size = New System.Drawing.Size(383, 21)
        Me.UltraTextEditor10.TabIndex = 1135
        '
        'UltraTextEditor9
        '
        Me.UltraTextEditor9.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.surname", True))
        Me.UltraTextEditor9.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor9.Location = New System.Drawing.Point(128, 139)
        Me.UltraTextEditor9.Name = "UltraTextEditor9"
        Me.UltraTextEditor9.Size = New System.Drawing.Size(383, 21)
        Me.UltraTextEditor9.TabIndex = 1134
        '
        'UltraTextEditor8
        '
        Me.UltraTextEditor8.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.other_forenames", True))
        Me.UltraTextEditor8.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor8.Location = New System.Drawing.Point(128, 109)
        Me.UltraTextEditor8.Name = "UltraTextEditor8"
        Me.UltraTextEditor8.Size = New System.Drawing.Size(383, 21)
        Me.UltraTextEditor8.TabIndex = 1133
        '
        'UltraTextEditor7
        '
        Me.UltraTextEditor7.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsNyDetails1, "tblMyDetails.forename", True))
        Me.UltraTextEditor7.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor7.Location = New System.Drawing.Point(128, 79)
        Me.UltraTextEditor7.Name = "UltraTextEditor7"
        Me.UltraTextEditor7.Size = New System.Drawing.Size(383, 21)
        Me.UltraTextEditor7.TabIndex = 1132
        '
        'UltraLabel63
        '
        Appearance65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance65.TextHAlignAsString = "Left"
        Appearance65.TextVAlignAsString = "Middle"
        Me.UltraLabel63.Appearance = Appearance65
        Me.UltraLabel63.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel63.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel63.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel63.Location = New System.Drawing.Point(12, 196)
        Me.UltraLabel63.Name = "UltraLabel63"
        Me.UltraLabel63.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel63.TabIndex = 1131
        Me.UltraLabel63.Text = "Sex :"
        Me.UltraLabel63.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel62
        '
        Appearance66.ForeColor = System.Drawing.Color.DimGray
        Appearance66.TextHAlignAsString = "Left"
        Appearance66.TextVAlignAsString = "Middle"
        Me.UltraLabel62.Appearance = Appearance66
        Me.UltraLabel62.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel62.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel62.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel62.Location = New System.Drawing.Point(12, 18)
        Me.UltraLabel62.Name = "UltraLabel62"
        Me.UltraLabel62.Size = New System.Drawing.Size(470, 24)
        Me.UltraLabel62.TabIndex = 1130
        Me.UltraLabel62.Text = "MY DETAILS"
        Me.UltraLabel62.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel61
        '
        Appearance67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance67.TextHAlignAsString = "Left"
        Appearance67.TextVAlignAsString = "Middle"
        Me.UltraLabel61.Appearance = Appearance67
        Me.UltraLabel61.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel61.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel61.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel61.Location = New System.Drawing.Point(12, 223)
        Me.UltraLabel61.Name = "UltraLabel61"
        Me.UltraLabel61.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel61.TabIndex = 1129
        Me.UltraLabel61.Text = "Hospital :"
        Me.UltraLabel61.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel60
        '
        Appearance68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance68.TextHAlignAsString = "Left"
        Appearance68.TextVAlignAsString = "Middle"
        Me.UltraLabel60.Appearance = Appearance68
        Me.UltraLabel60.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel60.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel60.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel60.Location = New System.Drawing.Point(12, 169)
        Me.UltraLabel60.Name = "UltraLabel60"
        Me.UltraLabel60.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel60.TabIndex = 1128
        Me.UltraLabel60.Text = "Date of birth :"
        Me.UltraLabel60.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel59
        '
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance69.TextHAlignAsString = "Left"
        Appearance69.TextVAlignAsString = "Middle"
        Me.UltraLabel59.Appearance = Appearance69
        Me.UltraLabel59.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel59.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel59.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel59.Location = New System.Drawing.Point(12, 139)
        Me.UltraLabel59.Name = "UltraLabel59"
        Me.UltraLabel59.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel59.TabIndex = 1127
        Me.UltraLabel59.Text = "Surname :"
        Me.UltraLabel59.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel58
        '
        Appearance70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance70.TextHAlignAsString = "Left"
        Appearance70.TextVAlignAsString = "Middle"
        Me.UltraLabel58.Appearance = Appearance70
        Me.UltraLabel58.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel58.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel58.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel58.Location = New System.Drawing.Point(12, 109)
        Me.UltraLabel58.Name = "UltraLabel58"
        Me.UltraLabel58.Size = New System.Drawing.Size(96, 24)
        Me.UltraLabel58.TabIndex = 1126
        Me.UltraLabel58.Text = "Middle names :"
        Me.UltraLabel58.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel55
        '
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance71.TextHAlignAsString = "Left"
        Appearance71.TextVAlignAsString = "Middle"
        Me.UltraLabel55.Appearance = Appearance71
        Me.UltraLabel55.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel55.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel55.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel55.Location = New System.Drawing.Point(12, 76)
        Me.UltraLabel55.Name = "UltraLabel55"
        Me.UltraLabel55.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel55.TabIndex = 1125
        Me.UltraLabel55.Text = "Name :"
        Me.UltraLabel55.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel57
        '
        Appearance72.BackColor = System.Drawing.Color.DimGray
        Appearance72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance72.TextHAlignAsString = "Left"
        Appearance72.TextVAlignAsString = "Middle"
        Me.UltraLabel57.Appearance = Appearance72
        Me.UltraLabel57.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel57.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel57.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel57.Location = New System.Drawing.Point(12, 48)
        Me.UltraLabel57.Name = "UltraLabel57"
        Me.UltraLabel57.Size = New System.Drawing.Size(500, 1)
        Me.UltraLabel57.TabIndex = 1123
        Me.UltraLabel57.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'DsNappyPie1
        '
        Me.DsNappyPie1.DataSetName = "dsNappyPie"
        Me.DsNappyPie1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsFeedChart1
        '
        Me.DsFeedChart1.DataSetName = "dsFeedChart"
        Me.DsFeedChart1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsNappy1
        '
        Me.DsNappy1.DataSetName = "dsNappy"
        Me.DsNappy1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsFeedingInstance1
        '
        Me.DsFeedingInstance1.DataSetName = "dsFeedingInstance"
        Me.DsFeedingInstance1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsGrowth1
        '
        Me.DsGrowth1.DataSetName = "dsGrowth"
        Me.DsGrowth1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'daBabyFeed
        '
        Me.daBabyFeed.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daBabyFeed.InsertCommand = Me.OleDbInsertCommand1
        Me.daBabyFeed.SelectCommand = Me.OleDbSelectCommand1
        Me.daBabyFeed.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblBaby", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("amount", "amount"), New System.Data.Common.DataColumnMapping("candour_after", "candour_after"), New System.Data.Common.DataColumnMapping("candour_before", "candour_before"), New System.Data.Common.DataColumnMapping("feed_time", "feed_time"), New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("feed_day", "feed_day"), New System.Data.Common.DataColumnMapping("wet", "wet"), New System.Data.Common.DataColumnMapping("dirty", "dirty"), New System.Data.Common.DataColumnMapping("time_from_last_feed", "time_from_last_feed"), New System.Data.Common.DataColumnMapping("feed_type", "feed_type"), New System.Data.Common.DataColumnMapping("breast", "breast"), New System.Data.Common.DataColumnMapping("solid_id", "solid_id"), New System.Data.Common.DataColumnMapping("solid_hit", "solid_hit"), New System.Data.Common.DataColumnMapping("solid_name", "solid_name")})})
        Me.daBabyFeed.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("IsNull_amount", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_amount", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_after", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_before", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_day", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_wet", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_wet", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dirty", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dirty", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_breast", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_breast", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_hit", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = resources.GetString("OleDbConnection1.ConnectionString")
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("amount", System.Data.OleDb.OleDbType.[Double], 0, "amount"), New System.Data.OleDb.OleDbParameter("candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_after"), New System.Data.OleDb.OleDbParameter("candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_before"), New System.Data.OleDb.OleDbParameter("feed_time", System.Data.OleDb.OleDbType.[Date], 0, "feed_time"), New System.Data.OleDb.OleDbParameter("feed_day", System.Data.OleDb.OleDbType.[Date], 0, "feed_day"), New System.Data.OleDb.OleDbParameter("wet", System.Data.OleDb.OleDbType.VarWChar, 0, "wet"), New System.Data.OleDb.OleDbParameter("dirty", System.Data.OleDb.OleDbType.VarWChar, 0, "dirty"), New System.Data.OleDb.OleDbParameter("time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, "time_from_last_feed"), New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type"), New System.Data.OleDb.OleDbParameter("breast", System.Data.OleDb.OleDbType.VarWChar, 0, "breast"), New System.Data.OleDb.OleDbParameter("solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_hit"), New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name")})
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("amount", System.Data.OleDb.OleDbType.[Double], 0, "amount"), New System.Data.OleDb.OleDbParameter("candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_after"), New System.Data.OleDb.OleDbParameter("candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, "candour_before"), New System.Data.OleDb.OleDbParameter("feed_time", System.Data.OleDb.OleDbType.[Date], 0, "feed_time"), New System.Data.OleDb.OleDbParameter("feed_day", System.Data.OleDb.OleDbType.[Date], 0, "feed_day"), New System.Data.OleDb.OleDbParameter("wet", System.Data.OleDb.OleDbType.VarWChar, 0, "wet"), New System.Data.OleDb.OleDbParameter("dirty", System.Data.OleDb.OleDbType.VarWChar, 0, "dirty"), New System.Data.OleDb.OleDbParameter("time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, "time_from_last_feed"), New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type"), New System.Data.OleDb.OleDbParameter("breast", System.Data.OleDb.OleDbType.VarWChar, 0, "breast"), New System.Data.OleDb.OleDbParameter("solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_hit"), New System.Data.OleDb.OleDbParameter("solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, "solid_name"), New System.Data.OleDb.OleDbParameter("IsNull_amount", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_amount", System.Data.OleDb.OleDbType.[Double], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "amount", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_after", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_after", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_after", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_candour_before", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_candour_before", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "candour_before", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_day", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_day", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_day", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_wet", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_wet", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dirty", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dirty", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_time_from_last_feed", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "time_from_last_feed", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_breast", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_breast", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "breast", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_hit", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_hit", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_hit", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_solid_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_solid_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "solid_name", System.Data.DataRowVersion.Original, Nothing)})
        '
        'UltraDropDown1
        '
        Appearance83.BackColor = System.Drawing.SystemColors.Window
        Appearance83.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraDropDown1.DisplayLayout.Appearance = Appearance83
        Me.UltraDropDown1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraDropDown1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance89.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance89.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance89.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance89.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraDropDown1.DisplayLayout.GroupByBox.Appearance = Appearance89
        Appearance97.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraDropDown1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance97
        Me.UltraDropDown1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Appearance105.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance105.BackColor2 = System.Drawing.SystemColors.Control
        Appearance105.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance105.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraDropDown1.DisplayLayout.GroupByBox.PromptAppearance = Appearance105
        Me.UltraDropDown1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraDropDown1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance82.BackColor = System.Drawing.SystemColors.Window
        Appearance82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraDropDown1.DisplayLayout.Override.ActiveCellAppearance = Appearance82
        Appearance94.BackColor = System.Drawing.SystemColors.Highlight
        Appearance94.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraDropDown1.DisplayLayout.Override.ActiveRowAppearance = Appearance94
        Me.UltraDropDown1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraDropDown1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance84.BackColor = System.Drawing.SystemColors.Window
        Me.UltraDropDown1.DisplayLayout.Override.CardAreaAppearance = Appearance84
        Appearance90.BorderColor = System.Drawing.Color.Silver
        Appearance90.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraDropDown1.DisplayLayout.Override.CellAppearance = Appearance90
        Me.UltraDropDown1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
        Me.UltraDropDown1.DisplayLayout.Override.CellPadding = 0
        Appearance98.BackColor = System.Drawing.SystemColors.Control
        Appearance98.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance98.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance98.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance98.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraDropDown1.DisplayLayout.Override.GroupByRowAppearance = Appearance98
        Appearance99.TextHAlignAsString = "Left"
        Me.UltraDropDown1.DisplayLayout.Override.HeaderAppearance = Appearance99
        Me.UltraDropDown1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraDropDown1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance107.BackColor = System.Drawing.SystemColors.Window
        Appearance107.BorderColor = System.Drawing.Color.Silver
        Me.UltraDropDown1.DisplayLayout.Override.RowAppearance = Appearance107
        Me.UltraDropDown1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance104.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraDropDown1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance104
        Me.UltraDropDown1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraDropDown1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraDropDown1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraDropDown1.Location = New System.Drawing.Point(400, 120)
        Me.UltraDropDown1.Name = "UltraDropDown1"
        Me.UltraDropDown1.Size = New System.Drawing.Size(152, 24)
        Me.UltraDropDown1.TabIndex = 1073
        Me.UltraDropDown1.Text = "UltraDropDown1"
        Me.UltraDropDown1.Visible = False
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     feed_time, amount" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblBaby" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY feed_time"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'daFeedChart
        '
        Me.daFeedChart.SelectCommand = Me.OleDbSelectCommand2
        Me.daFeedChart.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblBaby", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("feed_time", "feed_time"), New System.Data.Common.DataColumnMapping("amount", "amount")})})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT DISTINCT datevalue(feed_time) AS feed" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblBaby" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY datevalue(feed_time)"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'daDistinctDate
        '
        Me.daDistinctDate.SelectCommand = Me.OleDbSelectCommand3
        Me.daDistinctDate.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Table", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("feed", "feed")})})
        '
        'Timer1
        '
        Me.Timer1.Interval = 10000
        '
        'UltraTabControl1
        '
        Appearance112.FontData.SizeInPoints = 11.0!
        Me.UltraTabControl1.ActiveTabAppearance = Appearance112
        Appearance111.BackColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance111.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance111.FontData.Name = "Arial"
        Appearance111.FontData.SizeInPoints = 9.0!
        Appearance111.ForeColor = System.Drawing.Color.Azure
        Me.UltraTabControl1.Appearance = Appearance111
        Me.UltraTabControl1.Controls.Add(Me.UltraTabSharedControlsPage1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl1)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl2)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl3)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl4)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl5)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl6)
        Me.UltraTabControl1.Controls.Add(Me.UltraTabPageControl7)
        Me.UltraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UltraTabControl1.Location = New System.Drawing.Point(0, 93)
        Me.UltraTabControl1.Name = "UltraTabControl1"
        Me.UltraTabControl1.SharedControlsPage = Me.UltraTabSharedControlsPage1
        Me.UltraTabControl1.Size = New System.Drawing.Size(1098, 718)
        Me.UltraTabControl1.Style = CType(8, Infragistics.Win.UltraWinTabControl.UltraTabControlStyle)
        Appearance110.BackColor = System.Drawing.Color.White
        Appearance110.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraTabControl1.TabHeaderAreaAppearance = Appearance110
        Me.UltraTabControl1.TabIndex = 1082
        UltraTab2.Key = "mydetails"
        UltraTab2.TabPage = Me.UltraTabPageControl6
        UltraTab2.Text = "About Me"
        UltraTab1.Key = "feed"
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "Feeding records"
        UltraTab3.Key = "nappy"
        UltraTab3.TabPage = Me.UltraTabPageControl2
        UltraTab3.Text = "Nappy records"
        UltraTab4.Key = "internet"
        UltraTab4.TabPage = Me.UltraTabPageControl3
        UltraTab4.Text = "Charts"
        UltraTab5.Key = "diary"
        UltraTab5.TabPage = Me.UltraTabPageControl4
        UltraTab5.Text = "Daily diary"
        UltraTab6.Key = "gallery"
        UltraTab6.TabPage = Me.UltraTabPageControl5
        UltraTab6.Text = "Gallery"
        UltraTab7.Key = "details"
        UltraTab7.TabPage = Me.UltraTabPageControl7
        UltraTab7.Text = "details"
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab2, UltraTab1, UltraTab3, UltraTab4, UltraTab5, UltraTab6, UltraTab7})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(1098, 718)
        '
        'btnDetails
        '
        Appearance113.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance113.BackColor2 = System.Drawing.Color.White
        Appearance113.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance113.BorderColor = System.Drawing.Color.Silver
        Appearance113.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance113.TextVAlignAsString = "Bottom"
        Me.btnDetails.Appearance = Appearance113
        Me.btnDetails.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnDetails.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetails.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.White
        Appearance7.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.ForeColor = System.Drawing.Color.Azure
        Me.btnDetails.HotTrackAppearance = Appearance7
        Me.btnDetails.Location = New System.Drawing.Point(245, 12)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(57, 40)
        Me.btnDetails.TabIndex = 1086
        Me.btnDetails.Text = "DETAILS"
        Me.btnDetails.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = resources.GetString("OleDbSelectCommand4.CommandText")
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = resources.GetString("OleDbInsertCommand2.CommandText")
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1

    End Sub

#End Region

End Class
