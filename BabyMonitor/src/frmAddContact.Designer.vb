<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddContact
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
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddContact))
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DsContacts1 = New BabyMonitor.dsContacts
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel2 = New Infragistics.Win.Misc.UltraLabel
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.txtName = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daContacts = New System.Data.OleDb.OleDbDataAdapter
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel14 = New Infragistics.Win.Misc.UltraLabel
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsContacts1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_address", True))
        Me.txtDescription.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(90, 143)
        Me.txtDescription.MaxLength = 255
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(349, 90)
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DsContacts1
        '
        Me.DsContacts1.DataSetName = "dsContacts"
        Me.DsContacts1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel8
        '
        Appearance2.BackColor = System.Drawing.Color.White
        Appearance2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance2
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(14, 239)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel8.TabIndex = 1180
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel2
        '
        Appearance3.ForeColor = System.Drawing.Color.DimGray
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.UltraLabel2.Appearance = Appearance3
        Me.UltraLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel2.Location = New System.Drawing.Point(12, 64)
        Me.UltraLabel2.Name = "UltraLabel2"
        Me.UltraLabel2.Size = New System.Drawing.Size(325, 24)
        Me.UltraLabel2.TabIndex = 1179
        Me.UltraLabel2.Text = "ENTER CONTACT DETAILS :"
        Me.UltraLabel2.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnCancel
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance4.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance4.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = Appearance4
        Me.btnCancel.Location = New System.Drawing.Point(191, 495)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 1178
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        Appearance5.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance5.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance5.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance5.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance5
        Me.btnSave.Location = New System.Drawing.Point(89, 495)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(72, 24)
        Me.btnSave.TabIndex = 7
        Me.btnSave.Text = "Save"
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel34
        '
        Appearance6.BackColor = System.Drawing.Color.White
        Appearance6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance6
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(12, 131)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel34.TabIndex = 1174
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel4
        '
        Appearance7.ForeColor = System.Drawing.Color.DimGray
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance7
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(12, 246)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel4.TabIndex = 1173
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
        Me.UltraLabel10.Location = New System.Drawing.Point(12, 105)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(51, 24)
        Me.UltraLabel10.TabIndex = 1172
        Me.UltraLabel10.Text = "Name"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel1
        '
        Appearance9.BackColor = System.Drawing.Color.White
        Appearance9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance9
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 36)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(449, 1)
        Me.UltraLabel1.TabIndex = 1170
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel3
        '
        Appearance10.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance10.BackColor2 = System.Drawing.Color.Lavender
        Appearance10.ForeColor = System.Drawing.Color.Azure
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance10
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(449, 36)
        Me.UltraLabel3.TabIndex = 1169
        Me.UltraLabel3.Text = "Contact Details"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'UltraLabel5
        '
        Appearance11.ForeColor = System.Drawing.Color.DimGray
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance11
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(14, 143)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(49, 24)
        Me.UltraLabel5.TabIndex = 1183
        Me.UltraLabel5.Text = "Address"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_name", True))
        Me.txtName.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtName.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.Location = New System.Drawing.Point(90, 105)
        Me.txtName.MaxLength = 255
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(349, 21)
        Me.txtName.TabIndex = 1
        Me.txtName.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_phone", True))
        Me.UltraTextEditor3.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor3.Location = New System.Drawing.Point(90, 249)
        Me.UltraTextEditor3.MaxLength = 255
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.Size = New System.Drawing.Size(349, 21)
        Me.UltraTextEditor3.TabIndex = 3
        Me.UltraTextEditor3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel7
        '
        Appearance12.ForeColor = System.Drawing.Color.DimGray
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance12
        Me.UltraLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(12, 288)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel7.TabIndex = 1186
        Me.UltraLabel7.Text = "Mobile No"
        Me.UltraLabel7.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor4
        '
        Me.UltraTextEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_mobile", True))
        Me.UltraTextEditor4.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor4.Location = New System.Drawing.Point(90, 291)
        Me.UltraTextEditor4.MaxLength = 255
        Me.UltraTextEditor4.Name = "UltraTextEditor4"
        Me.UltraTextEditor4.Size = New System.Drawing.Size(349, 21)
        Me.UltraTextEditor4.TabIndex = 4
        Me.UltraTextEditor4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel11
        '
        Appearance13.ForeColor = System.Drawing.Color.DimGray
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance13
        Me.UltraLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(14, 327)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel11.TabIndex = 1188
        Me.UltraLabel11.Text = "Email "
        Me.UltraLabel11.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor5
        '
        Me.UltraTextEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_email", True))
        Me.UltraTextEditor5.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor5.Location = New System.Drawing.Point(89, 327)
        Me.UltraTextEditor5.MaxLength = 255
        Me.UltraTextEditor5.Name = "UltraTextEditor5"
        Me.UltraTextEditor5.Size = New System.Drawing.Size(349, 21)
        Me.UltraTextEditor5.TabIndex = 5
        Me.UltraTextEditor5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel9
        '
        Appearance1.BackColor = System.Drawing.Color.White
        Appearance1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance1
        Me.UltraLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(14, 276)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel9.TabIndex = 1190
        Me.UltraLabel9.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel12
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance17
        Me.UltraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(14, 320)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel12.TabIndex = 1191
        Me.UltraLabel12.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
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
        Me.UltraLabel13.Location = New System.Drawing.Point(14, 357)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel13.TabIndex = 1192
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     ID, contact_name, contact_address, contact_phone, contact_mobile, cont" & _
            "act_email, contact_im, contact_details" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblContacts"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblContacts` (`contact_name`, `contact_address`, `contact_phone`, `" & _
            "contact_mobile`, `contact_email`, `contact_im`, `contact_details`) VALUES (?, ?," & _
            " ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_name"), New System.Data.OleDb.OleDbParameter("contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_address"), New System.Data.OleDb.OleDbParameter("contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_phone"), New System.Data.OleDb.OleDbParameter("contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_mobile"), New System.Data.OleDb.OleDbParameter("contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_email"), New System.Data.OleDb.OleDbParameter("contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_im"), New System.Data.OleDb.OleDbParameter("contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_details")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_name"), New System.Data.OleDb.OleDbParameter("contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_address"), New System.Data.OleDb.OleDbParameter("contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_phone"), New System.Data.OleDb.OleDbParameter("contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_mobile"), New System.Data.OleDb.OleDbParameter("contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_email"), New System.Data.OleDb.OleDbParameter("contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_im"), New System.Data.OleDb.OleDbParameter("contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, "contact_details"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_phone", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_mobile", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_email", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_im", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_details", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_name", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_name", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_name", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_address", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_address", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_address", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_phone", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_phone", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_phone", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_mobile", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_mobile", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_mobile", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_email", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_email", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_email", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_im", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_im", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_im", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_contact_details", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_contact_details", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "contact_details", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daContacts
        '
        Me.daContacts.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daContacts.InsertCommand = Me.OleDbInsertCommand1
        Me.daContacts.SelectCommand = Me.OleDbSelectCommand1
        Me.daContacts.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblContacts", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("contact_name", "contact_name"), New System.Data.Common.DataColumnMapping("contact_address", "contact_address"), New System.Data.Common.DataColumnMapping("contact_phone", "contact_phone"), New System.Data.Common.DataColumnMapping("contact_mobile", "contact_mobile"), New System.Data.Common.DataColumnMapping("contact_email", "contact_email"), New System.Data.Common.DataColumnMapping("contact_im", "contact_im"), New System.Data.Common.DataColumnMapping("contact_details", "contact_details")})})
        Me.daContacts.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsContacts1, "tblContacts.contact_details", True))
        Me.UltraTextEditor1.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor1.Location = New System.Drawing.Point(88, 364)
        Me.UltraTextEditor1.MaxLength = 255
        Me.UltraTextEditor1.Multiline = True
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(349, 90)
        Me.UltraTextEditor1.TabIndex = 6
        Me.UltraTextEditor1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel6
        '
        Appearance15.ForeColor = System.Drawing.Color.DimGray
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance15
        Me.UltraLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(14, 364)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel6.TabIndex = 1194
        Me.UltraLabel6.Text = "Details"
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel14
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel14.Appearance = Appearance16
        Me.UltraLabel14.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel14.Location = New System.Drawing.Point(14, 460)
        Me.UltraLabel14.Name = "UltraLabel14"
        Me.UltraLabel14.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel14.TabIndex = 1195
        Me.UltraLabel14.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmAddContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Lavender
        Me.ClientSize = New System.Drawing.Size(449, 570)
        Me.Controls.Add(Me.UltraLabel14)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraTextEditor1)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraTextEditor5)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraTextEditor4)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraTextEditor3)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel2)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAddContact"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "BabyBio"
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsContacts1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtName As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsContacts1 As BabyMonitor.dsContacts
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daContacts As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel14 As Infragistics.Win.Misc.UltraLabel
End Class
