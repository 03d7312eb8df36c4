<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Public Class frmCalendar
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
        Me.components = New System.ComponentModel.Container()
        Dim UltraDayView1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook2_ActiveDayAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook2_AppointmentAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook2_DayWithActivityAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_ActiveDayAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_AlternateMonthAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_AlternateMonthDayAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_AlternateMonthDayHeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_AppointmentAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_DayWithActivityAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_NoteAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_TodayAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraCalendarLook1_TodayHeaderAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendar))
        Dim UltraButton10_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraButton10_HotTrackAppearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSleepForwardMonth_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSleepBackMonth_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblSleepMonth_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel89_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.UltraDayView1 = New Infragistics.Win.UltraWinSchedule.UltraDayView()
        Me.UltraCalendarInfo1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarInfo(Me.components)
        Me.DsScheduler1 = New BabyMonitor.dsScheduler()
        Me.UltraCalendarLook2 = New Infragistics.Win.UltraWinSchedule.UltraCalendarLook(Me.components)
        Me.UltraCalendarLook1 = New Infragistics.Win.UltraWinSchedule.UltraCalendarLook(Me.components)
        Me.UltraMonthViewSingle1 = New Infragistics.Win.UltraWinSchedule.UltraMonthViewSingle()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.daScheduler = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand = New System.Data.OleDb.OleDbCommand()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton()
        Me.lblSleepForwardMonth = New Infragistics.Win.Misc.UltraLabel()
        Me.lblSleepBackMonth = New Infragistics.Win.Misc.UltraLabel()
        Me.lblSleepMonth = New Infragistics.Win.Misc.UltraLabel()
        Me.UltraLabel89 = New Infragistics.Win.Misc.UltraLabel()
        CType(Me.UltraDayView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsScheduler1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraMonthViewSingle1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'UltraDayView1
        '
        UltraDayView1_Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UltraDayView1.Appearance = UltraDayView1_Appearance
        Me.UltraDayView1.AutoAppointmentDialog = False
        Me.UltraDayView1.BorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.UltraDayView1.CalendarInfo = Me.UltraCalendarInfo1
        Me.UltraDayView1.CalendarLook = Me.UltraCalendarLook2
        Me.UltraDayView1.DayTextFormat = "dddd dd MMMM yyyy"
        Me.UltraDayView1.Location = New System.Drawing.Point(3, 432)
        Me.UltraDayView1.Name = "UltraDayView1"
        Me.UltraDayView1.Size = New System.Drawing.Size(352, 245)
        Me.UltraDayView1.TabIndex = 3
        Me.UltraDayView1.Text = "UltraDayView1"
        Me.UltraDayView1.TimeSlotInterval = Infragistics.Win.UltraWinSchedule.TimeSlotInterval.SixtyMinutes
        '
        'UltraCalendarInfo1
        '
        Me.UltraCalendarInfo1.AlternateSelectTypeDay = CType(0, Infragistics.Win.UltraWinSchedule.SelectType)
        Me.UltraCalendarInfo1.DataBindingsForNotes.BindingContextControl = Me
        Me.UltraCalendarInfo1.DataBindingsForNotes.DataKeyMember = "ID"
        Me.UltraCalendarInfo1.DataBindingsForNotes.DataMember = "tblTasks"
        Me.UltraCalendarInfo1.DataBindingsForNotes.DataSource = Me.DsScheduler1
        Me.UltraCalendarInfo1.DataBindingsForNotes.DateMember = "due_date"
        Me.UltraCalendarInfo1.DataBindingsForNotes.DateTimeFormatString = "Long Date"
        Me.UltraCalendarInfo1.DataBindingsForNotes.DescriptionMember = "description"
        Me.UltraCalendarInfo1.DataBindingsForNotes.OwnerKeyMember = ""
        Me.UltraCalendarInfo1.DataBindingsForOwners.KeyMember = ""
        '
        'DsScheduler1
        '
        Me.DsScheduler1.DataSetName = "dsScheduler"
        Me.DsScheduler1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraCalendarLook2
        '
        UltraCalendarLook2_ActiveDayAppearance.BackColor = System.Drawing.Color.LightSteelBlue
        Me.UltraCalendarLook2.ActiveDayAppearance = UltraCalendarLook2_ActiveDayAppearance
        UltraCalendarLook2_AppointmentAppearance.BackColor = System.Drawing.Color.Orange
        UltraCalendarLook2_AppointmentAppearance.BackColor2 = System.Drawing.Color.White
        UltraCalendarLook2_AppointmentAppearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        UltraCalendarLook2_AppointmentAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraCalendarLook2_AppointmentAppearance.FontData.Name = "Microsoft Sans Serif"
        UltraCalendarLook2_AppointmentAppearance.FontData.SizeInPoints = 8.25!
        UltraCalendarLook2_AppointmentAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UltraCalendarLook2.AppointmentAppearance = UltraCalendarLook2_AppointmentAppearance
        UltraCalendarLook2_DayWithActivityAppearance.BackColor = System.Drawing.Color.Lavender
        Me.UltraCalendarLook2.DayWithActivityAppearance = UltraCalendarLook2_DayWithActivityAppearance
        Me.UltraCalendarLook2.ViewStyle = CType(4, Infragistics.Win.UltraWinSchedule.ViewStyle)
        '
        'UltraCalendarLook1
        '
        UltraCalendarLook1_ActiveDayAppearance.BackColor = System.Drawing.Color.Transparent
        Me.UltraCalendarLook1.ActiveDayAppearance = UltraCalendarLook1_ActiveDayAppearance
        UltraCalendarLook1_AlternateMonthAppearance.BackColor = System.Drawing.Color.Transparent
        Me.UltraCalendarLook1.AlternateMonthAppearance = UltraCalendarLook1_AlternateMonthAppearance
        UltraCalendarLook1_AlternateMonthDayAppearance.BackColor = System.Drawing.Color.Transparent
        Me.UltraCalendarLook1.AlternateMonthDayAppearance = UltraCalendarLook1_AlternateMonthDayAppearance
        UltraCalendarLook1_AlternateMonthDayHeaderAppearance.BackColor = System.Drawing.Color.Cyan
        UltraCalendarLook1_AlternateMonthDayHeaderAppearance.BackColor2 = System.Drawing.Color.White
        UltraCalendarLook1_AlternateMonthDayHeaderAppearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Me.UltraCalendarLook1.AlternateMonthDayHeaderAppearance = UltraCalendarLook1_AlternateMonthDayHeaderAppearance
        UltraCalendarLook1_AppointmentAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraCalendarLook1_AppointmentAppearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        UltraCalendarLook1_AppointmentAppearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        UltraCalendarLook1_AppointmentAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraCalendarLook1_AppointmentAppearance.FontData.Name = "Microsoft Sans Serif"
        UltraCalendarLook1_AppointmentAppearance.FontData.SizeInPoints = 8.25!
        UltraCalendarLook1_AppointmentAppearance.ForeColor = System.Drawing.Color.Azure
        Me.UltraCalendarLook1.AppointmentAppearance = UltraCalendarLook1_AppointmentAppearance
        UltraCalendarLook1_DayWithActivityAppearance.BackColor = System.Drawing.Color.Lavender
        Me.UltraCalendarLook1.DayWithActivityAppearance = UltraCalendarLook1_DayWithActivityAppearance
        UltraCalendarLook1_NoteAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraCalendarLook1_NoteAppearance.BackColor2 = System.Drawing.Color.White
        UltraCalendarLook1_NoteAppearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        UltraCalendarLook1_NoteAppearance.BorderColor = System.Drawing.Color.Silver
        UltraCalendarLook1_NoteAppearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.UltraCalendarLook1.NoteAppearance = UltraCalendarLook1_NoteAppearance
        UltraCalendarLook1_TodayAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.UltraCalendarLook1.TodayAppearance = UltraCalendarLook1_TodayAppearance
        UltraCalendarLook1_TodayHeaderAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        UltraCalendarLook1_TodayHeaderAppearance.BackColor2 = System.Drawing.Color.White
        UltraCalendarLook1_TodayHeaderAppearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Me.UltraCalendarLook1.TodayHeaderAppearance = UltraCalendarLook1_TodayHeaderAppearance
        Me.UltraCalendarLook1.ViewStyle = CType(4, Infragistics.Win.UltraWinSchedule.ViewStyle)
        '
        'UltraMonthViewSingle1
        '
        Me.UltraMonthViewSingle1.AutoAppointmentDialog = False
        Me.UltraMonthViewSingle1.CalendarInfo = Me.UltraCalendarInfo1
        Me.UltraMonthViewSingle1.CalendarLook = Me.UltraCalendarLook1
        Me.UltraMonthViewSingle1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.UltraMonthViewSingle1.Location = New System.Drawing.Point(0, 134)
        Me.UltraMonthViewSingle1.Name = "UltraMonthViewSingle1"
        Me.UltraMonthViewSingle1.ScrollbarVisible = False
        Me.UltraMonthViewSingle1.ScrollChangeSmall = 4
        Me.UltraMonthViewSingle1.ShowClickToAddIndicator = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraMonthViewSingle1.Size = New System.Drawing.Size(1016, 639)
        Me.UltraMonthViewSingle1.TabIndex = 1185
        Me.UltraMonthViewSingle1.TipStyleActivity = CType(2, Infragistics.Win.UltraWinSchedule.TipStyleActivity)
        Me.UltraMonthViewSingle1.UseAppStyling = False
        Me.UltraMonthViewSingle1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraMonthViewSingle1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.UltraMonthViewSingle1.WeekendDisplayStyle = CType(1, Infragistics.Win.UltraWinSchedule.WeekendDisplayStyleEnum)
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     due_date, description, ID,(due_date) as end_date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblTasks" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "WH" & _
            "ERE     (complete = '') OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      (complet" & _
            "e IS NULL)"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'daScheduler
        '
        Me.daScheduler.DeleteCommand = Me.OleDbDeleteCommand
        Me.daScheduler.InsertCommand = Me.OleDbInsertCommand
        Me.daScheduler.SelectCommand = Me.OleDbSelectCommand1
        Me.daScheduler.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTasks", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("due_date", "due_date"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("end_date", "end_date")})})
        Me.daScheduler.UpdateCommand = Me.OleDbUpdateCommand
        '
        'OleDbDeleteCommand
        '
        Me.OleDbDeleteCommand.CommandText = resources.GetString("OleDbDeleteCommand.CommandText")
        Me.OleDbDeleteCommand.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("IsNull_due_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_due_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_end_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_end_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbInsertCommand
        '
        Me.OleDbInsertCommand.CommandText = "INSERT INTO `tblTasks` (`due_date`, `description`, `end_date`) VALUES (?, ?, ?)"
        Me.OleDbInsertCommand.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("due_date", System.Data.OleDb.OleDbType.[Date], 0, "due_date"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("end_date", System.Data.OleDb.OleDbType.[Date], 0, "end_date")})
        '
        'OleDbUpdateCommand
        '
        Me.OleDbUpdateCommand.CommandText = resources.GetString("OleDbUpdateCommand.CommandText")
        Me.OleDbUpdateCommand.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("due_date", System.Data.OleDb.OleDbType.[Date], 0, "due_date"), New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("end_date", System.Data.OleDb.OleDbType.[Date], 0, "end_date"), New System.Data.OleDb.OleDbParameter("IsNull_due_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_due_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_end_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_end_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, Nothing)})
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 71)
        Me.Panel1.TabIndex = 1219
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-1, -4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(195, 78)
        Me.PictureBox2.TabIndex = 1228
        Me.PictureBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.UltraButton10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(764, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(252, 71)
        Me.Panel2.TabIndex = 1216
        '
        'UltraButton10
        '
        UltraButton10_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraButton10_Appearance.BackColor2 = System.Drawing.Color.White
        UltraButton10_Appearance.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        UltraButton10_Appearance.BorderColor = System.Drawing.Color.Silver
        UltraButton10_Appearance.ForeColor = System.Drawing.Color.Black
        UltraButton10_Appearance.TextVAlignAsString = "Bottom"
        Me.UltraButton10.Appearance = UltraButton10_Appearance
        Me.UltraButton10.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        UltraButton10_HotTrackAppearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraButton10_HotTrackAppearance.BackColor2 = System.Drawing.Color.White
        UltraButton10_HotTrackAppearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        UltraButton10_HotTrackAppearance.ForeColor = System.Drawing.Color.White
        Me.UltraButton10.HotTrackAppearance = UltraButton10_HotTrackAppearance
        Me.UltraButton10.Location = New System.Drawing.Point(180, 17)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 48)
        Me.UltraButton10.TabIndex = 1215
        Me.UltraButton10.Text = "Exit"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSleepForwardMonth
        '
        lblSleepForwardMonth_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        lblSleepForwardMonth_Appearance.BackColor2 = System.Drawing.Color.Lavender
        lblSleepForwardMonth_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        lblSleepForwardMonth_Appearance.FontData.BoldAsString = "True"
        lblSleepForwardMonth_Appearance.ForeColor = System.Drawing.Color.White
        lblSleepForwardMonth_Appearance.TextHAlignAsString = "Center"
        lblSleepForwardMonth_Appearance.TextVAlignAsString = "Middle"
        Me.lblSleepForwardMonth.Appearance = lblSleepForwardMonth_Appearance
        Me.lblSleepForwardMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepForwardMonth.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepForwardMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepForwardMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepForwardMonth.Location = New System.Drawing.Point(192, 101)
        Me.lblSleepForwardMonth.Name = "lblSleepForwardMonth"
        Me.lblSleepForwardMonth.Size = New System.Drawing.Size(69, 24)
        Me.lblSleepForwardMonth.TabIndex = 1227
        Me.lblSleepForwardMonth.Text = "Forward >"
        Me.lblSleepForwardMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblSleepForwardMonth.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSleepBackMonth
        '
        lblSleepBackMonth_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(126, Byte), Integer), CType(CType(151, Byte), Integer), CType(CType(205, Byte), Integer))
        lblSleepBackMonth_Appearance.BackColor2 = System.Drawing.Color.Lavender
        lblSleepBackMonth_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        lblSleepBackMonth_Appearance.FontData.BoldAsString = "True"
        lblSleepBackMonth_Appearance.ForeColor = System.Drawing.Color.White
        lblSleepBackMonth_Appearance.TextHAlignAsString = "Center"
        lblSleepBackMonth_Appearance.TextVAlignAsString = "Middle"
        Me.lblSleepBackMonth.Appearance = lblSleepBackMonth_Appearance
        Me.lblSleepBackMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepBackMonth.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepBackMonth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblSleepBackMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepBackMonth.Location = New System.Drawing.Point(6, 101)
        Me.lblSleepBackMonth.Name = "lblSleepBackMonth"
        Me.lblSleepBackMonth.Size = New System.Drawing.Size(64, 24)
        Me.lblSleepBackMonth.TabIndex = 1226
        Me.lblSleepBackMonth.Text = "< Back"
        Me.lblSleepBackMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblSleepBackMonth.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSleepMonth
        '
        lblSleepMonth_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(82, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(188, Byte), Integer))
        lblSleepMonth_Appearance.BackColor2 = System.Drawing.Color.Lavender
        lblSleepMonth_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        lblSleepMonth_Appearance.FontData.BoldAsString = "True"
        lblSleepMonth_Appearance.ForeColor = System.Drawing.Color.White
        lblSleepMonth_Appearance.TextHAlignAsString = "Center"
        lblSleepMonth_Appearance.TextVAlignAsString = "Middle"
        Me.lblSleepMonth.Appearance = lblSleepMonth_Appearance
        Me.lblSleepMonth.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepMonth.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        Me.lblSleepMonth.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSleepMonth.Location = New System.Drawing.Point(74, 101)
        Me.lblSleepMonth.Name = "lblSleepMonth"
        Me.lblSleepMonth.Size = New System.Drawing.Size(114, 24)
        Me.lblSleepMonth.TabIndex = 1225
        Me.lblSleepMonth.Text = "December 2008"
        Me.lblSleepMonth.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        Me.lblSleepMonth.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel89
        '
        UltraLabel89_Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        UltraLabel89_Appearance.BackColor2 = System.Drawing.Color.White
        UltraLabel89_Appearance.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        UltraLabel89_Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        UltraLabel89_Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        UltraLabel89_Appearance.TextVAlignAsString = "Middle"
        Me.UltraLabel89.Appearance = UltraLabel89_Appearance
        Me.UltraLabel89.BorderStyleInner = CType(11, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel89.BorderStyleOuter = CType(1, Infragistics.Win.UIElementBorderStyle)
        Me.UltraLabel89.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel89.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel89.Location = New System.Drawing.Point(0, 71)
        Me.UltraLabel89.Name = "UltraLabel89"
        Me.UltraLabel89.Size = New System.Drawing.Size(1016, 21)
        Me.UltraLabel89.TabIndex = 1227
        Me.UltraLabel89.Text = "Month Planner"
        Me.UltraLabel89.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(1016, 773)
        Me.Controls.Add(Me.UltraLabel89)
        Me.Controls.Add(Me.lblSleepForwardMonth)
        Me.Controls.Add(Me.lblSleepBackMonth)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblSleepMonth)
        Me.Controls.Add(Me.UltraMonthViewSingle1)
        Me.Controls.Add(Me.UltraDayView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCalendar"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Month view"
        CType(Me.UltraDayView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsScheduler1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraMonthViewSingle1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents UltraDayView1 As Infragistics.Win.UltraWinSchedule.UltraDayView
    Friend WithEvents UltraMonthViewSingle1 As Infragistics.Win.UltraWinSchedule.UltraMonthViewSingle
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daScheduler As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DsScheduler1 As BabyMonitor.dsScheduler
    Friend WithEvents UltraCalendarInfo1 As Infragistics.Win.UltraWinSchedule.UltraCalendarInfo
    Friend WithEvents OleDbDeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UltraCalendarLook1 As Infragistics.Win.UltraWinSchedule.UltraCalendarLook
    Friend WithEvents UltraCalendarLook2 As Infragistics.Win.UltraWinSchedule.UltraCalendarLook
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel89 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepForwardMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepBackMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblSleepMonth As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
