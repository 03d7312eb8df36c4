<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddNewMedication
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddNewMedication))
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim ValueListItem1 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim ValueListItem2 As Infragistics.Win.ValueListItem = New Infragistics.Win.ValueListItem
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daMedicine = New System.Data.OleDb.OleDbDataAdapter
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel3 = New Infragistics.Win.Misc.UltraLabel
        Me.txtComment = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DsMedicine1 = New BabyMonitor.dsMedicine
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.ucecomplete = New Infragistics.Win.UltraWinEditors.UltraComboEditor
        Me.UltraLabel6 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.txtDescription = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.txtInstructions = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.uceDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedicine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ucecomplete, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInstructions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uceDate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(439, 78)
        Me.Panel1.TabIndex = 1241
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 78)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT     tblMedicine.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMedicine"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO `tblMedicine` (`description`, `complete`, `comment`, `date_of_purchas" & _
            "e`, `instructions`) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("complete", System.Data.OleDb.OleDbType.VarWChar, 0, "complete"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("date_of_purchase", System.Data.OleDb.OleDbType.Date, 0, "date_of_purchase"), New System.Data.OleDb.OleDbParameter("instructions", System.Data.OleDb.OleDbType.VarWChar, 0, "instructions")})
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = resources.GetString("OleDbUpdateCommand2.CommandText")
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("complete", System.Data.OleDb.OleDbType.VarWChar, 0, "complete"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("date_of_purchase", System.Data.OleDb.OleDbType.Date, 0, "date_of_purchase"), New System.Data.OleDb.OleDbParameter("instructions", System.Data.OleDb.OleDbType.VarWChar, 0, "instructions"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_complete", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_complete", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_of_purchase", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_of_purchase", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_of_purchase", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_of_purchase", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_instructions", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "instructions", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "instructions", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = resources.GetString("OleDbDeleteCommand2.CommandText")
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_complete", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_complete", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_date_of_purchase", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "date_of_purchase", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_date_of_purchase", System.Data.OleDb.OleDbType.Date, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "date_of_purchase", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_instructions", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "instructions", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_instructions", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "instructions", System.Data.DataRowVersion.Original, Nothing)})
        '
        'daMedicine
        '
        Me.daMedicine.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daMedicine.InsertCommand = Me.OleDbInsertCommand2
        Me.daMedicine.SelectCommand = Me.OleDbSelectCommand2
        Me.daMedicine.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblMedicine", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("complete", "complete"), New System.Data.Common.DataColumnMapping("comment", "comment"), New System.Data.Common.DataColumnMapping("date_of_purchase", "date_of_purchase"), New System.Data.Common.DataColumnMapping("instructions", "instructions")})})
        Me.daMedicine.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'btnCancel
        '
        Appearance45.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance45.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance45.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance45.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = Appearance45
        Me.btnCancel.ButtonStyle = Infragistics.Win.UIElementButtonStyle.RectangularSoftEdge
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(227, 439)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 25)
        Me.btnCancel.TabIndex = 1233
        Me.btnCancel.Text = "Cancel"
        '
        'btnSave
        '
        Appearance46.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance46.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance46.BackGradientStyle = Infragistics.Win.GradientStyle.ForwardDiagonal
        Appearance46.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance46
        Me.btnSave.ButtonStyle = Infragistics.Win.UIElementButtonStyle.RectangularSoftEdge
        Me.btnSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(125, 439)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(72, 25)
        Me.btnSave.TabIndex = 1222
        Me.btnSave.Text = "Save"
        '
        'UltraLabel1
        '
        Appearance49.BackColor = System.Drawing.Color.White
        Appearance49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance49.TextHAlignAsString = "Left"
        Appearance49.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance49
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(439, 1)
        Me.UltraLabel1.TabIndex = 1224
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel3
        '
        Appearance47.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(199, Byte), Integer))
        Appearance47.BackColor2 = System.Drawing.Color.Lavender
        Appearance47.ForeColor = System.Drawing.Color.Azure
        Appearance47.TextVAlignAsString = "Middle"
        Me.UltraLabel3.Appearance = Appearance47
        Me.UltraLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel3.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel3.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel3.Location = New System.Drawing.Point(-2, 79)
        Me.UltraLabel3.Name = "UltraLabel3"
        Me.UltraLabel3.Size = New System.Drawing.Size(442, 26)
        Me.UltraLabel3.TabIndex = 1223
        Me.UltraLabel3.Text = "  Create /Amend Course of Medication"
        Me.UltraLabel3.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtComment
        '
        Me.txtComment.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedicine1, "tblMedicine.comment", True))
        Me.txtComment.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtComment.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComment.Location = New System.Drawing.Point(125, 201)
        Me.txtComment.MaxLength = 255
        Me.txtComment.Multiline = True
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Size = New System.Drawing.Size(289, 57)
        Me.txtComment.TabIndex = 1256
        '
        'DsMedicine1
        '
        Me.DsMedicine1.DataSetName = "dsMedicine"
        Me.DsMedicine1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UltraLabel8
        '
        Appearance52.BackColor = System.Drawing.Color.White
        Appearance52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance52.TextHAlignAsString = "Left"
        Appearance52.TextVAlignAsString = "Middle"
        Me.UltraLabel8.Appearance = Appearance52
        Me.UltraLabel8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel8.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel8.Location = New System.Drawing.Point(8, 193)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(436, 1)
        Me.UltraLabel8.TabIndex = 1260
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel5
        '
        Appearance53.ForeColor = System.Drawing.Color.DimGray
        Appearance53.TextHAlignAsString = "Left"
        Appearance53.TextVAlignAsString = "Middle"
        Me.UltraLabel5.Appearance = Appearance53
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(6, 138)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(103, 24)
        Me.UltraLabel5.TabIndex = 1261
        Me.UltraLabel5.Text = "Medication Name"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel15
        '
        Appearance54.BackColor = System.Drawing.Color.White
        Appearance54.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance54.TextHAlignAsString = "Left"
        Appearance54.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance54
        Me.UltraLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(13, 333)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(436, 1)
        Me.UltraLabel15.TabIndex = 1264
        Me.UltraLabel15.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'ucecomplete
        '
        Me.ucecomplete.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Default]
        Me.ucecomplete.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedicine1, "tblMedicine.complete", True))
        Me.ucecomplete.DropDownStyle = Infragistics.Win.DropDownStyle.DropDownList
        ValueListItem1.DataValue = "No"
        ValueListItem2.DataValue = "Yes"
        Me.ucecomplete.Items.AddRange(New Infragistics.Win.ValueListItem() {ValueListItem1, ValueListItem2})
        Me.ucecomplete.Location = New System.Drawing.Point(125, 376)
        Me.ucecomplete.Name = "ucecomplete"
        Me.ucecomplete.Size = New System.Drawing.Size(78, 19)
        Me.ucecomplete.TabIndex = 1258
        '
        'UltraLabel6
        '
        Appearance50.ForeColor = System.Drawing.Color.DimGray
        Appearance50.TextHAlignAsString = "Left"
        Appearance50.TextVAlignAsString = "Middle"
        Me.UltraLabel6.Appearance = Appearance50
        Me.UltraLabel6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel6.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel6.Location = New System.Drawing.Point(5, 266)
        Me.UltraLabel6.Name = "UltraLabel6"
        Me.UltraLabel6.Size = New System.Drawing.Size(105, 18)
        Me.UltraLabel6.TabIndex = 1263
        Me.UltraLabel6.Text = "Instructions for use"
        Me.UltraLabel6.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance56.ForeColor = System.Drawing.Color.DimGray
        Appearance56.TextHAlignAsString = "Left"
        Appearance56.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance56
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(6, 201)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(67, 30)
        Me.UltraLabel10.TabIndex = 1265
        Me.UltraLabel10.Text = "Description"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedicine1, "tblMedicine.description", True))
        Me.txtDescription.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtDescription.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(125, 136)
        Me.txtDescription.MaxLength = 255
        Me.txtDescription.Multiline = True
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(289, 54)
        Me.txtDescription.TabIndex = 1254
        '
        'UltraLabel4
        '
        Appearance55.ForeColor = System.Drawing.Color.DimGray
        Appearance55.TextHAlignAsString = "Left"
        Appearance55.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance55
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(6, 342)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(59, 24)
        Me.UltraLabel4.TabIndex = 1259
        Me.UltraLabel4.Text = "Start Date"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel16
        '
        Appearance57.ForeColor = System.Drawing.Color.DimGray
        Appearance57.TextHAlignAsString = "Left"
        Appearance57.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance57
        Me.UltraLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(6, 374)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(99, 24)
        Me.UltraLabel16.TabIndex = 1266
        Me.UltraLabel16.Text = "Course completed"
        Me.UltraLabel16.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtInstructions
        '
        Me.txtInstructions.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedicine1, "tblMedicine.instructions", True))
        Me.txtInstructions.DisplayStyle = Infragistics.Win.EmbeddableElementDisplayStyle.Office2007
        Me.txtInstructions.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInstructions.Location = New System.Drawing.Point(124, 266)
        Me.txtInstructions.MaxLength = 255
        Me.txtInstructions.Multiline = True
        Me.txtInstructions.Name = "txtInstructions"
        Me.txtInstructions.Size = New System.Drawing.Size(288, 57)
        Me.txtInstructions.TabIndex = 1255
        '
        'UltraLabel13
        '
        Appearance51.BackColor = System.Drawing.Color.White
        Appearance51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance51.TextHAlignAsString = "Left"
        Appearance51.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance51
        Me.UltraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Inset
        Me.UltraLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(8, 259)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(436, 1)
        Me.UltraLabel13.TabIndex = 1262
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'uceDate
        '
        Me.uceDate.BackColor = System.Drawing.SystemColors.Window
        Me.uceDate.BorderStyle = Infragistics.Win.UIElementBorderStyle.[Default]
        Me.uceDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedicine1, "tblMedicine.date_of_purchase", True))
        Me.uceDate.DateButtons.Add(DateButton1)
        Me.uceDate.Location = New System.Drawing.Point(125, 343)
        Me.uceDate.Name = "uceDate"
        Me.uceDate.NonAutoSizeHeight = 21
        Me.uceDate.Size = New System.Drawing.Size(90, 21)
        Me.uceDate.TabIndex = 1257
        '
        'frmAddNewMedication
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(439, 479)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.ucecomplete)
        Me.Controls.Add(Me.UltraLabel6)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.txtInstructions)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.uceDate)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.UltraLabel1)
        Me.Controls.Add(Me.UltraLabel3)
        Me.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddNewMedication"
        Me.Text = "frmAddNewMedication"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedicine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ucecomplete, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInstructions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uceDate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daMedicine As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtComment As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents ucecomplete As Infragistics.Win.UltraWinEditors.UltraComboEditor
    Friend WithEvents UltraLabel6 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtDescription As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtInstructions As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents uceDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents DsMedicine1 As BabyMonitor.dsMedicine
End Class
