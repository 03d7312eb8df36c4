<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMedicalHistory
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
    Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblMedical", -1)
    Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
    Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("med_description")
    Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("med_date")
    Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("care_centre")
    Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("results")
    Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("medication")
    Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("follow_up_date")
    Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("follow_up_instructions")
    Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("doctor")
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridColumn10 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("lblSummary", 0)
    Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridColumn11 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("lblPlace", 1)
    Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridColumn12 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("lblComments", 2)
    Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridColumn13 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("lblMeds", 3)
    Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridColumn14 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("lblFollowups", 4)
    Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim UltraGridColumn15 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("lblSeparator", 5)
    Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMedicalHistory))
    Me.Panel13 = New System.Windows.Forms.Panel()
    Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.UltraLabel74 = New Infragistics.Win.Misc.UltraLabel()
    Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel()
    Me.Panel14 = New System.Windows.Forms.Panel()
    Me.lblTitle = New Infragistics.Win.Misc.UltraLabel()
    Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
    Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
    Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
    Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
    Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
    Me.daMedical = New System.Data.OleDb.OleDbDataAdapter()
    Me.btnSave = New Infragistics.Win.Misc.UltraButton()
    Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton()
    Me.UltraButton2 = New Infragistics.Win.Misc.UltraButton()
    Me.ugMedical = New Infragistics.Win.UltraWinGrid.UltraGrid()
    Me.DsMedical1 = New BabyMonitor.dsMedical()
    Me.Panel13.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel14.SuspendLayout()
    CType(Me.ugMedical, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsMedical1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Panel13
    '
    Me.Panel13.BackColor = System.Drawing.SystemColors.ControlText
    Me.Panel13.Controls.Add(Me.UltraButton10)
    Me.Panel13.Controls.Add(Me.PictureBox1)
    Me.Panel13.Controls.Add(Me.UltraLabel74)
    Me.Panel13.Controls.Add(Me.UltraLabel1)
    Me.Panel13.Controls.Add(Me.Panel14)
    Me.Panel13.Dock = System.Windows.Forms.DockStyle.Top
    Me.Panel13.Location = New System.Drawing.Point(0, 0)
    Me.Panel13.Name = "Panel13"
    Me.Panel13.Size = New System.Drawing.Size(721, 114)
    Me.Panel13.TabIndex = 3
    '
    'UltraButton10
    '
    Appearance17.BackColor = System.Drawing.Color.Black
    Appearance17.BackColor2 = System.Drawing.Color.White
    Appearance17.ForeColor = System.Drawing.Color.Azure
    Me.UltraButton10.Appearance = Appearance17
    Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
    Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Appearance16.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Appearance16.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Appearance16.BackGradientStyle = Infragistics.Win.GradientStyle.VerticalBump
    Me.UltraButton10.HotTrackAppearance = Appearance16
    Me.UltraButton10.Location = New System.Drawing.Point(623, 26)
    Me.UltraButton10.Name = "UltraButton10"
    Me.UltraButton10.Size = New System.Drawing.Size(74, 28)
    Me.UltraButton10.TabIndex = 1070
    Me.UltraButton10.Text = "Close"
    Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(-1, 0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(68, 54)
    Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
    Me.PictureBox1.TabIndex = 1161
    Me.PictureBox1.TabStop = False
    '
    'UltraLabel74
    '
    Appearance19.ForeColor = System.Drawing.Color.Azure
    Appearance19.TextHAlignAsString = "Left"
    Appearance19.TextVAlignAsString = "Middle"
    Me.UltraLabel74.Appearance = Appearance19
    Me.UltraLabel74.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.UltraLabel74.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
    Me.UltraLabel74.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraLabel74.Location = New System.Drawing.Point(73, 21)
    Me.UltraLabel74.Name = "UltraLabel74"
    Me.UltraLabel74.Size = New System.Drawing.Size(182, 24)
    Me.UltraLabel74.TabIndex = 1160
    Me.UltraLabel74.Text = "empowering parents worldwide"
    Me.UltraLabel74.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    '
    'UltraLabel1
    '
    Appearance3.ForeColor = System.Drawing.Color.Azure
    Appearance3.TextHAlignAsString = "Left"
    Appearance3.TextVAlignAsString = "Middle"
    Me.UltraLabel1.Appearance = Appearance3
    Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
    Me.UltraLabel1.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraLabel1.Location = New System.Drawing.Point(73, 3)
    Me.UltraLabel1.Name = "UltraLabel1"
    Me.UltraLabel1.Size = New System.Drawing.Size(180, 24)
    Me.UltraLabel1.TabIndex = 1159
    Me.UltraLabel1.Text = "Baby Monitor"
    Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    '
    'Panel14
    '
    Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Me.Panel14.Controls.Add(Me.lblTitle)
    Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel14.Location = New System.Drawing.Point(0, 72)
    Me.Panel14.Name = "Panel14"
    Me.Panel14.Size = New System.Drawing.Size(721, 42)
    Me.Panel14.TabIndex = 1158
    '
    'lblTitle
    '
    Appearance2.ForeColor = System.Drawing.Color.Azure
    Appearance2.TextHAlignAsString = "Left"
    Appearance2.TextVAlignAsString = "Middle"
    Me.lblTitle.Appearance = Appearance2
    Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
    Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitle.Location = New System.Drawing.Point(12, 12)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Size = New System.Drawing.Size(1193, 24)
    Me.lblTitle.TabIndex = 1160
    Me.lblTitle.Text = "Medical History"
    Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    '
    'OleDbSelectCommand1
    '
    Me.OleDbSelectCommand1.CommandText = "SELECT     ID, med_description, med_date, care_centre, results, medication, foll" & _
        "ow_up_date, follow_up_instructions, doctor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblM" & _
        "edical"
    Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
    '
    'OleDbConnection1
    '
    Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
    '
    'OleDbInsertCommand1
    '
    Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblMedical` (`med_description`, `med_date`, `care_centre`, `results" & _
        "`, `medication`, `follow_up_date`, `follow_up_instructions`, `doctor`) VALUES (?," & _
        " ?, ?, ?, ?, ?, ?, ?)"
    Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
    Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("med_description", System.Data.OleDb.OleDbType.VarWChar, 0, "med_description"), New System.Data.OleDb.OleDbParameter("med_date", System.Data.OleDb.OleDbType.[Date], 0, "med_date"), New System.Data.OleDb.OleDbParameter("care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, "care_centre"), New System.Data.OleDb.OleDbParameter("results", System.Data.OleDb.OleDbType.VarWChar, 0, "results"), New System.Data.OleDb.OleDbParameter("medication", System.Data.OleDb.OleDbType.VarWChar, 0, "medication"), New System.Data.OleDb.OleDbParameter("follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, "follow_up_date"), New System.Data.OleDb.OleDbParameter("follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, "follow_up_instructions"), New System.Data.OleDb.OleDbParameter("doctor", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor")})
    '
    'OleDbUpdateCommand1
    '
    Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
    Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
    Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("med_description", System.Data.OleDb.OleDbType.VarWChar, 0, "med_description"), New System.Data.OleDb.OleDbParameter("med_date", System.Data.OleDb.OleDbType.[Date], 0, "med_date"), New System.Data.OleDb.OleDbParameter("care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, "care_centre"), New System.Data.OleDb.OleDbParameter("results", System.Data.OleDb.OleDbType.VarWChar, 0, "results"), New System.Data.OleDb.OleDbParameter("medication", System.Data.OleDb.OleDbType.VarWChar, 0, "medication"), New System.Data.OleDb.OleDbParameter("follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, "follow_up_date"), New System.Data.OleDb.OleDbParameter("follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, "follow_up_instructions"), New System.Data.OleDb.OleDbParameter("doctor", System.Data.OleDb.OleDbType.VarWChar, 0, "doctor"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_care_centre", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_results", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_results", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medication", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medication", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_instructions", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_doctor", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_doctor", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, Nothing)})
    '
    'OleDbDeleteCommand1
    '
    Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
    Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
    Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_med_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_med_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "med_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_care_centre", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_care_centre", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "care_centre", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_results", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_results", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "results", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medication", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medication", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medication", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_follow_up_instructions", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_follow_up_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "follow_up_instructions", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_doctor", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_doctor", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "doctor", System.Data.DataRowVersion.Original, Nothing)})
    '
    'daMedical
    '
    Me.daMedical.DeleteCommand = Me.OleDbDeleteCommand1
    Me.daMedical.InsertCommand = Me.OleDbInsertCommand1
    Me.daMedical.SelectCommand = Me.OleDbSelectCommand1
    Me.daMedical.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMedical", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("med_description", "med_description"), New System.Data.Common.DataColumnMapping("med_date", "med_date"), New System.Data.Common.DataColumnMapping("care_centre", "care_centre"), New System.Data.Common.DataColumnMapping("results", "results"), New System.Data.Common.DataColumnMapping("medication", "medication"), New System.Data.Common.DataColumnMapping("follow_up_date", "follow_up_date"), New System.Data.Common.DataColumnMapping("follow_up_instructions", "follow_up_instructions"), New System.Data.Common.DataColumnMapping("doctor", "doctor")})})
    Me.daMedical.UpdateCommand = Me.OleDbUpdateCommand1
    '
    'btnSave
    '
    Appearance34.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance34.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Appearance34.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalBump
    Appearance34.ForeColor = System.Drawing.Color.Azure
    Me.btnSave.Appearance = Appearance34
    Me.btnSave.Location = New System.Drawing.Point(444, 144)
    Me.btnSave.Name = "btnSave"
    Me.btnSave.Size = New System.Drawing.Size(72, 24)
    Me.btnSave.TabIndex = 1126
    Me.btnSave.Text = "New Entry"
    '
    'UltraButton1
    '
    Appearance35.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance35.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Appearance35.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalBump
    Appearance35.ForeColor = System.Drawing.Color.Azure
    Me.UltraButton1.Appearance = Appearance35
    Me.UltraButton1.Location = New System.Drawing.Point(531, 144)
    Me.UltraButton1.Name = "UltraButton1"
    Me.UltraButton1.Size = New System.Drawing.Size(72, 24)
    Me.UltraButton1.TabIndex = 1127
    Me.UltraButton1.Text = "Edit Entry"
    '
    'UltraButton2
    '
    Appearance39.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance39.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Appearance39.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalBump
    Appearance39.ForeColor = System.Drawing.Color.Azure
    Me.UltraButton2.Appearance = Appearance39
    Me.UltraButton2.Location = New System.Drawing.Point(617, 144)
    Me.UltraButton2.Name = "UltraButton2"
    Me.UltraButton2.Size = New System.Drawing.Size(80, 24)
    Me.UltraButton2.TabIndex = 1128
    Me.UltraButton2.Text = "Delete Entry"
    '
    'ugMedical
    '
    Me.ugMedical.DataSource = Me.DsMedical1
    Appearance40.BackColor = System.Drawing.SystemColors.Window
    Appearance40.BorderColor = System.Drawing.SystemColors.InactiveCaption
    Me.ugMedical.DisplayLayout.Appearance = Appearance40
    UltraGridBand1.ColHeadersVisible = False
    UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn1.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn1.Header.VisiblePosition = 0
    UltraGridColumn1.Hidden = True
    UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn2.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn2.Header.VisiblePosition = 1
    UltraGridColumn2.RowLayoutColumnInfo.OriginX = 2
    UltraGridColumn2.RowLayoutColumnInfo.OriginY = 2
    UltraGridColumn2.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(563, 0)
    UltraGridColumn2.RowLayoutColumnInfo.SpanX = 11
    UltraGridColumn2.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn3.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn3.Header.VisiblePosition = 2
    UltraGridColumn3.RowLayoutColumnInfo.OriginX = 2
    UltraGridColumn3.RowLayoutColumnInfo.OriginY = 0
    UltraGridColumn3.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn3.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn4.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn4.Header.VisiblePosition = 3
    UltraGridColumn4.RowLayoutColumnInfo.OriginX = 2
    UltraGridColumn4.RowLayoutColumnInfo.OriginY = 4
    UltraGridColumn4.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(301, 0)
    UltraGridColumn4.RowLayoutColumnInfo.SpanX = 6
    UltraGridColumn4.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn5.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn5.Header.VisiblePosition = 4
    UltraGridColumn5.RowLayoutColumnInfo.OriginX = 2
    UltraGridColumn5.RowLayoutColumnInfo.OriginY = 6
    UltraGridColumn5.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(554, 36)
    UltraGridColumn5.RowLayoutColumnInfo.SpanX = 11
    UltraGridColumn5.RowLayoutColumnInfo.SpanY = 3
    UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn6.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn6.Header.VisiblePosition = 5
    UltraGridColumn6.RowLayoutColumnInfo.OriginX = 2
    UltraGridColumn6.RowLayoutColumnInfo.OriginY = 9
    UltraGridColumn6.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(554, 0)
    UltraGridColumn6.RowLayoutColumnInfo.SpanX = 11
    UltraGridColumn6.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn7.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn7.Header.VisiblePosition = 6
    UltraGridColumn7.RowLayoutColumnInfo.OriginX = 2
    UltraGridColumn7.RowLayoutColumnInfo.OriginY = 11
    UltraGridColumn7.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn7.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn8.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    UltraGridColumn8.Header.VisiblePosition = 7
    UltraGridColumn8.RowLayoutColumnInfo.OriginX = 4
    UltraGridColumn8.RowLayoutColumnInfo.OriginY = 11
    UltraGridColumn8.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(455, 0)
    UltraGridColumn8.RowLayoutColumnInfo.SpanX = 9
    UltraGridColumn8.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    Appearance4.TextHAlignAsString = "Right"
    UltraGridColumn9.CellAppearance = Appearance4
    UltraGridColumn9.Header.VisiblePosition = 8
    UltraGridColumn9.RowLayoutColumnInfo.OriginX = 8
    UltraGridColumn9.RowLayoutColumnInfo.OriginY = 0
    UltraGridColumn9.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(262, 0)
    UltraGridColumn9.RowLayoutColumnInfo.SpanX = 5
    UltraGridColumn9.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn10.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn10.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    Appearance10.BackColor = System.Drawing.Color.White
    Appearance10.FontData.BoldAsString = "False"
    Appearance10.FontData.Name = "Arial"
    Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    UltraGridColumn10.CellAppearance = Appearance10
    UltraGridColumn10.Header.VisiblePosition = 9
    UltraGridColumn10.RowLayoutColumnInfo.OriginX = 0
    UltraGridColumn10.RowLayoutColumnInfo.OriginY = 0
    UltraGridColumn10.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn10.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn11.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn11.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    Appearance11.BackColor = System.Drawing.Color.White
    Appearance11.FontData.BoldAsString = "False"
    Appearance11.FontData.Name = "Arial"
    Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    UltraGridColumn11.CellAppearance = Appearance11
    UltraGridColumn11.Header.VisiblePosition = 10
    UltraGridColumn11.RowLayoutColumnInfo.OriginX = 0
    UltraGridColumn11.RowLayoutColumnInfo.OriginY = 2
    UltraGridColumn11.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn11.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn12.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn12.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    Appearance12.BackColor = System.Drawing.Color.White
    Appearance12.FontData.BoldAsString = "False"
    Appearance12.FontData.Name = "Arial"
    Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    UltraGridColumn12.CellAppearance = Appearance12
    UltraGridColumn12.Header.VisiblePosition = 11
    UltraGridColumn12.RowLayoutColumnInfo.OriginX = 0
    UltraGridColumn12.RowLayoutColumnInfo.OriginY = 4
    UltraGridColumn12.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(0, 34)
    UltraGridColumn12.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn12.RowLayoutColumnInfo.SpanY = 3
    UltraGridColumn13.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn13.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    Appearance13.BackColor = System.Drawing.Color.White
    Appearance13.FontData.BoldAsString = "False"
    Appearance13.FontData.Name = "Arial"
    Appearance13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    UltraGridColumn13.CellAppearance = Appearance13
    UltraGridColumn13.Header.VisiblePosition = 12
    UltraGridColumn13.RowLayoutColumnInfo.OriginX = 0
    UltraGridColumn13.RowLayoutColumnInfo.OriginY = 7
    UltraGridColumn13.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn13.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn14.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn14.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    Appearance14.BackColor = System.Drawing.Color.White
    Appearance14.FontData.BoldAsString = "False"
    Appearance14.FontData.Name = "Arial"
    Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    UltraGridColumn14.CellAppearance = Appearance14
    UltraGridColumn14.Header.VisiblePosition = 13
    UltraGridColumn14.RowLayoutColumnInfo.OriginX = 0
    UltraGridColumn14.RowLayoutColumnInfo.OriginY = 9
    UltraGridColumn14.RowLayoutColumnInfo.SpanX = 2
    UltraGridColumn14.RowLayoutColumnInfo.SpanY = 2
    UltraGridColumn15.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
    UltraGridColumn15.CellActivation = Infragistics.Win.UltraWinGrid.Activation.NoEdit
    Appearance15.BackColor = System.Drawing.Color.Silver
    UltraGridColumn15.CellAppearance = Appearance15
    UltraGridColumn15.Header.VisiblePosition = 14
    UltraGridColumn15.RowLayoutColumnInfo.OriginX = 0
    UltraGridColumn15.RowLayoutColumnInfo.OriginY = 13
    UltraGridColumn15.RowLayoutColumnInfo.PreferredCellSize = New System.Drawing.Size(659, 0)
    UltraGridColumn15.RowLayoutColumnInfo.SpanX = 13
    UltraGridColumn15.RowLayoutColumnInfo.SpanY = 1
    UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9, UltraGridColumn10, UltraGridColumn11, UltraGridColumn12, UltraGridColumn13, UltraGridColumn14, UltraGridColumn15})
    UltraGridBand1.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    UltraGridBand1.UseRowLayout = True
    Me.ugMedical.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
    Me.ugMedical.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.ugMedical.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
    Appearance36.BackColor = System.Drawing.SystemColors.ActiveBorder
    Appearance36.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance36.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
    Appearance36.BorderColor = System.Drawing.SystemColors.Window
    Me.ugMedical.DisplayLayout.GroupByBox.Appearance = Appearance36
    Appearance37.ForeColor = System.Drawing.SystemColors.GrayText
    Me.ugMedical.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance37
    Me.ugMedical.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
    Me.ugMedical.DisplayLayout.GroupByBox.Hidden = True
    Appearance38.BackColor = System.Drawing.SystemColors.ControlLightLight
    Appearance38.BackColor2 = System.Drawing.SystemColors.Control
    Appearance38.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance38.ForeColor = System.Drawing.SystemColors.GrayText
    Me.ugMedical.DisplayLayout.GroupByBox.PromptAppearance = Appearance38
    Me.ugMedical.DisplayLayout.MaxColScrollRegions = 1
    Me.ugMedical.DisplayLayout.MaxRowScrollRegions = 1
    Appearance41.BackColor = System.Drawing.Color.Lavender
    Appearance41.ForeColor = System.Drawing.SystemColors.ControlDarkDark
    Me.ugMedical.DisplayLayout.Override.ActiveCellAppearance = Appearance41
    Appearance5.BackColor = System.Drawing.Color.Lavender
    Appearance5.ForeColor = System.Drawing.SystemColors.ControlDarkDark
    Me.ugMedical.DisplayLayout.Override.ActiveRowAppearance = Appearance5
    Me.ugMedical.DisplayLayout.Override.AllowAddNew = Infragistics.Win.UltraWinGrid.AllowAddNew.No
    Me.ugMedical.DisplayLayout.Override.AllowColMoving = Infragistics.Win.UltraWinGrid.AllowColMoving.NotAllowed
    Me.ugMedical.DisplayLayout.Override.AllowColSizing = Infragistics.Win.UltraWinGrid.AllowColSizing.None
    Me.ugMedical.DisplayLayout.Override.AllowDelete = Infragistics.Win.DefaultableBoolean.[False]
    Me.ugMedical.DisplayLayout.Override.AllowGroupMoving = Infragistics.Win.UltraWinGrid.AllowGroupMoving.NotAllowed
    Me.ugMedical.DisplayLayout.Override.AllowGroupSwapping = Infragistics.Win.UltraWinGrid.AllowGroupSwapping.NotAllowed
    Me.ugMedical.DisplayLayout.Override.AllowMultiCellOperations = Infragistics.Win.UltraWinGrid.AllowMultiCellOperation.None
    Me.ugMedical.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.None
    Me.ugMedical.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
    Appearance6.BackColor = System.Drawing.SystemColors.Window
    Me.ugMedical.DisplayLayout.Override.CardAreaAppearance = Appearance6
    Appearance9.BorderColor = System.Drawing.Color.Silver
    Appearance9.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
    Me.ugMedical.DisplayLayout.Override.CellAppearance = Appearance9
    Me.ugMedical.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.EditAndSelectText
    Me.ugMedical.DisplayLayout.Override.CellPadding = 0
    Appearance7.BackColor = System.Drawing.SystemColors.Control
    Appearance7.BackColor2 = System.Drawing.SystemColors.ControlDark
    Appearance7.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
    Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
    Appearance7.BorderColor = System.Drawing.SystemColors.Window
    Me.ugMedical.DisplayLayout.Override.GroupByRowAppearance = Appearance7
    Appearance1.TextHAlignAsString = "Left"
    Me.ugMedical.DisplayLayout.Override.HeaderAppearance = Appearance1
    Me.ugMedical.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
    Me.ugMedical.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
    Appearance8.BackColor = System.Drawing.SystemColors.Window
    Appearance8.BorderColor = System.Drawing.Color.Silver
    Me.ugMedical.DisplayLayout.Override.RowAppearance = Appearance8
    Me.ugMedical.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
    Appearance18.BackColor = System.Drawing.Color.Lavender
    Me.ugMedical.DisplayLayout.Override.SelectedCellAppearance = Appearance18
    Appearance20.BackColor = System.Drawing.SystemColors.ControlLight
    Me.ugMedical.DisplayLayout.Override.TemplateAddRowAppearance = Appearance20
    Me.ugMedical.DisplayLayout.Scrollbars = Infragistics.Win.UltraWinGrid.Scrollbars.Both
    Me.ugMedical.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
    Me.ugMedical.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
    Me.ugMedical.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
    Me.ugMedical.Location = New System.Drawing.Point(12, 174)
    Me.ugMedical.Name = "ugMedical"
    Me.ugMedical.Size = New System.Drawing.Size(685, 561)
    Me.ugMedical.TabIndex = 4
    Me.ugMedical.Text = "UltraGrid1"
    '
    'DsMedical1
    '
    Me.DsMedical1.DataSetName = "dsMedical"
    Me.DsMedical1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'frmMedicalHistory
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.ActiveCaptionText
    Me.ClientSize = New System.Drawing.Size(721, 747)
    Me.Controls.Add(Me.UltraButton2)
    Me.Controls.Add(Me.UltraButton1)
    Me.Controls.Add(Me.btnSave)
    Me.Controls.Add(Me.ugMedical)
    Me.Controls.Add(Me.Panel13)
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Name = "frmMedicalHistory"
    Me.Text = "frmMedicalHistory"
    Me.Panel13.ResumeLayout(False)
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel14.ResumeLayout(False)
    CType(Me.ugMedical, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsMedical1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents Panel13 As System.Windows.Forms.Panel
  Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents UltraLabel74 As Infragistics.Win.Misc.UltraLabel
  Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
  Friend WithEvents Panel14 As System.Windows.Forms.Panel
  Friend WithEvents lblTitle As Infragistics.Win.Misc.UltraLabel
  Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
  Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
  Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
  Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
  Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
  Friend WithEvents daMedical As System.Data.OleDb.OleDbDataAdapter
  Friend WithEvents DsMedical1 As BabyMonitor.dsMedical
  Friend WithEvents ugMedical As Infragistics.Win.UltraWinGrid.UltraGrid
  Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
  Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
  Friend WithEvents UltraButton2 As Infragistics.Win.Misc.UltraButton
End Class
