<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class contacts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(contacts))
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGridBand1 As Infragistics.Win.UltraWinGrid.UltraGridBand = New Infragistics.Win.UltraWinGrid.UltraGridBand("tblContacts", -1)
        Dim UltraGridColumn1 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("ID")
        Dim UltraGridColumn2 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_name")
        Dim UltraGridColumn3 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_address")
        Dim UltraGridColumn4 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_phone")
        Dim UltraGridColumn5 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_mobile")
        Dim UltraGridColumn6 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_email")
        Dim UltraGridColumn7 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_im")
        Dim UltraGridColumn8 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("contact_details")
        Dim UltraGridColumn9 As Infragistics.Win.UltraWinGrid.UltraGridColumn = New Infragistics.Win.UltraWinGrid.UltraGridColumn("birthday")
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.lblTitle = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daContacts = New System.Data.OleDb.OleDbDataAdapter
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDetails = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DsContacts1 = New BabyMonitor.dsContacts
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.txtEmail = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.txtMobile = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.txtPhone = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.txtName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtAddress = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.btnDelCont = New Infragistics.Win.Misc.UltraButton
        Me.btnEditCont = New Infragistics.Win.Misc.UltraButton
        Me.btnNewCont = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraGrid1 = New Infragistics.Win.UltraWinGrid.UltraGrid
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtSearch = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.uccBirthday = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UltraButton1 = New Infragistics.Win.Misc.UltraButton
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.txtDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContacts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMobile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccBirthday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel13.Size = New System.Drawing.Size(855, 114)
        Me.Panel13.TabIndex = 5
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Me.Panel14.Controls.Add(Me.lblTitle)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel14.Location = New System.Drawing.Point(0, 88)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(855, 26)
        Me.Panel14.TabIndex = 1158
        '
        'lblTitle
        '
        Appearance1.ForeColor = System.Drawing.Color.Azure
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance1
        Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Left
        Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(840, 26)
        Me.lblTitle.TabIndex = 1160
        Me.lblTitle.Text = "Contacts"
        Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     tblContacts.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblContacts"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblContacts` (`contact_name`, `contact_address`, `contact_phone`, `c" & _
            "ontact_mobile`, `contact_email`, `contact_im`, `contact_details`, `birthday`) VA" & _
            "LUES (?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_name"), New System.Data.OleDb.OleDbParameter("contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_address"), New System.Data.OleDb.OleDbParameter("contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_phone"), New System.Data.OleDb.OleDbParameter("contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_mobile"), New System.Data.OleDb.OleDbParameter("contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_email"), New System.Data.OleDb.OleDbParameter("contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_im"), New System.Data.OleDb.OleDbParameter("contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_details"), New System.Data.OleDb.OleDbParameter("birthday", System.Data.OleDb.OleDbType.[Date], 0, "birthday")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_name"), New System.Data.OleDb.OleDbParameter("contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_address"), New System.Data.OleDb.OleDbParameter("contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_phone"), New System.Data.OleDb.OleDbParameter("contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_mobile"), New System.Data.OleDb.OleDbParameter("contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_email"), New System.Data.OleDb.OleDbParameter("contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_im"), New System.Data.OleDb.OleDbParameter("contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_details"), New System.Data.OleDb.OleDbParameter("birthday", System.Data.OleDb.OleDbType.[Date], 0, "birthday"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_phone", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_mobile", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_email", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_im", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_details", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_birthday", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "birthday", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_birthday", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birthday", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_phone", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_mobile", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_email", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_im", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_details", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_birthday", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "birthday", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_birthday", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "birthday", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daContacts
        '
        Me.daContacts.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daContacts.InsertCommand = Me.OleDbInsertCommand1
        Me.daContacts.SelectCommand = Me.OleDbSelectCommand1
        Me.daContacts.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblContacts", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("contact_name", "contact_name"), New System.Data.Common.DataColumnMapping("contact_address", "contact_address"), New System.Data.Common.DataColumnMapping("contact_phone", "contact_phone"), New System.Data.Common.DataColumnMapping("contact_mobile", "contact_mobile"), New System.Data.Common.DataColumnMapping("contact_email", "contact_email"), New System.Data.Common.DataColumnMapping("contact_im", "contact_im"), New System.Data.Common.DataColumnMapping("contact_details", "contact_details"), New System.Data.Common.DataColumnMapping("birthday", "birthday")})})
        Me.daContacts.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'UltraLabel6
        '
        Appearance13.ForeColor = System.Drawing.Color.DimGray
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance13
        Me.UltraLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(409, 481)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel6.TabIndex = 1211
        Me.UltraLabel6.Text = "Details"
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtDetails
        '
        Me.txtDetails.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_details", True))
        Me.txtDetails.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtDetails.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDetails.Location = New System.Drawing.Point(483, 481)
        Me.txtDetails.MaxLength = 255
        Me.txtDetails.Multiline = True
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.ReadOnly = True
        Me.txtDetails.Size = New System.Drawing.Size(349, 90)
        Me.txtDetails.TabIndex = 6
        '
        'DsContacts1
        '
        Me.DsContacts1.DataSetName = "dsContacts"
        Me.DsContacts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel13
        '
        Appearance14.BackColor = System.Drawing.Color.White
        Appearance14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance14
        Me.UltraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(409, 474)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel13.TabIndex = 1210
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel12
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance10
        Me.UltraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(409, 437)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel12.TabIndex = 1209
        Me.UltraLabel12.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel9
        '
        Appearance11.BackColor = System.Drawing.Color.White
        Appearance11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance11
        Me.UltraLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(409, 393)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel9.TabIndex = 1208
        Me.UltraLabel9.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_email", True))
        Me.txtEmail.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtEmail.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmail.Location = New System.Drawing.Point(484, 444)
        Me.txtEmail.MaxLength = 255
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ReadOnly = True
        Me.txtEmail.Size = New System.Drawing.Size(349, 21)
        Me.txtEmail.TabIndex = 5
        '
        'UltraLabel11
        '
        Appearance16.ForeColor = System.Drawing.Color.DimGray
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance16
        Me.UltraLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(409, 444)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel11.TabIndex = 1207
        Me.UltraLabel11.Text = "Email "
        Me.UltraLabel11.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtMobile
        '
        Me.txtMobile.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_mobile", True))
        Me.txtMobile.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtMobile.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMobile.Location = New System.Drawing.Point(485, 408)
        Me.txtMobile.MaxLength = 255
        Me.txtMobile.Name = "txtMobile"
        Me.txtMobile.ReadOnly = True
        Me.txtMobile.Size = New System.Drawing.Size(179, 21)
        Me.txtMobile.TabIndex = 4
        '
        'UltraLabel7
        '
        Appearance9.ForeColor = System.Drawing.Color.DimGray
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance9
        Me.UltraLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(407, 405)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel7.TabIndex = 1206
        Me.UltraLabel7.Text = "Mobile No"
        Me.UltraLabel7.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_phone", True))
        Me.txtPhone.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtPhone.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPhone.Location = New System.Drawing.Point(485, 366)
        Me.txtPhone.MaxLength = 255
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.ReadOnly = True
        Me.txtPhone.Size = New System.Drawing.Size(179, 21)
        Me.txtPhone.TabIndex = 3
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_name", True))
        Me.txtName.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(485, 222)
        Me.txtName.MaxLength = 255
        Me.txtName.Name = "txtName"
        Me.txtName.ReadOnly = True
        Me.txtName.Size = New System.Drawing.Size(349, 21)
        Me.txtName.TabIndex = 1
        '
        'UltraLabel5
        '
        Appearance2.ForeColor = System.Drawing.Color.DimGray
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance2
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(409, 260)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(49, 24)
        Me.UltraLabel5.TabIndex = 1205
        Me.UltraLabel5.Text = "Address"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtAddress
        '
        Me.txtAddress.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_address", True))
        Me.txtAddress.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtAddress.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAddress.Location = New System.Drawing.Point(485, 260)
        Me.txtAddress.MaxLength = 255
        Me.txtAddress.Multiline = True
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ReadOnly = True
        Me.txtAddress.Size = New System.Drawing.Size(349, 90)
        Me.txtAddress.TabIndex = 2
        '
        'UltraLabel8
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance3
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(409, 356)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel8.TabIndex = 1204
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel34
        '
        Appearance5.BackColor = System.Drawing.Color.White
        Appearance5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance5
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(407, 248)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel34.TabIndex = 1203
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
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
        Me.UltraLabel4.Location = New System.Drawing.Point(407, 363)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel4.TabIndex = 1202
        Me.UltraLabel4.Text = "Phone No"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance8.ForeColor = System.Drawing.Color.DimGray
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance8
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(407, 222)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(51, 24)
        Me.UltraLabel10.TabIndex = 1201
        Me.UltraLabel10.Text = "Name"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDelCont
        '
        Appearance25.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance25.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance25.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance25.ForeColor = System.Drawing.Color.Azure
        Me.btnDelCont.Appearance = Appearance25
        Me.btnDelCont.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnDelCont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDelCont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelCont.Location = New System.Drawing.Point(738, 177)
        Me.btnDelCont.Name = "btnDelCont"
        Me.btnDelCont.Size = New System.Drawing.Size(94, 24)
        Me.btnDelCont.TabIndex = 1214
        Me.btnDelCont.Text = "Delete Contact"
        '
        'btnEditCont
        '
        Appearance32.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance32.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance32.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance32.ForeColor = System.Drawing.Color.Azure
        Me.btnEditCont.Appearance = Appearance32
        Me.btnEditCont.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnEditCont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnEditCont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEditCont.Location = New System.Drawing.Point(649, 177)
        Me.btnEditCont.Name = "btnEditCont"
        Me.btnEditCont.Size = New System.Drawing.Size(83, 24)
        Me.btnEditCont.TabIndex = 1213
        Me.btnEditCont.Text = "Edit Contact"
        '
        'btnNewCont
        '
        Appearance27.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance27.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance27.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance27.ForeColor = System.Drawing.Color.Azure
        Me.btnNewCont.Appearance = Appearance27
        Me.btnNewCont.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnNewCont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNewCont.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewCont.Location = New System.Drawing.Point(561, 177)
        Me.btnNewCont.Name = "btnNewCont"
        Me.btnNewCont.Size = New System.Drawing.Size(82, 24)
        Me.btnNewCont.TabIndex = 1212
        Me.btnNewCont.Text = "New Contact"
        '
        'UltraLabel2
        '
        Appearance31.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance31.BackColor2 = System.Drawing.Color.White
        Appearance31.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance31.BorderColor = System.Drawing.Color.Silver
        Appearance31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance31.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance31
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(408, 140)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(425, 25)
        Me.UltraLabel2.TabIndex = 1215
        Me.UltraLabel2.Text = "Contact details"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraGrid1
        '
        Me.UltraGrid1.DataSource = Me.DsContacts1
        Appearance15.BackColor = System.Drawing.SystemColors.Window
        Appearance15.BorderColor = System.Drawing.SystemColors.InactiveCaption
        Me.UltraGrid1.DisplayLayout.Appearance = Appearance15
        UltraGridColumn1.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn1.Header.VisiblePosition = 0
        UltraGridColumn1.Hidden = True
        UltraGridColumn2.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn2.Header.Caption = "Name"
        UltraGridColumn2.Header.VisiblePosition = 1
        UltraGridColumn2.Width = 166
        UltraGridColumn3.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn3.Header.VisiblePosition = 2
        UltraGridColumn3.Hidden = True
        UltraGridColumn4.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn4.Header.Caption = "Phone"
        UltraGridColumn4.Header.VisiblePosition = 3
        UltraGridColumn4.Width = 171
        UltraGridColumn5.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn5.Header.VisiblePosition = 4
        UltraGridColumn5.Hidden = True
        UltraGridColumn6.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn6.Header.VisiblePosition = 5
        UltraGridColumn6.Hidden = True
        UltraGridColumn7.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn7.Header.VisiblePosition = 6
        UltraGridColumn7.Hidden = True
        UltraGridColumn8.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn8.Header.VisiblePosition = 7
        UltraGridColumn8.Hidden = True
        UltraGridColumn9.AutoCompleteMode = Infragistics.Win.AutoCompleteMode.None
        UltraGridColumn9.Header.VisiblePosition = 8
        UltraGridColumn9.Hidden = True
        UltraGridBand1.Columns.AddRange(New Object() {UltraGridColumn1, UltraGridColumn2, UltraGridColumn3, UltraGridColumn4, UltraGridColumn5, UltraGridColumn6, UltraGridColumn7, UltraGridColumn8, UltraGridColumn9})
        Me.UltraGrid1.DisplayLayout.BandsSerializer.Add(UltraGridBand1)
        Me.UltraGrid1.DisplayLayout.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.CaptionVisible = Infragistics.Win.DefaultableBoolean.[False]
        Appearance12.BackColor = System.Drawing.SystemColors.ActiveBorder
        Appearance12.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance12.BackGradientStyle = Infragistics.Win.GradientStyle.Vertical
        Appearance12.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.GroupByBox.Appearance = Appearance12
        Appearance18.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.BandLabelAppearance = Appearance18
        Me.UltraGrid1.DisplayLayout.GroupByBox.BorderStyle = Infragistics.Win.UIElementBorderStyle.Solid
        Me.UltraGrid1.DisplayLayout.GroupByBox.Hidden = True
        Appearance19.BackColor = System.Drawing.SystemColors.ControlLightLight
        Appearance19.BackColor2 = System.Drawing.SystemColors.Control
        Appearance19.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance19.ForeColor = System.Drawing.SystemColors.GrayText
        Me.UltraGrid1.DisplayLayout.GroupByBox.PromptAppearance = Appearance19
        Me.UltraGrid1.DisplayLayout.MaxColScrollRegions = 1
        Me.UltraGrid1.DisplayLayout.MaxRowScrollRegions = 1
        Appearance29.BackColor = System.Drawing.SystemColors.Window
        Appearance29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.UltraGrid1.DisplayLayout.Override.ActiveCellAppearance = Appearance29
        Appearance26.BackColor = System.Drawing.SystemColors.Highlight
        Appearance26.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.UltraGrid1.DisplayLayout.Override.ActiveRowAppearance = Appearance26
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleCell = Infragistics.Win.UIElementBorderStyle.Dotted
        Me.UltraGrid1.DisplayLayout.Override.BorderStyleRow = Infragistics.Win.UIElementBorderStyle.Dotted
        Appearance24.BackColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.CardAreaAppearance = Appearance24
        Appearance22.BorderColor = System.Drawing.Color.Silver
        Appearance22.TextTrimming = Infragistics.Win.TextTrimming.EllipsisCharacter
        Me.UltraGrid1.DisplayLayout.Override.CellAppearance = Appearance22
        Me.UltraGrid1.DisplayLayout.Override.CellClickAction = Infragistics.Win.UltraWinGrid.CellClickAction.RowSelect
        Me.UltraGrid1.DisplayLayout.Override.CellPadding = 0
        Appearance28.BackColor = System.Drawing.SystemColors.Control
        Appearance28.BackColor2 = System.Drawing.SystemColors.ControlDark
        Appearance28.BackGradientAlignment = Infragistics.Win.GradientAlignment.Element
        Appearance28.BackGradientStyle = Infragistics.Win.GradientStyle.Horizontal
        Appearance28.BorderColor = System.Drawing.SystemColors.Window
        Me.UltraGrid1.DisplayLayout.Override.GroupByRowAppearance = Appearance28
        Appearance66.TextHAlignAsString = "Left"
        Me.UltraGrid1.DisplayLayout.Override.HeaderAppearance = Appearance66
        Me.UltraGrid1.DisplayLayout.Override.HeaderClickAction = Infragistics.Win.UltraWinGrid.HeaderClickAction.SortMulti
        Me.UltraGrid1.DisplayLayout.Override.HeaderStyle = Infragistics.Win.HeaderStyle.WindowsXPCommand
        Appearance65.BackColor = System.Drawing.SystemColors.Window
        Appearance65.BorderColor = System.Drawing.Color.Silver
        Me.UltraGrid1.DisplayLayout.Override.RowAppearance = Appearance65
        Me.UltraGrid1.DisplayLayout.Override.RowSelectors = Infragistics.Win.DefaultableBoolean.[False]
        Appearance23.BackColor = System.Drawing.SystemColors.ControlLight
        Me.UltraGrid1.DisplayLayout.Override.TemplateAddRowAppearance = Appearance23
        Me.UltraGrid1.DisplayLayout.ScrollBounds = Infragistics.Win.UltraWinGrid.ScrollBounds.ScrollToFill
        Me.UltraGrid1.DisplayLayout.ScrollStyle = Infragistics.Win.UltraWinGrid.ScrollStyle.Immediate
        Me.UltraGrid1.DisplayLayout.ViewStyleBand = Infragistics.Win.UltraWinGrid.ViewStyleBand.OutlookGroupBy
        Me.UltraGrid1.Location = New System.Drawing.Point(12, 222)
        Me.UltraGrid1.Name = "UltraGrid1"
        Me.UltraGrid1.Size = New System.Drawing.Size(364, 427)
        Me.UltraGrid1.TabIndex = 6
        '
        'btnSave
        '
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance20.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance20.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance20
        Me.btnSave.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(485, 627)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(82, 24)
        Me.btnSave.TabIndex = 1216
        Me.btnSave.Text = "Save"
        Me.btnSave.Visible = False
        '
        'btnCancel
        '
        Appearance17.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance17.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance17.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance17.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = Appearance17
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.Borland
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(587, 627)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(82, 24)
        Me.btnCancel.TabIndex = 1217
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Visible = False
        '
        'UltraLabel3
        '
        Appearance30.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance30.BackColor2 = System.Drawing.Color.White
        Appearance30.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom20Bright
        Appearance30.BorderColor = System.Drawing.Color.Silver
        Appearance30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance30.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance30
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(12, 140)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(364, 25)
        Me.UltraLabel3.TabIndex = 1218
        Me.UltraLabel3.Text = "Contacts"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtSearch
        '
        Me.txtSearch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSearch.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.WindowsVista
        Me.txtSearch.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.Location = New System.Drawing.Point(111, 192)
        Me.txtSearch.MaxLength = 255
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.Size = New System.Drawing.Size(265, 21)
        Me.txtSearch.TabIndex = 1219
        '
        'UltraLabel14
        '
        Appearance4.ForeColor = System.Drawing.Color.DimGray
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance4
        Me.UltraLabel14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(12, 192)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(51, 24)
        Me.UltraLabel14.TabIndex = 1220
        Me.UltraLabel14.Text = "Name"
        Me.UltraLabel14.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel15
        '
        Appearance35.ForeColor = System.Drawing.Color.DimGray
        Appearance35.TextHAlignAsString = "Left"
        Appearance35.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance35
        Me.UltraLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(410, 585)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel15.TabIndex = 1222
        Me.UltraLabel15.Text = "Birthday"
        Me.UltraLabel15.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel16
        '
        Appearance34.BackColor = System.Drawing.Color.White
        Appearance34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance34.TextHAlignAsString = "Left"
        Appearance34.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance34
        Me.UltraLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(408, 579)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel16.TabIndex = 1223
        Me.UltraLabel16.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uccBirthday
        '
        Me.uccBirthday.BackColor = System.Drawing.SystemColors.Window
        Me.uccBirthday.BorderStyle = Infragistics.Win.UIElementBorderStyle.WindowsVista
        Me.uccBirthday.ButtonStyle = Infragistics.Win.UIElementButtonStyle.WindowsVistaButton
        Me.uccBirthday.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.birthday", True))
        Me.uccBirthday.DateButtons.Add(DateButton1)
        Me.uccBirthday.Location = New System.Drawing.Point(484, 590)
        Me.uccBirthday.Name = "uccBirthday"
        Me.uccBirthday.NonAutoSizeHeight = 21
        Me.uccBirthday.ReadOnly = True
        Me.uccBirthday.Size = New System.Drawing.Size(95, 21)
        Me.uccBirthday.TabIndex = 1224
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = Global.BabyMonitor.My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 88)
        Me.PictureBox1.TabIndex = 1216
        Me.PictureBox1.TabStop = False
        '
        'UltraButton1
        '
        Appearance21.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance21.BackColor2 = System.Drawing.Color.White
        Appearance21.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom37
        Appearance21.BorderColor = System.Drawing.Color.Silver
        Appearance21.ForeColor = System.Drawing.Color.Black
        Appearance21.TextVAlignAsString = "Bottom"
        Me.UltraButton1.Appearance = Appearance21
        Me.UltraButton1.ButtonStyle = Infragistics.Win.UIElementButtonStyle.OfficeXPToolbarButton
        Me.UltraButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton1.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance7.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance7.BackColor2 = System.Drawing.Color.White
        Appearance7.BackGradientStyle = Infragistics.Win.GradientStyle.GlassBottom50
        Appearance7.ForeColor = System.Drawing.Color.White
        Me.UltraButton1.HotTrackAppearance = Appearance7
        Me.UltraButton1.Location = New System.Drawing.Point(782, 19)
        Me.UltraButton1.Name = "UltraButton1"
        Me.UltraButton1.Size = New System.Drawing.Size(48, 45)
        Me.UltraButton1.TabIndex = 1217
        Me.UltraButton1.Text = "Exit"
        Me.UltraButton1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'contacts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(855, 660)
        Me.Controls.Add(Me.uccBirthday)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.txtSearch)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.btnDelCont)
        Me.Controls.Add(Me.btnEditCont)
        Me.Controls.Add(Me.btnNewCont)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.txtDetails)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.txtMobile)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.txtPhone)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraGrid1)
        Me.Controls.Add(Me.Panel13)
        Me.ForeColor = System.Drawing.Color.Azure
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "contacts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "contacts"
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        CType(Me.txtDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContacts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMobile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccBirthday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblTitle As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daContacts As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsContacts1 As BabyMonitor.dsContacts
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDetails As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtEmail As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtMobile As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtPhone As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents txtName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtAddress As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnDelCont As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnEditCont As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNewCont As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtSearch As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uccBirthday As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton1 As Infragistics.Win.Misc.UltraButton
End Class
