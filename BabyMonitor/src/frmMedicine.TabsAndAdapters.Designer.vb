Partial Class frmMedicine
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMedicine))
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraTab1 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab2 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        Dim UltraTab3 As Infragistics.Win.UltraWinTabControl.UltraTab = New Infragistics.Win.UltraWinTabControl.UltraTab
        '
        'UltraTab1
        '
        appearance1.BackColor = System.Drawing.Color.Azure
        UltraTab1.Appearance = appearance1
        UltraTab1.TabPage = Me.UltraTabPageControl1
        UltraTab1.Text = "tab1"
        '
        'UltraTab2
        '
        UltraTab2.TabPage = Me.UltraTabPageControl2
        UltraTab2.Text = "tab2"
        '
        'UltraTab3
        '
        UltraTab3.TabPage = Me.UltraTabPageControl3
        UltraTab3.Text = "tab3"
        '
        'UltraTabControl1
        '
        Me.UltraTabControl1.Tabs.AddRange(New Infragistics.Win.UltraWinTabControl.UltraTab() {UltraTab1, UltraTab2, UltraTab3})
        '
        'UltraTabSharedControlsPage1
        '
        Me.UltraTabSharedControlsPage1.Location = New System.Drawing.Point(-10000, -10000)
        Me.UltraTabSharedControlsPage1.Name = "UltraTabSharedControlsPage1"
        Me.UltraTabSharedControlsPage1.Size = New System.Drawing.Size(972, 667)
        '
        'daMedical
        '
        Me.daMedical.DeleteCommand = Me.OleDbCommand1
        Me.daMedical.InsertCommand = Me.OleDbCommand2
        Me.daMedical.SelectCommand = Me.OleDbCommand3
        Me.daMedical.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMedical", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("med_description", "med_description"), New System.Data.Common.DataColumnMapping("med_date", "med_date"), New System.Data.Common.DataColumnMapping("care_centre", "care_centre"), New System.Data.Common.DataColumnMapping("results", "results"), New System.Data.Common.DataColumnMapping("medication", "medication"), New System.Data.Common.DataColumnMapping("follow_up_date", "follow_up_date"), New System.Data.Common.DataColumnMapping("follow_up_instructions", "follow_up_instructions"), New System.Data.Common.DataColumnMapping("doctor", "doctor")})})
        Me.daMedical.UpdateCommand = Me.OleDbCommand4
        '
        'OleDbCommand1
        '
        Me.OleDbCommand1.CommandText = resources.GetString("OleDbCommand1.CommandText")
        Me.OleDbCommand1.Connection = Me.OleDbConnection1
        Me.OleDbCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_care_centre", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_results", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_results", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medication", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medication", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_instructions", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_doctor", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_doctor", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbCommand2
        '
        Me.OleDbCommand2.CommandText = "INSERT INTO `tblMedical` (`med_description`, `med_date`, `care_centre`, `results`" & _
            ", `medication`, `follow_up_date`, `follow_up_instructions`, `doctor`) VALUES (?," & _
            " ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbCommand2.Connection = Me.OleDbConnection1
        Me.OleDbCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("med_description", System.Data.OleDb.OleDbType.VarWChar, 0, "med_description"), New System.Data.OleDb.OleDbParameter("med_date", System.Data.OleDb.OleDbType.[Date], 0, "med_date"), New System.Data.OleDb.OleDbParameter("care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, "care_centre"), New System.Data.OleDb.OleDbParameter("results", System.Data.OleDb.OleDbType.VarWChar, 0, "results"), New System.Data.OleDb.OleDbParameter("medication", System.Data.OleDb.OleDbType.VarWChar, 0, "medication"), New System.Data.OleDb.OleDbParameter("follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, "follow_up_date"), New System.Data.OleDb.OleDbParameter("follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, "follow_up_instructions"), New System.Data.OleDb.OleDbParameter("doctor", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor")})
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT     ID, med_description, med_date, care_centre, results, medication, f" & _
            "ollow_up_date, follow_up_instructions, doctor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMedical"
        Me.OleDbCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbCommand4
        '
        Me.OleDbCommand4.CommandText = resources.GetString("OleDbCommand4.CommandText")
        Me.OleDbCommand4.Connection = Me.OleDbConnection1
        Me.OleDbCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("med_description", System.Data.OleDb.OleDbType.VarWChar, 0, "med_description"), New System.Data.OleDb.OleDbParameter("med_date", System.Data.OleDb.OleDbType.[Date], 0, "med_date"), New System.Data.OleDb.OleDbParameter("care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, "care_centre"), New System.Data.OleDb.OleDbParameter("results", System.Data.OleDb.OleDbType.VarWChar, 0, "results"), New System.Data.OleDb.OleDbParameter("medication", System.Data.OleDb.OleDbType.VarWChar, 0, "medication"), New System.Data.OleDb.OleDbParameter("follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, "follow_up_date"), New System.Data.OleDb.OleDbParameter("follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, "follow_up_instructions"), New System.Data.OleDb.OleDbParameter("doctor", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_care_centre", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_results", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_results", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medication", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medication", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_instructions", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_doctor", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_doctor", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT     tblImmunisation.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblImmunisation"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO `tblImmunisation` (`age_due`, `description`, `date_due`, `date_given" & _
            "`, `comments`) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("age_due", System.Data.OleDb.OleDbType.VarWChar, 0, "age_due"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.LongVarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("date_due", System.Data.OleDb.OleDbType.[Date], 0, "date_due"), New System.Data.OleDb.OleDbParameter("date_given", System.Data.OleDb.OleDbType.[Date], 0, "date_given"), New System.Data.OleDb.OleDbParameter("comments", System.Data.OleDb.OleDbType.LongVarWChar, 0, "comments")})
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = resources.GetString("OleDbUpdateCommand3.CommandText")
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("age_due", System.Data.OleDb.OleDbType.VarWChar, 0, "age_due"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.LongVarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("date_due", System.Data.OleDb.OleDbType.[Date], 0, "date_due"), New System.Data.OleDb.OleDbParameter("date_given", System.Data.OleDb.OleDbType.[Date], 0, "date_given"), New System.Data.OleDb.OleDbParameter("comments", System.Data.OleDb.OleDbType.LongVarWChar, 0, "comments"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_age_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_age_due", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_due", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_given", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_given", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = resources.GetString("OleDbDeleteCommand3.CommandText")
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_age_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_age_due", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "age_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_due", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_due", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_due", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_given", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_given", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_given", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daImmunisation
        '
        Me.daImmunisation.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daImmunisation.InsertCommand = Me.OleDbInsertCommand3
        Me.daImmunisation.SelectCommand = Me.OleDbSelectCommand3
        Me.daImmunisation.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblImmunisation", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("age_due", "age_due"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("date_due", "date_due"), New System.Data.Common.DataColumnMapping("date_given", "date_given"), New System.Data.Common.DataColumnMapping("comments", "comments")})})
        Me.daImmunisation.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT     tblMedicineApplication.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMedicineApplication"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO `tblMedicineApplication` (`medicine_id`, `hour`, `application_type`" & _
            ", `comment`, `time_applied`) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("medicine_id", System.Data.OleDb.OleDbType.[Integer], 0, "medicine_id"), New System.Data.OleDb.OleDbParameter("hour", System.Data.OleDb.OleDbType.[Integer], 0, "hour"), New System.Data.OleDb.OleDbParameter("application_type", System.Data.OleDb.OleDbType.VarWChar, 0, "application_type"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.LongVarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("time_applied", System.Data.OleDb.OleDbType.[Date], 0, "time_applied")})
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = resources.GetString("OleDbUpdateCommand4.CommandText")
        Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("medicine_id", System.Data.OleDb.OleDbType.[Integer], 0, "medicine_id"), New System.Data.OleDb.OleDbParameter("hour", System.Data.OleDb.OleDbType.[Integer], 0, "hour"), New System.Data.OleDb.OleDbParameter("application_type", System.Data.OleDb.OleDbType.VarWChar, 0, "application_type"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.LongVarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("time_applied", System.Data.OleDb.OleDbType.[Date], 0, "time_applied"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medicine_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medicine_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medicine_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medicine_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hour", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hour", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hour", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hour", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_application_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "application_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_application_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "application_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_time_applied", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "time_applied", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_time_applied", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "time_applied", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = resources.GetString("OleDbDeleteCommand4.CommandText")
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medicine_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medicine_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medicine_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medicine_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_hour", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hour", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_hour", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hour", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_application_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "application_type", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_application_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "application_type", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_time_applied", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "time_applied", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_time_applied", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "time_applied", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daApplication
        '
        Me.daApplication.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daApplication.InsertCommand = Me.OleDbInsertCommand4
        Me.daApplication.SelectCommand = Me.OleDbSelectCommand4
        Me.daApplication.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMedicineApplication", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("medicine_id", "medicine_id"), New System.Data.Common.DataColumnMapping("hour", "hour"), New System.Data.Common.DataColumnMapping("application_type", "application_type"), New System.Data.Common.DataColumnMapping("comment", "comment"), New System.Data.Common.DataColumnMapping("time_applied", "time_applied")})})
        Me.daApplication.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'DsApplication1
        '
        Me.DsApplication1.DataSetName = "dsApplication"
        Me.DsApplication1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OneDoseToolStripMenuItem, Me.HalfDoseToolStripMenuItem, Me.PlannedApplicationTimeToolStripMenuItem, Me.DeleteEntryToolStripMenuItem, Me.CancelToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(204, 114)
        '
        'OneDoseToolStripMenuItem
        '
        Me.OneDoseToolStripMenuItem.Name = "OneDoseToolStripMenuItem"
        Me.OneDoseToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.OneDoseToolStripMenuItem.Text = "One Dose"
        '
        'HalfDoseToolStripMenuItem
        '
        Me.HalfDoseToolStripMenuItem.Name = "HalfDoseToolStripMenuItem"
        Me.HalfDoseToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.HalfDoseToolStripMenuItem.Text = "Half Dose"
        Me.HalfDoseToolStripMenuItem.Visible = False
        '
        'PlannedApplicationTimeToolStripMenuItem
        '
        Me.PlannedApplicationTimeToolStripMenuItem.Name = "PlannedApplicationTimeToolStripMenuItem"
        Me.PlannedApplicationTimeToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.PlannedApplicationTimeToolStripMenuItem.Text = "Planned Application Time"
        '
        'DeleteEntryToolStripMenuItem
        '
        Me.DeleteEntryToolStripMenuItem.Name = "DeleteEntryToolStripMenuItem"
        Me.DeleteEntryToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.DeleteEntryToolStripMenuItem.Text = "Delete Entry"
        '
        'CancelToolStripMenuItem
        '
        Me.CancelToolStripMenuItem.Name = "CancelToolStripMenuItem"
        Me.CancelToolStripMenuItem.Size = New System.Drawing.Size(203, 22)
        Me.CancelToolStripMenuItem.Text = "Cancel"
        '
        'odcApplication
        '
        Me.odcApplication.Connection = Me.OleDbConnection1
        '
        'frmMedicine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(992, 768)
        Me.Controls.Add(Me.UltraTabControl1)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.ucecomplete)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMedicine"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Medical details"
        Me.UltraTabPageControl1.ResumeLayout(False)
        Me.UltraTabPageControl1.PerformLayout()
        CType(Me.ugApplicationRight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsApplicationChart1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugApplicationLeft, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugApplication, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugMedicine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedicine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMedID, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSearch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl2.ResumeLayout(False)
        Me.UltraTabPageControl2.PerformLayout()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedical1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ugMedical, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabPageControl3.ResumeLayout(False)
        CType(Me.ugImmunisation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsImmunisation1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTasks1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucecomplete, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UltraTabControl1.ResumeLayout(False)
        CType(Me.DsApplication1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
