Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Element_IT.ImageProperties
Imports LogicNP.FolderView
Imports LogicNP.FileView
Imports Infragistics.Win.Misc
Imports System.IO.Ports
Imports System.Drawing.Printing
Imports Illuminator
Imports Infragistics.Win.UltraWinSchedule
Imports Infragistics.Win.UltraWinChart
Imports Infragistics.Win.UltraWinEditors.UltraOptionSet
Imports BabyMonitor.Info
Imports CrystalDecisions.CrystalReports.Engine
Imports AxWMPLib
Imports System.Data.OleDb

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart17()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("forename", System.Data.OleDb.OleDbType.VarWChar, 0, "forename"),
            New System.Data.OleDb.OleDbParameter("other_forenames", System.Data.OleDb.OleDbType.VarWChar, 0, "other_forenames"),
            New System.Data.OleDb.OleDbParameter("surname", System.Data.OleDb.OleDbType.VarWChar, 0, "surname"),
            New System.Data.OleDb.OleDbParameter("date_of_birth", System.Data.OleDb.OleDbType.[Date], 0, "date_of_birth"),
            New System.Data.OleDb.OleDbParameter("current_weight", System.Data.OleDb.OleDbType.[Integer], 0, "current_weight"),
            New System.Data.OleDb.OleDbParameter("hospital_born", System.Data.OleDb.OleDbType.VarWChar, 0, "hospital_born"),
            New System.Data.OleDb.OleDbParameter("current_height", System.Data.OleDb.OleDbType.[Integer], 0, "current_height"),
            New System.Data.OleDb.OleDbParameter("mother", System.Data.OleDb.OleDbType.VarWChar, 0, "mother"),
            New System.Data.OleDb.OleDbParameter("father", System.Data.OleDb.OleDbType.VarWChar, 0, "father"),
            New System.Data.OleDb.OleDbParameter("sex", System.Data.OleDb.OleDbType.VarWChar, 0, "sex"),
            New System.Data.OleDb.OleDbParameter("current_picture", System.Data.OleDb.OleDbType.VarWChar, 0, "current_picture"),
            New System.Data.OleDb.OleDbParameter("address", System.Data.OleDb.OleDbType.VarWChar, 0, "address"),
            New System.Data.OleDb.OleDbParameter("doctor", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor"),
            New System.Data.OleDb.OleDbParameter("doctor_address", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor_address"),
            New System.Data.OleDb.OleDbParameter("parent_address", System.Data.OleDb.OleDbType.VarWChar, 0, "parent_address"),
            New System.Data.OleDb.OleDbParameter("media_directory", System.Data.OleDb.OleDbType.VarWChar, 0, "media_directory"),
            New System.Data.OleDb.OleDbParameter("reminder_file", System.Data.OleDb.OleDbType.VarWChar, 0, "reminder_file"),
            New System.Data.OleDb.OleDbParameter("reminder_mins", System.Data.OleDb.OleDbType.[Integer], 0, "reminder_mins"),
            New System.Data.OleDb.OleDbParameter("feed_hours", System.Data.OleDb.OleDbType.[Integer], 0, "feed_hours"),
            New System.Data.OleDb.OleDbParameter("feed_mins", System.Data.OleDb.OleDbType.[Integer], 0, "feed_mins"),
            New System.Data.OleDb.OleDbParameter("set_reminders", System.Data.OleDb.OleDbType.[Boolean], 0, "set_reminders"),
            New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("forename", System.Data.OleDb.OleDbType.VarWChar, 0, "forename"),
            New System.Data.OleDb.OleDbParameter("other_forenames", System.Data.OleDb.OleDbType.VarWChar, 0, "other_forenames"),
            New System.Data.OleDb.OleDbParameter("surname", System.Data.OleDb.OleDbType.VarWChar, 0, "surname"),
            New System.Data.OleDb.OleDbParameter("date_of_birth", System.Data.OleDb.OleDbType.[Date], 0, "date_of_birth"),
            New System.Data.OleDb.OleDbParameter("current_weight", System.Data.OleDb.OleDbType.[Integer], 0, "current_weight"),
            New System.Data.OleDb.OleDbParameter("hospital_born", System.Data.OleDb.OleDbType.VarWChar, 0, "hospital_born"),
            New System.Data.OleDb.OleDbParameter("current_height", System.Data.OleDb.OleDbType.[Integer], 0, "current_height"),
            New System.Data.OleDb.OleDbParameter("mother", System.Data.OleDb.OleDbType.VarWChar, 0, "mother"),
            New System.Data.OleDb.OleDbParameter("father", System.Data.OleDb.OleDbType.VarWChar, 0, "father"),
            New System.Data.OleDb.OleDbParameter("sex", System.Data.OleDb.OleDbType.VarWChar, 0, "sex"),
            New System.Data.OleDb.OleDbParameter("current_picture", System.Data.OleDb.OleDbType.VarWChar, 0, "current_picture"),
            New System.Data.OleDb.OleDbParameter("address", System.Data.OleDb.OleDbType.VarWChar, 0, "address"),
            New System.Data.OleDb.OleDbParameter("doctor", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor"),
            New System.Data.OleDb.OleDbParameter("doctor_address", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor_address"),
            New System.Data.OleDb.OleDbParameter("parent_address", System.Data.OleDb.OleDbType.VarWChar, 0, "parent_address"),
            New System.Data.OleDb.OleDbParameter("media_directory", System.Data.OleDb.OleDbType.VarWChar, 0, "media_directory"),
            New System.Data.OleDb.OleDbParameter("reminder_file", System.Data.OleDb.OleDbType.VarWChar, 0, "reminder_file"),
            New System.Data.OleDb.OleDbParameter("reminder_mins", System.Data.OleDb.OleDbType.[Integer], 0, "reminder_mins"),
            New System.Data.OleDb.OleDbParameter("feed_hours", System.Data.OleDb.OleDbType.[Integer], 0, "feed_hours"),
            New System.Data.OleDb.OleDbParameter("feed_mins", System.Data.OleDb.OleDbType.[Integer], 0, "feed_mins"),
            New System.Data.OleDb.OleDbParameter("set_reminders", System.Data.OleDb.OleDbType.[Boolean], 0, "set_reminders"),
            New System.Data.OleDb.OleDbParameter("feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, "feed_type"),
            New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_forename", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "forename", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_forename", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "forename", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_other_forenames", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "other_forenames", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_other_forenames", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "other_forenames", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_surname", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "surname", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_surname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "surname", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_date_of_birth", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_of_birth", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_date_of_birth", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_of_birth", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_current_weight", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "current_weight", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_current_weight", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "current_weight", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_hospital_born", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hospital_born", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_hospital_born", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hospital_born", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_current_height", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "current_height", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_current_height", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "current_height", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_mother", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "mother", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_mother", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mother", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_father", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "father", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_father", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "father", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_sex", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_sex", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_current_picture", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "current_picture", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_current_picture", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "current_picture", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "address", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_doctor", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_doctor", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_doctor_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor_address", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_doctor_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor_address", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_parent_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "parent_address", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_parent_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "parent_address", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_media_directory", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "media_directory", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_media_directory", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "media_directory", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_reminder_file", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "reminder_file", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_reminder_file", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "reminder_file", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_reminder_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "reminder_mins", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_reminder_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "reminder_mins", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_feed_hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_hours", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_feed_hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_hours", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_feed_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_mins", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_feed_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_mins", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_set_reminders", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "set_reminders", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_set_reminders", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "set_reminders", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {
            New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_forename", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "forename", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_forename", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "forename", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_other_forenames", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "other_forenames", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_other_forenames", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "other_forenames", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_surname", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "surname", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_surname", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "surname", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_date_of_birth", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_of_birth", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_date_of_birth", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_of_birth", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_current_weight", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "current_weight", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_current_weight", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "current_weight", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_hospital_born", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "hospital_born", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_hospital_born", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "hospital_born", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_current_height", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "current_height", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_current_height", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "current_height", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_mother", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "mother", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_mother", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "mother", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_father", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "father", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_father", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "father", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_sex", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_sex", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "sex", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_current_picture", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "current_picture", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_current_picture", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "current_picture", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "address", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "address", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_doctor", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_doctor", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_doctor_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor_address", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_doctor_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor_address", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_parent_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "parent_address", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_parent_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "parent_address", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_media_directory", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "media_directory", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_media_directory", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "media_directory", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_reminder_file", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "reminder_file", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_reminder_file", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "reminder_file", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_reminder_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "reminder_mins", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_reminder_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "reminder_mins", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_feed_hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_hours", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_feed_hours", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_hours", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_feed_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_mins", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_feed_mins", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_mins", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_set_reminders", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "set_reminders", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_set_reminders", System.Data.OleDb.OleDbType.[Boolean], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "set_reminders", System.Data.DataRowVersion.Original, Nothing),
            New System.Data.OleDb.OleDbParameter("IsNull_feed_type", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, True, Nothing),
            New System.Data.OleDb.OleDbParameter("Original_feed_type", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "feed_type", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daMyDetails
        '
        Me.daMyDetails.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daMyDetails.InsertCommand = Me.OleDbInsertCommand2
        Me.daMyDetails.SelectCommand = Me.OleDbSelectCommand4
        Me.daMyDetails.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMyDetails", New System.Data.Common.DataColumnMapping() {
            New System.Data.Common.DataColumnMapping("ID", "ID"),
            New System.Data.Common.DataColumnMapping("forename", "forename"),
            New System.Data.Common.DataColumnMapping("other_forenames", "other_forenames"),
            New System.Data.Common.DataColumnMapping("surname", "surname"),
            New System.Data.Common.DataColumnMapping("date_of_birth", "date_of_birth"),
            New System.Data.Common.DataColumnMapping("current_weight", "current_weight"),
            New System.Data.Common.DataColumnMapping("hospital_born", "hospital_born"),
            New System.Data.Common.DataColumnMapping("current_height", "current_height"),
            New System.Data.Common.DataColumnMapping("mother", "mother"),
            New System.Data.Common.DataColumnMapping("father", "father"),
            New System.Data.Common.DataColumnMapping("sex", "sex"),
            New System.Data.Common.DataColumnMapping("current_picture", "current_picture"),
            New System.Data.Common.DataColumnMapping("address", "address"),
            New System.Data.Common.DataColumnMapping("doctor", "doctor"),
            New System.Data.Common.DataColumnMapping("doctor_address", "doctor_address"),
            New System.Data.Common.DataColumnMapping("parent_address", "parent_address"),
            New System.Data.Common.DataColumnMapping("media_directory", "media_directory"),
            New System.Data.Common.DataColumnMapping("reminder_file", "reminder_file"),
            New System.Data.Common.DataColumnMapping("reminder_mins", "reminder_mins"),
            New System.Data.Common.DataColumnMapping("feed_hours", "feed_hours"),
            New System.Data.Common.DataColumnMapping("feed_mins", "feed_mins"),
            New System.Data.Common.DataColumnMapping("set_reminders", "set_reminders"),
            New System.Data.Common.DataColumnMapping("feed_type", "feed_type")})})
        Me.daMyDetails.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'btnHome
        '
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.White
        Appearance7.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance7.BorderColor = System.Drawing.Color.Silver
        Appearance7.FontData.BoldAsString = "False"
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance7.TextVAlignAsString = "Bottom"
        Me.btnHome.Appearance = Appearance7
        Me.btnHome.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHome.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance8.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance8.BackColor2 = System.Drawing.Color.White
        Appearance8.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance8.BorderColor = System.Drawing.Color.Silver
        Appearance8.ForeColor = System.Drawing.Color.Azure
        Me.btnHome.HotTrackAppearance = Appearance8
        Me.btnHome.Location = New System.Drawing.Point(186, 12)
        Me.btnHome.Name = "btnHome"
        Me.btnHome.Size = New System.Drawing.Size(55, 40)
        Me.btnHome.TabIndex = 1157
        Me.btnHome.Text = "HOME"
        Me.btnHome.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Azure
        Me.Panel13.Controls.Add(Me.UltraButton8)
        Me.Panel13.Controls.Add(Me.UltraButton17)
        Me.Panel13.Controls.Add(Me.PictureBox1)
        Me.Panel13.Controls.Add(Me.UltraButton16)
        Me.Panel13.Controls.Add(Me.UltraButton12)
        Me.Panel13.Controls.Add(Me.UltraButton9)
        Me.Panel13.Controls.Add(Me.btnContacts)
        Me.Panel13.Controls.Add(Me.UltraButton3)
        Me.Panel13.Controls.Add(Me.UltraButton10)
        Me.Panel13.Controls.Add(Me.UltraButton14)
        Me.Panel13.Controls.Add(Me.UltraButton13)
        Me.Panel13.Controls.Add(Me.btnHome)
        Me.Panel13.Controls.Add(Me.btnDetails)
        Me.Panel13.Controls.Add(Me.btnNappy)
        Me.Panel13.Controls.Add(Me.UltraButton11)
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.UltraLabel52)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel13.Location = New System.Drawing.Point(0, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1098, 93)
        Me.Panel13.TabIndex = 1
        '
        'UltraButton8
        '
        Appearance9.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance9.BackColor2 = System.Drawing.Color.White
        Appearance9.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance9.BorderColor = System.Drawing.Color.Silver
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance9.TextVAlignAsString = "Bottom"
        Me.UltraButton8.Appearance = Appearance9
        Me.UltraButton8.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton8.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance127.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance127.BackColor2 = System.Drawing.Color.White
        Appearance127.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance127.BorderColor = System.Drawing.Color.Silver
        Appearance127.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton8.HotTrackAppearance = Appearance127
        Me.UltraButton8.Location = New System.Drawing.Point(968, 12)
        Me.UltraButton8.Name = "UltraButton8"
        Me.UltraButton8.Size = New System.Drawing.Size(68, 40)
        Me.UltraButton8.TabIndex = 1211
        Me.UltraButton8.Text = "RESOURCES"
        Me.UltraButton8.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton17
        '
        Appearance126.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance126.BackColor2 = System.Drawing.Color.White
        Appearance126.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance126.BorderColor = System.Drawing.Color.Silver
        Appearance126.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance126.TextVAlignAsString = "Bottom"
        Me.UltraButton17.Appearance = Appearance126
        Me.UltraButton17.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton17.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance122.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance122.BackColor2 = System.Drawing.Color.White
        Appearance122.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance122.BorderColor = System.Drawing.Color.Silver
        Appearance122.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton17.HotTrackAppearance = Appearance122
        Me.UltraButton17.Location = New System.Drawing.Point(306, 12)
        Me.UltraButton17.Name = "UltraButton17"
        Me.UltraButton17.Size = New System.Drawing.Size(64, 40)
        Me.UltraButton17.TabIndex = 1210
        Me.UltraButton17.Text = "SUMMARY"
        Me.UltraButton17.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.BabyMonitor.My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(-7, -7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(189, 67)
        Me.PictureBox1.TabIndex = 1209
        Me.PictureBox1.TabStop = False
        '
        'UltraButton16
        '
        Appearance121.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance121.BackColor2 = System.Drawing.Color.White
        Appearance121.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance121.BorderColor = System.Drawing.Color.Silver
        Appearance121.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance121.TextVAlignAsString = "Bottom"
        Me.UltraButton16.Appearance = Appearance121
        Me.UltraButton16.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton16.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance92.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance92.BackColor2 = System.Drawing.Color.White
        Appearance92.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance92.BorderColor = System.Drawing.Color.Silver
        Appearance92.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton16.HotTrackAppearance = Appearance92
        Me.UltraButton16.Location = New System.Drawing.Point(374, 12)
        Me.UltraButton16.Name = "UltraButton16"
        Me.UltraButton16.Size = New System.Drawing.Size(54, 40)
        Me.UltraButton16.TabIndex = 1092
        Me.UltraButton16.Text = "NAPPIES"
        Me.UltraButton16.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton12
        '
        Appearance93.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance93.BackColor2 = System.Drawing.Color.White
        Appearance93.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance93.BorderColor = System.Drawing.Color.Silver
        Appearance93.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance93.TextVAlignAsString = "Bottom"
        Me.UltraButton12.Appearance = Appearance93
        Me.UltraButton12.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton12.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance109.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance109.BackColor2 = System.Drawing.Color.White
        Appearance109.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance109.BorderColor = System.Drawing.Color.Silver
        Appearance109.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton12.HotTrackAppearance = Appearance109
        Me.UltraButton12.Location = New System.Drawing.Point(749, 12)
        Me.UltraButton12.Name = "UltraButton12"
        Me.UltraButton12.Size = New System.Drawing.Size(91, 40)
        Me.UltraButton12.TabIndex = 1208
        Me.UltraButton12.Text = "MEASUREMENTS"
        Me.UltraButton12.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton9
        '
        Appearance110.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance110.BackColor2 = System.Drawing.Color.White
        Appearance110.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance110.BorderColor = System.Drawing.Color.Silver
        Appearance110.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance110.TextVAlignAsString = "Bottom"
        Me.UltraButton9.Appearance = Appearance110
        Me.UltraButton9.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton9.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance70.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance70.BackColor2 = System.Drawing.Color.White
        Appearance70.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance70.BorderColor = System.Drawing.Color.Silver
        Appearance70.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton9.HotTrackAppearance = Appearance70
        Me.UltraButton9.Location = New System.Drawing.Point(547, 12)
        Me.UltraButton9.Name = "UltraButton9"
        Me.UltraButton9.Size = New System.Drawing.Size(73, 40)
        Me.UltraButton9.TabIndex = 1207
        Me.UltraButton9.Text = "MEDICATION"
        Me.UltraButton9.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnContacts
        '
        Appearance71.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance71.BackColor2 = System.Drawing.Color.White
        Appearance71.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance71.BorderColor = System.Drawing.Color.Silver
        Appearance71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance71.TextVAlignAsString = "Bottom"
        Me.btnContacts.Appearance = Appearance71
        Me.btnContacts.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.btnContacts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnContacts.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance68.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance68.BackColor2 = System.Drawing.Color.White
        Appearance68.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance68.BorderColor = System.Drawing.Color.Silver
        Appearance68.ForeColor = System.Drawing.Color.Azure
        Me.btnContacts.HotTrackAppearance = Appearance68
        Me.btnContacts.Location = New System.Drawing.Point(901, 12)
        Me.btnContacts.Name = "btnContacts"
        Me.btnContacts.Size = New System.Drawing.Size(62, 40)
        Me.btnContacts.TabIndex = 1163
        Me.btnContacts.Text = "CONTACTS"
        Me.btnContacts.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton3
        '
        Appearance69.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance69.BackColor2 = System.Drawing.Color.White
        Appearance69.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance69.BorderColor = System.Drawing.Color.Silver
        Appearance69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance69.TextVAlignAsString = "Bottom"
        Me.UltraButton3.Appearance = Appearance69
        Me.UltraButton3.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton3.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance61.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance61.BackColor2 = System.Drawing.Color.White
        Appearance61.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance61.BorderColor = System.Drawing.Color.Silver
        Appearance61.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton3.HotTrackAppearance = Appearance61
        Me.UltraButton3.Location = New System.Drawing.Point(844, 12)
        Me.UltraButton3.Name = "UltraButton3"
        Me.UltraButton3.Size = New System.Drawing.Size(53, 40)
        Me.UltraButton3.TabIndex = 1162
        Me.UltraButton3.Text = "GIFTS"
        Me.UltraButton3.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton10
        '
        Appearance85.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance85.BackColor2 = System.Drawing.Color.White
        Appearance85.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance85.BorderColor = System.Drawing.Color.Silver
        Appearance85.ForeColor = System.Drawing.Color.Black
        Appearance85.TextVAlignAsString = "Bottom"
        Me.UltraButton10.Appearance = Appearance85
        Me.UltraButton10.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance51.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance51.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance51.BackGradientStyle = CType(15, Infragistics.Win.GradientStyle)
        Me.UltraButton10.HotTrackAppearance = Appearance51
        Me.UltraButton10.Location = New System.Drawing.Point(1042, 12)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 40)
        Me.UltraButton10.TabIndex = 1070
        Me.UltraButton10.Text = "Exit"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton14
        '
        Appearance52.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance52.BackColor2 = System.Drawing.Color.White
        Appearance52.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance52.BorderColor = System.Drawing.Color.Silver
        Appearance52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance52.TextVAlignAsString = "Bottom"
        Me.UltraButton14.Appearance = Appearance52
        Me.UltraButton14.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton14.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance75.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance75.BackColor2 = System.Drawing.Color.White
        Appearance75.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance75.BorderColor = System.Drawing.Color.Silver
        Appearance75.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton14.HotTrackAppearance = Appearance75
        Me.UltraButton14.Location = New System.Drawing.Point(686, 12)
        Me.UltraButton14.Name = "UltraButton14"
        Me.UltraButton14.Size = New System.Drawing.Size(59, 40)
        Me.UltraButton14.TabIndex = 1090
        Me.UltraButton14.Text = "MEDIA"
        Me.UltraButton14.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraButton13
        '
        Appearance105.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance105.BackColor2 = System.Drawing.Color.White
        Appearance105.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance105.BorderColor = System.Drawing.Color.Silver
        Appearance105.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Appearance105.TextVAlignAsString = "Bottom"
        Me.UltraButton13.Appearance = Appearance105
        Me.UltraButton13.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton13.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance106.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance106.BackColor2 = System.Drawing.Color.White
        Appearance106.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance106.BorderColor = System.Drawing.Color.Silver
        Appearance106.ForeColor = System.Drawing.Color.Azure
        Me.UltraButton13.HotTrackAppearance = Appearance106
        Me.UltraButton13.Location = New System.Drawing.Point(624, 12)
        Me.UltraButton13.Name = "UltraButton13"
        Me.UltraButton13.Size = New System.Drawing.Size(58, 40)
    End Sub

#End Region

End Class
