<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddMedical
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
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim DateButton1 As Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton = New Infragistics.Win.UltraWinSchedule.CalendarCombo.DateButton
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddMedical))
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.UltraTextEditor1 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.DsMedical1 = New BabyMonitor.dsMedical
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.UltraLabel5 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel8 = New Infragistics.Win.Misc.UltraLabel
        Me.txtTask = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.btnCancel = New Infragistics.Win.Misc.UltraButton
        Me.btnSave = New Infragistics.Win.Misc.UltraButton
        Me.uccDate = New Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
        Me.UltraLabel9 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel7 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel34 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel10 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel1 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor3 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel11 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel12 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor4 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel13 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel15 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor5 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.UltraLabel16 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel17 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraLabel18 = New Infragistics.Win.Misc.UltraLabel
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daMedical = New System.Data.OleDb.OleDbDataAdapter
        Me.UltraLabel4 = New Infragistics.Win.Misc.UltraLabel
        Me.UltraTextEditor2 = New Infragistics.Win.UltraWinEditors.UltraTextEditor
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UltraButton10 = New Infragistics.Win.Misc.UltraButton
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedical1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTask, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UltraTextEditor1
        '
        Me.UltraTextEditor1.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.med_description", True))
        Me.UltraTextEditor1.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor1.Location = New System.Drawing.Point(80, 236)
        Me.UltraTextEditor1.MaxLength = 255
        Me.UltraTextEditor1.Multiline = True
        Me.UltraTextEditor1.Name = "UltraTextEditor1"
        Me.UltraTextEditor1.Size = New System.Drawing.Size(349, 90)
        Me.UltraTextEditor1.TabIndex = 4
        Me.UltraTextEditor1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'DsMedical1
        '
        Me.DsMedical1.DataSetName = "dsMedical"
        Me.DsMedical1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\baby.mdb"
        '
        'UltraLabel5
        '
        Appearance1.ForeColor = System.Drawing.Color.DimGray
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Top"
        Me.UltraLabel5.Appearance = Appearance1
        Me.UltraLabel5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel5.Location = New System.Drawing.Point(4, 236)
        Me.UltraLabel5.Name = "UltraLabel5"
        Me.UltraLabel5.Size = New System.Drawing.Size(69, 54)
        Me.UltraLabel5.TabIndex = 1166
        Me.UltraLabel5.Text = "Symptoms /Comments :"
        Me.UltraLabel5.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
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
        Me.UltraLabel8.Location = New System.Drawing.Point(4, 332)
        Me.UltraLabel8.Name = "UltraLabel8"
        Me.UltraLabel8.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel8.TabIndex = 1165
        Me.UltraLabel8.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtTask
        '
        Me.txtTask.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.care_centre", True))
        Me.txtTask.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.txtTask.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTask.Location = New System.Drawing.Point(79, 193)
        Me.txtTask.MaxLength = 255
        Me.txtTask.Multiline = True
        Me.txtTask.Name = "txtTask"
        Me.txtTask.Size = New System.Drawing.Size(349, 21)
        Me.txtTask.TabIndex = 3
        Me.txtTask.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnCancel
        '
        Appearance3.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance3.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance3.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance3.ForeColor = System.Drawing.Color.Azure
        Me.btnCancel.Appearance = Appearance3
        Me.btnCancel.Location = New System.Drawing.Point(811, 463)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 24)
        Me.btnCancel.TabIndex = 1162
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'btnSave
        '
        Appearance4.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance4.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance4.BackGradientStyle = CType(16, Infragistics.Win.GradientStyle)
        Appearance4.ForeColor = System.Drawing.Color.Azure
        Me.btnSave.Appearance = Appearance4
        Me.btnSave.Location = New System.Drawing.Point(709, 463)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(72, 24)
        Me.btnSave.TabIndex = 1161
        Me.btnSave.Text = "Save"
        Me.btnSave.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'uccDate
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.uccDate.Appearance = Appearance5
        Me.uccDate.BackColor = System.Drawing.SystemColors.Window
        Me.uccDate.BorderStyle = CType(15, Infragistics.Win.UIElementBorderStyle)
        Me.uccDate.ButtonStyle = CType(20, Infragistics.Win.UIElementButtonStyle)
        Me.uccDate.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.med_date", True))
        Me.uccDate.DateButtons.Add(DateButton1)
        Me.uccDate.Format = "D"
        Me.uccDate.Location = New System.Drawing.Point(79, 154)
        Me.uccDate.Name = "uccDate"
        Me.uccDate.NonAutoSizeHeight = 21
        Me.uccDate.Size = New System.Drawing.Size(103, 21)
        Me.uccDate.TabIndex = 1
        Me.uccDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        Me.uccDate.Value = New Date(2008, 8, 30, 0, 0, 0, 0)
        '
        'UltraLabel9
        '
        Appearance6.ForeColor = System.Drawing.Color.DimGray
        Appearance6.TextHAlignAsString = "Left"
        Appearance6.TextVAlignAsString = "Middle"
        Me.UltraLabel9.Appearance = Appearance6
        Me.UltraLabel9.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel9.Location = New System.Drawing.Point(4, 190)
        Me.UltraLabel9.Name = "UltraLabel9"
        Me.UltraLabel9.Size = New System.Drawing.Size(55, 24)
        Me.UltraLabel9.TabIndex = 1160
        Me.UltraLabel9.Text = "Clinic"
        Me.UltraLabel9.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel7
        '
        Appearance7.BackColor = System.Drawing.Color.White
        Appearance7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance7.TextHAlignAsString = "Left"
        Appearance7.TextVAlignAsString = "Middle"
        Me.UltraLabel7.Appearance = Appearance7
        Me.UltraLabel7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel7.Location = New System.Drawing.Point(4, 220)
        Me.UltraLabel7.Name = "UltraLabel7"
        Me.UltraLabel7.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel7.TabIndex = 1159
        Me.UltraLabel7.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel34
        '
        Appearance8.BackColor = System.Drawing.Color.White
        Appearance8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.UltraLabel34.Appearance = Appearance8
        Me.UltraLabel34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel34.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel34.Location = New System.Drawing.Point(4, 177)
        Me.UltraLabel34.Name = "UltraLabel34"
        Me.UltraLabel34.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel34.TabIndex = 1157
        Me.UltraLabel34.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel10
        '
        Appearance9.ForeColor = System.Drawing.Color.DimGray
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.UltraLabel10.Appearance = Appearance9
        Me.UltraLabel10.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel10.Location = New System.Drawing.Point(4, 151)
        Me.UltraLabel10.Name = "UltraLabel10"
        Me.UltraLabel10.Size = New System.Drawing.Size(70, 24)
        Me.UltraLabel10.TabIndex = 1155
        Me.UltraLabel10.Text = "Date :"
        Me.UltraLabel10.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel1
        '
        Appearance10.BackColor = System.Drawing.Color.White
        Appearance10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.UltraLabel1.Appearance = Appearance10
        Me.UltraLabel1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.UltraLabel1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel1.Location = New System.Drawing.Point(0, 0)
        Me.UltraLabel1.Name = "UltraLabel1"
        Me.UltraLabel1.Size = New System.Drawing.Size(912, 1)
        Me.UltraLabel1.TabIndex = 1151
        Me.UltraLabel1.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor3
        '
        Me.UltraTextEditor3.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.results", True))
        Me.UltraTextEditor3.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor3.Location = New System.Drawing.Point(80, 355)
        Me.UltraTextEditor3.MaxLength = 255
        Me.UltraTextEditor3.Multiline = True
        Me.UltraTextEditor3.Name = "UltraTextEditor3"
        Me.UltraTextEditor3.Size = New System.Drawing.Size(349, 90)
        Me.UltraTextEditor3.TabIndex = 5
        Me.UltraTextEditor3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel11
        '
        Appearance11.ForeColor = System.Drawing.Color.DimGray
        Appearance11.TextHAlignAsString = "Left"
        Appearance11.TextVAlignAsString = "Middle"
        Me.UltraLabel11.Appearance = Appearance11
        Me.UltraLabel11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel11.Location = New System.Drawing.Point(4, 352)
        Me.UltraLabel11.Name = "UltraLabel11"
        Me.UltraLabel11.Size = New System.Drawing.Size(69, 24)
        Me.UltraLabel11.TabIndex = 1170
        Me.UltraLabel11.Text = "Outcome :"
        Me.UltraLabel11.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel12
        '
        Appearance12.BackColor = System.Drawing.Color.White
        Appearance12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance12.TextHAlignAsString = "Left"
        Appearance12.TextVAlignAsString = "Middle"
        Me.UltraLabel12.Appearance = Appearance12
        Me.UltraLabel12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel12.Location = New System.Drawing.Point(4, 451)
        Me.UltraLabel12.Name = "UltraLabel12"
        Me.UltraLabel12.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel12.TabIndex = 1169
        Me.UltraLabel12.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor4
        '
        Me.UltraTextEditor4.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.medication", True))
        Me.UltraTextEditor4.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor4.Location = New System.Drawing.Point(531, 231)
        Me.UltraTextEditor4.MaxLength = 255
        Me.UltraTextEditor4.Multiline = True
        Me.UltraTextEditor4.Name = "UltraTextEditor4"
        Me.UltraTextEditor4.Size = New System.Drawing.Size(349, 90)
        Me.UltraTextEditor4.TabIndex = 6
        Me.UltraTextEditor4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel13
        '
        Appearance13.ForeColor = System.Drawing.Color.DimGray
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.UltraLabel13.Appearance = Appearance13
        Me.UltraLabel13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel13.Location = New System.Drawing.Point(457, 232)
        Me.UltraLabel13.Name = "UltraLabel13"
        Me.UltraLabel13.Size = New System.Drawing.Size(69, 24)
        Me.UltraLabel13.TabIndex = 1173
        Me.UltraLabel13.Text = "Medications / Instruction :"
        Me.UltraLabel13.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel15
        '
        Appearance14.ForeColor = System.Drawing.Color.DimGray
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.UltraLabel15.Appearance = Appearance14
        Me.UltraLabel15.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel15.Location = New System.Drawing.Point(191, 152)
        Me.UltraLabel15.Name = "UltraLabel15"
        Me.UltraLabel15.Size = New System.Drawing.Size(48, 24)
        Me.UltraLabel15.TabIndex = 1176
        Me.UltraLabel15.Text = "Doctor"
        Me.UltraLabel15.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor5
        '
        Me.UltraTextEditor5.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.follow_up_instructions", True))
        Me.UltraTextEditor5.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor5.Location = New System.Drawing.Point(533, 355)
        Me.UltraTextEditor5.MaxLength = 255
        Me.UltraTextEditor5.Multiline = True
        Me.UltraTextEditor5.Name = "UltraTextEditor5"
        Me.UltraTextEditor5.Size = New System.Drawing.Size(349, 90)
        Me.UltraTextEditor5.TabIndex = 7
        Me.UltraTextEditor5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'UltraLabel16
        '
        Appearance15.ForeColor = System.Drawing.Color.DimGray
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.UltraLabel16.Appearance = Appearance15
        Me.UltraLabel16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel16.Location = New System.Drawing.Point(457, 352)
        Me.UltraLabel16.Name = "UltraLabel16"
        Me.UltraLabel16.Size = New System.Drawing.Size(69, 24)
        Me.UltraLabel16.TabIndex = 1177
        Me.UltraLabel16.Text = "Other notes :"
        Me.UltraLabel16.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel17
        '
        Appearance16.BackColor = System.Drawing.Color.White
        Appearance16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance16.TextHAlignAsString = "Left"
        Appearance16.TextVAlignAsString = "Middle"
        Me.UltraLabel17.Appearance = Appearance16
        Me.UltraLabel17.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel17.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel17.Location = New System.Drawing.Point(457, 332)
        Me.UltraLabel17.Name = "UltraLabel17"
        Me.UltraLabel17.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel17.TabIndex = 1179
        Me.UltraLabel17.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraLabel18
        '
        Appearance17.BackColor = System.Drawing.Color.White
        Appearance17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance17.TextHAlignAsString = "Left"
        Appearance17.TextVAlignAsString = "Middle"
        Me.UltraLabel18.Appearance = Appearance17
        Me.UltraLabel18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel18.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel18.Location = New System.Drawing.Point(457, 451)
        Me.UltraLabel18.Name = "UltraLabel18"
        Me.UltraLabel18.Size = New System.Drawing.Size(425, 1)
        Me.UltraLabel18.TabIndex = 1180
        Me.UltraLabel18.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT     tblMedical.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblMedical"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO `tblMedical` (`med_description`, `med_date`, `care_centre`, `results`, `medication`, `follow_up_date`, `follow_up_instructions`, `doctor`) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"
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
        'UltraLabel4
        '
        Appearance18.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
        Appearance18.BackColor2 = System.Drawing.Color.Lavender
        Appearance18.ForeColor = System.Drawing.Color.Azure
        Appearance18.TextVAlignAsString = "Middle"
        Me.UltraLabel4.Appearance = Appearance18
        Me.UltraLabel4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.UltraLabel4.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraLabel4.Location = New System.Drawing.Point(0, 73)
        Me.UltraLabel4.Name = "UltraLabel4"
        Me.UltraLabel4.Size = New System.Drawing.Size(908, 36)
        Me.UltraLabel4.TabIndex = 1181
        Me.UltraLabel4.Text = "Medical details - Record details of visits to doctors, hospitals or other medical " & _
            "institutions"
        Me.UltraLabel4.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
        '
        'UltraTextEditor2
        '
        Me.UltraTextEditor2.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DsMedical1, "tblMedical.doctor", True))
        Me.UltraTextEditor2.DisplayStyle = CType(7, Infragistics.Win.EmbeddableElementDisplayStyle)
        Me.UltraTextEditor2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UltraTextEditor2.Location = New System.Drawing.Point(235, 154)
        Me.UltraTextEditor2.MaxLength = 255
        Me.UltraTextEditor2.Multiline = True
        Me.UltraTextEditor2.Name = "UltraTextEditor2"
        Me.UltraTextEditor2.Size = New System.Drawing.Size(193, 21)
        Me.UltraTextEditor2.TabIndex = 2
        Me.UltraTextEditor2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Azure
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.UltraButton10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 1)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 3, 25, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(912, 72)
        Me.Panel1.TabIndex = 1255
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox1.Image = My.Resources.Resources.logo_az
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(199, 72)
        Me.PictureBox1.TabIndex = 1214
        Me.PictureBox1.TabStop = False
        '
        'UltraButton10
        '
        Appearance19.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
        Appearance19.BackColor2 = System.Drawing.Color.White
        Appearance19.BackGradientStyle = CType(14, Infragistics.Win.GradientStyle)
        Appearance19.BorderColor = System.Drawing.Color.Silver
        Appearance19.ForeColor = System.Drawing.Color.Black
        Appearance19.TextVAlignAsString = "Bottom"
        Me.UltraButton10.Appearance = Appearance19
        Me.UltraButton10.ButtonStyle = CType(17, Infragistics.Win.UIElementButtonStyle)
        Me.UltraButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UltraButton10.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Appearance20.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Appearance20.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Appearance20.BackGradientStyle = CType(15, Infragistics.Win.GradientStyle)
        Me.UltraButton10.HotTrackAppearance = Appearance20
        Me.UltraButton10.Location = New System.Drawing.Point(860, 19)
        Me.UltraButton10.Name = "UltraButton10"
        Me.UltraButton10.Size = New System.Drawing.Size(48, 41)
        Me.UltraButton10.TabIndex = 1215
        Me.UltraButton10.Text = "Close"
        Me.UltraButton10.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.UltraButton10.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'frmAddMedical
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Azure
        Me.ClientSize = New System.Drawing.Size(912, 502)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UltraTextEditor2)
        Me.Controls.Add(Me.UltraLabel4)
        Me.Controls.Add(Me.UltraLabel18)
        Me.Controls.Add(Me.UltraLabel17)
        Me.Controls.Add(Me.UltraTextEditor5)
        Me.Controls.Add(Me.UltraLabel16)
        Me.Controls.Add(Me.UltraLabel15)
        Me.Controls.Add(Me.UltraTextEditor4)
        Me.Controls.Add(Me.UltraLabel13)
        Me.Controls.Add(Me.UltraTextEditor3)
        Me.Controls.Add(Me.UltraLabel11)
        Me.Controls.Add(Me.UltraLabel12)
        Me.Controls.Add(Me.UltraTextEditor1)
        Me.Controls.Add(Me.UltraLabel5)
        Me.Controls.Add(Me.UltraLabel8)
        Me.Controls.Add(Me.txtTask)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.uccDate)
        Me.Controls.Add(Me.UltraLabel9)
        Me.Controls.Add(Me.UltraLabel7)
        Me.Controls.Add(Me.UltraLabel34)
        Me.Controls.Add(Me.UltraLabel10)
        Me.Controls.Add(Me.UltraLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmAddMedical"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Add / Edit Medical Details"
        CType(Me.UltraTextEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedical1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTask, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uccDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UltraTextEditor2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UltraTextEditor1 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents UltraLabel5 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents txtTask As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents btnCancel As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    Friend WithEvents uccDate As Infragistics.Win.UltraWinSchedule.UltraCalendarCombo
    Friend WithEvents UltraLabel9 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel7 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel34 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel10 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor3 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel11 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel12 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor4 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel13 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel15 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor5 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents UltraLabel16 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel17 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel18 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DsMedical1 As BabyMonitor.dsMedical
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daMedical As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents UltraLabel4 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTextEditor2 As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents UltraButton10 As Infragistics.Win.Misc.UltraButton
End Class
