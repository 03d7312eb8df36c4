Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
    Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
    '
    'UltraButton13
    '
    Me.UltraButton13.TabIndex = 1089
    Me.UltraButton13.Text = "DIARY"
    Me.UltraButton13.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
    '
    'btnNappy
    '
    Appearance169.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
    Appearance169.BackColor2 = System.Drawing.Color.White
    Appearance169.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalWithMirror
    Appearance169.BorderColor = System.Drawing.Color.Silver
    Appearance169.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Appearance169.TextVAlignAsString = "Bottom"
    Me.btnNappy.Appearance = Appearance169
    Me.btnNappy.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
    Me.btnNappy.Cursor = System.Windows.Forms.Cursors.Hand
    Me.btnNappy.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Appearance170.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance170.BackColor2 = System.Drawing.Color.White
    Appearance170.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalWithMirror
    Appearance170.BorderColor = System.Drawing.Color.Silver
    Appearance170.ForeColor = System.Drawing.Color.Azure
    Me.btnNappy.HotTrackAppearance = Appearance170
    Me.btnNappy.Location = New System.Drawing.Point(490, 12)
    Me.btnNappy.Name = "btnNappy"
    Me.btnNappy.Size = New System.Drawing.Size(53, 40)
    Me.btnNappy.TabIndex = 1088
    Me.btnNappy.Text = "SLEEP"
    Me.btnNappy.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
    '
    'UltraButton11
    '
    Appearance171.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
    Appearance171.BackColor2 = System.Drawing.Color.White
    Appearance171.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalWithMirror
    Appearance171.BorderColor = System.Drawing.Color.Silver
    Appearance171.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    Appearance171.TextVAlignAsString = "Bottom"
    Me.UltraButton11.Appearance = Appearance171
    Me.UltraButton11.ButtonStyle = Infragistics.Win.UIElementButtonStyle.ButtonSoft
    Me.UltraButton11.Cursor = System.Windows.Forms.Cursors.Hand
    Me.UltraButton11.Font = New System.Drawing.Font("Calibri", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Appearance172.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance172.BackColor2 = System.Drawing.Color.White
    Appearance172.BackGradientStyle = Infragistics.Win.GradientStyle.HorizontalWithMirror
    Appearance172.BorderColor = System.Drawing.Color.Silver
    Appearance172.ForeColor = System.Drawing.Color.Azure
    Me.UltraButton11.HotTrackAppearance = Appearance172
    Me.UltraButton11.Location = New System.Drawing.Point(432, 12)
    Me.UltraButton11.Name = "UltraButton11"
    Me.UltraButton11.Size = New System.Drawing.Size(54, 40)
    Me.UltraButton11.TabIndex = 1087
    Me.UltraButton11.Text = "FEEDING"
    Me.UltraButton11.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
    '
    'Panel14
    '
    Me.Panel14.Controls.Add(Me.lblNextFeedHeader)
    Me.Panel14.Controls.Add(Me.lblTitle)
    Me.Panel14.Dock = System.Windows.Forms.DockStyle.Bottom
    Me.Panel14.Location = New System.Drawing.Point(0, 66)
    Me.Panel14.Name = "Panel14"
    Me.Panel14.Size = New System.Drawing.Size(1098, 27)
    Me.Panel14.TabIndex = 1158
    '
    'lblNextFeedHeader
    '
    Appearance173.BackColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance173.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Appearance173.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
    Appearance173.BorderColor = System.Drawing.Color.Azure
    Appearance173.ForeColor = System.Drawing.Color.Azure
    Appearance173.TextHAlignAsString = "Center"
    Appearance173.TextVAlignAsString = "Middle"
    Me.lblNextFeedHeader.Appearance = Appearance173
    Me.lblNextFeedHeader.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.RaisedSoft
    Me.lblNextFeedHeader.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
    Me.lblNextFeedHeader.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblNextFeedHeader.Location = New System.Drawing.Point(936, 3)
    Me.lblNextFeedHeader.Name = "lblNextFeedHeader"
    Me.lblNextFeedHeader.Size = New System.Drawing.Size(153, 22)
    Me.lblNextFeedHeader.TabIndex = 1161
    Me.lblNextFeedHeader.Text = "Time last fed :"
    Me.lblNextFeedHeader.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    '
    'lblTitle
    '
    Appearance174.BackColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(127, Byte), Integer), CType(CType(199, Byte), Integer))
    Appearance174.ForeColor = System.Drawing.Color.Azure
    Appearance174.TextHAlignAsString = "Left"
    Appearance174.TextVAlignAsString = "Middle"
    Me.lblTitle.Appearance = Appearance174
    Me.lblTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
    Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Fill
    Me.lblTitle.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.lblTitle.Location = New System.Drawing.Point(0, 0)
    Me.lblTitle.Name = "lblTitle"
    Me.lblTitle.Size = New System.Drawing.Size(1098, 27)
    Me.lblTitle.TabIndex = 1160
    Me.lblTitle.Text = "Gallery view "
    Me.lblTitle.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    '
    'UltraLabel52
    '
    Appearance175.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(197, Byte), Integer), CType(CType(230, Byte), Integer))
    Appearance175.BackColor2 = System.Drawing.Color.White
    Appearance175.BackGradientStyle = Infragistics.Win.GradientStyle.BackwardDiagonal
    Appearance175.BorderColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
    Appearance175.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(89, Byte), Integer), CType(CType(152, Byte), Integer))
    Appearance175.TextVAlignAsString = "Middle"
    Me.UltraLabel52.Appearance = Appearance175
    Me.UltraLabel52.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Rounded1Etched
    Me.UltraLabel52.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
    Me.UltraLabel52.Dock = System.Windows.Forms.DockStyle.Fill
    Me.UltraLabel52.Font = New System.Drawing.Font("Calibri", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.UltraLabel52.Location = New System.Drawing.Point(0, 0)
    Me.UltraLabel52.Name = "UltraLabel52"
    Me.UltraLabel52.Size = New System.Drawing.Size(1098, 93)
    Me.UltraLabel52.TabIndex = 1212
    Me.UltraLabel52.UseFlatMode = Infragistics.Win.DefaultableBoolean.[True]
    '
    'DsSolidMini1
    '
    Me.DsSolidMini1.DataSetName = "dsSolidMini"
    Me.DsSolidMini1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'OleDbSelectCommand5
    '
    Me.OleDbSelectCommand5.CommandText = "SELECT     ID, description, due_date, complete, comment, medical_id, end_date" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblTasks"
    Me.OleDbSelectCommand5.Connection = Me.OleDbConnection1
    '
    'OleDbInsertCommand3
    '
    Me.OleDbInsertCommand3.CommandText = "INSERT INTO `tblTasks` (`description`, `due_date`, `complete`, `comment`, `medica" & _
        "l_id`, `end_date`) VALUES (?, ?, ?, ?, ?, ?)"
    Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
    Me.OleDbInsertCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("due_date", System.Data.OleDb.OleDbType.[Date], 0, "due_date"), New System.Data.OleDb.OleDbParameter("complete", System.Data.OleDb.OleDbType.VarWChar, 0, "complete"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("medical_id", System.Data.OleDb.OleDbType.[Integer], 0, "medical_id"), New System.Data.OleDb.OleDbParameter("end_date", System.Data.OleDb.OleDbType.[Date], 0, "end_date")})
    '
    'OleDbUpdateCommand3
    '
    Me.OleDbUpdateCommand3.CommandText = resources.GetString("OleDbUpdateCommand3.CommandText")
    Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
    Me.OleDbUpdateCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("description", System.Data.OleDb.OleDbType.VarWChar, 0, "description"), New System.Data.OleDb.OleDbParameter("due_date", System.Data.OleDb.OleDbType.[Date], 0, "due_date"), New System.Data.OleDb.OleDbParameter("complete", System.Data.OleDb.OleDbType.VarWChar, 0, "complete"), New System.Data.OleDb.OleDbParameter("comment", System.Data.OleDb.OleDbType.VarWChar, 0, "comment"), New System.Data.OleDb.OleDbParameter("medical_id", System.Data.OleDb.OleDbType.[Integer], 0, "medical_id"), New System.Data.OleDb.OleDbParameter("end_date", System.Data.OleDb.OleDbType.[Date], 0, "end_date"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_due_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_due_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_complete", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_complete", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medical_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medical_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medical_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medical_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_end_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_end_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, Nothing)})
    '
    'OleDbDeleteCommand3
    '
    Me.OleDbDeleteCommand3.CommandText = resources.GetString("OleDbDeleteCommand3.CommandText")
    Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
    Me.OleDbDeleteCommand3.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_description", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_description", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "description", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_due_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_due_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "due_date", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_complete", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_complete", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "complete", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comment", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comment", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comment", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_medical_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "medical_id", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_medical_id", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "medical_id", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_end_date", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_end_date", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "end_date", System.Data.DataRowVersion.Original, Nothing)})
    '
    'daTasks
    '
    Me.daTasks.DeleteCommand = Me.OleDbDeleteCommand3
    Me.daTasks.InsertCommand = Me.OleDbInsertCommand3
    Me.daTasks.SelectCommand = Me.OleDbSelectCommand5
    Me.daTasks.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblTasks", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("description", "description"), New System.Data.Common.DataColumnMapping("due_date", "due_date"), New System.Data.Common.DataColumnMapping("complete", "complete"), New System.Data.Common.DataColumnMapping("comment", "comment"), New System.Data.Common.DataColumnMapping("medical_id", "medical_id"), New System.Data.Common.DataColumnMapping("end_date", "end_date")})})
    Me.daTasks.UpdateCommand = Me.OleDbUpdateCommand3
    '
    'daNappy
    '
    Me.daNappy.DeleteCommand = Me.OleDbCommand1
    Me.daNappy.InsertCommand = Me.OleDbCommand2
    Me.daNappy.SelectCommand = Me.OleDbCommand3
    Me.daNappy.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "tblNappy", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ID", "ID"), New System.Data.Common.DataColumnMapping("wet", "wet"), New System.Data.Common.DataColumnMapping("dirty", "dirty"), New System.Data.Common.DataColumnMapping("nappy_time", "nappy_time"), New System.Data.Common.DataColumnMapping("disposition", "disposition"), New System.Data.Common.DataColumnMapping("texture", "texture"), New System.Data.Common.DataColumnMapping("comments", "comments"), New System.Data.Common.DataColumnMapping("cream1", "cream1"), New System.Data.Common.DataColumnMapping("cream2", "cream2"), New System.Data.Common.DataColumnMapping("cream3", "cream3"), New System.Data.Common.DataColumnMapping("cream4", "cream4"), New System.Data.Common.DataColumnMapping("cream5", "cream5"), New System.Data.Common.DataColumnMapping("cream6", "cream6"), New System.Data.Common.DataColumnMapping("nappytype", "nappytype"), New System.Data.Common.DataColumnMapping("rash_status", "rash_status")})})
    Me.daNappy.UpdateCommand = Me.OleDbCommand4
    '
    'OleDbCommand1
    '
    Me.OleDbCommand1.CommandText = resources.GetString("OleDbCommand1.CommandText")
    Me.OleDbCommand1.Connection = Me.OleDbConnection1
    Me.OleDbCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_wet", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_wet", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dirty", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dirty", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_nappy_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nappy_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_nappy_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nappy_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_disposition", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "disposition", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_disposition", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "disposition", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_texture", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "texture", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_texture", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "texture", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comments", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comments", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comments", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comments", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream1", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream2", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream2", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream3", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream3", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream3", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream3", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream4", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream4", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream4", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream4", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream5", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream5", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream5", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream5", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream6", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream6", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream6", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream6", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_nappytype", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nappytype", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_nappytype", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nappytype", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_rash_status", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "rash_status", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_rash_status", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rash_status", System.Data.DataRowVersion.Original, Nothing)})
    '
    'OleDbCommand2
    '
    Me.OleDbCommand2.CommandText = resources.GetString("OleDbCommand2.CommandText")
    Me.OleDbCommand2.Connection = Me.OleDbConnection1
    Me.OleDbCommand2.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("wet", System.Data.OleDb.OleDbType.VarWChar, 0, "wet"), New System.Data.OleDb.OleDbParameter("dirty", System.Data.OleDb.OleDbType.VarWChar, 0, "dirty"), New System.Data.OleDb.OleDbParameter("nappy_time", System.Data.OleDb.OleDbType.[Date], 0, "nappy_time"), New System.Data.OleDb.OleDbParameter("disposition", System.Data.OleDb.OleDbType.VarWChar, 0, "disposition"), New System.Data.OleDb.OleDbParameter("texture", System.Data.OleDb.OleDbType.VarWChar, 0, "texture"), New System.Data.OleDb.OleDbParameter("comments", System.Data.OleDb.OleDbType.VarWChar, 0, "comments"), New System.Data.OleDb.OleDbParameter("cream1", System.Data.OleDb.OleDbType.VarWChar, 0, "cream1"), New System.Data.OleDb.OleDbParameter("cream2", System.Data.OleDb.OleDbType.VarWChar, 0, "cream2"), New System.Data.OleDb.OleDbParameter("cream3", System.Data.OleDb.OleDbType.VarWChar, 0, "cream3"), New System.Data.OleDb.OleDbParameter("cream4", System.Data.OleDb.OleDbType.VarWChar, 0, "cream4"), New System.Data.OleDb.OleDbParameter("cream5", System.Data.OleDb.OleDbType.VarWChar, 0, "cream5"), New System.Data.OleDb.OleDbParameter("cream6", System.Data.OleDb.OleDbType.VarWChar, 0, "cream6"), New System.Data.OleDb.OleDbParameter("nappytype", System.Data.OleDb.OleDbType.VarWChar, 0, "nappytype"), New System.Data.OleDb.OleDbParameter("rash_status", System.Data.OleDb.OleDbType.VarWChar, 0, "rash_status")})
    '
    'OleDbCommand3
    '
    Me.OleDbCommand3.CommandText = "SELECT     tblNappy.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblNappy"
    Me.OleDbCommand3.Connection = Me.OleDbConnection1
    '
    'OleDbCommand4
    '
    Me.OleDbCommand4.CommandText = resources.GetString("OleDbCommand4.CommandText")
    Me.OleDbCommand4.Connection = Me.OleDbConnection1
    Me.OleDbCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("wet", System.Data.OleDb.OleDbType.VarWChar, 0, "wet"), New System.Data.OleDb.OleDbParameter("dirty", System.Data.OleDb.OleDbType.VarWChar, 0, "dirty"), New System.Data.OleDb.OleDbParameter("nappy_time", System.Data.OleDb.OleDbType.[Date], 0, "nappy_time"), New System.Data.OleDb.OleDbParameter("disposition", System.Data.OleDb.OleDbType.VarWChar, 0, "disposition"), New System.Data.OleDb.OleDbParameter("texture", System.Data.OleDb.OleDbType.VarWChar, 0, "texture"), New System.Data.OleDb.OleDbParameter("comments", System.Data.OleDb.OleDbType.VarWChar, 0, "comments"), New System.Data.OleDb.OleDbParameter("cream1", System.Data.OleDb.OleDbType.VarWChar, 0, "cream1"), New System.Data.OleDb.OleDbParameter("cream2", System.Data.OleDb.OleDbType.VarWChar, 0, "cream2"), New System.Data.OleDb.OleDbParameter("cream3", System.Data.OleDb.OleDbType.VarWChar, 0, "cream3"), New System.Data.OleDb.OleDbParameter("cream4", System.Data.OleDb.OleDbType.VarWChar, 0, "cream4"), New System.Data.OleDb.OleDbParameter("cream5", System.Data.OleDb.OleDbType.VarWChar, 0, "cream5"), New System.Data.OleDb.OleDbParameter("cream6", System.Data.OleDb.OleDbType.VarWChar, 0, "cream6"), New System.Data.OleDb.OleDbParameter("nappytype", System.Data.OleDb.OleDbType.VarWChar, 0, "nappytype"), New System.Data.OleDb.OleDbParameter("rash_status", System.Data.OleDb.OleDbType.VarWChar, 0, "rash_status"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_wet", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_wet", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "wet", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_dirty", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_dirty", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "dirty", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_nappy_time", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nappy_time", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_nappy_time", System.Data.OleDb.OleDbType.[Date], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nappy_time", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_disposition", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "disposition", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_disposition", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "disposition", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_texture", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "texture", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_texture", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "texture", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_comments", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "comments", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_comments", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "comments", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream1", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream1", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream1", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream1", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream2", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream2", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream2", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream2", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream3", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream3", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream3", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream3", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream4", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream4", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream4", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream4", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream5", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream5", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream5", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream5", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_cream6", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "cream6", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_cream6", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "cream6", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_nappytype", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "nappytype", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_nappytype", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "nappytype", System.Data.DataRowVersion.Original, Nothing), New System.Data.OleDb.OleDbParameter("IsNull_rash_status", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, CType(0, Byte), CType(0, Byte), "rash_status", System.Data.DataRowVersion.Original, True, Nothing), New System.Data.OleDb.OleDbParameter("Original_rash_status", System.Data.OleDb.OleDbType.VarWChar, 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "rash_status", System.Data.DataRowVersion.Original, Nothing)})
    '
    'OleDbSelectCommand6
    '
    Me.OleDbSelectCommand6.CommandText = "SELECT     tblDaily.*" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "FROM         tblDaily" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ORDER BY actual_date"
    Me.OleDbSelectCommand6.Connection = Me.OleDbConnection1
    '
    'OleDbInsertCommand4
    '
    Me.OleDbInsertCommand4.CommandText = resources.GetString("OleDbInsertCommand4.CommandText")
    Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
    Me.OleDbInsertCommand4.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("day_no", System.Data.OleDb.OleDbType.[Date], 0, "day_no"), New System.Data.OleDb.OleDbParameter("weight", System.Data.OleDb.OleDbType.[Integer], 0, "weight"), New System.Data.OleDb.OleDbParameter("mum_breakfast", System.Data.OleDb.OleDbType.VarWChar, 0, "mum_breakfast"), New System.Data.OleDb.OleDbParameter("mum_lunch", System.Data.OleDb.OleDbType.VarWChar, 0, "mum_lunch"), New System.Data.OleDb.OleDbParameter("mum_dinner", System.Data.OleDb.OleDbType.VarWChar, 0, "mum_dinner"), New System.Data.OleDb.OleDbParameter("hot_or_warm", System.Data.OleDb.OleDbType.VarWChar, 0, "hot_or_warm"), New System.Data.OleDb.OleDbParameter("picture", System.Data.OleDb.OleDbType.LongVarBinary, 0, "picture"), New System.Data.OleDb.OleDbParameter("actual_date", System.Data.OleDb.OleDbType.[Date], 0, "actual_date"), New System.Data.OleDb.OleDbParameter("feeding_notes", System.Data.OleDb.OleDbType.VarWChar, 0, "feeding_notes"), New System.Data.OleDb.OleDbParameter("behaviour_notes", System.Data.OleDb.OleDbType.VarWChar, 0, "behaviour_notes"), New System.Data.OleDb.OleDbParameter("misc_notes", System.Data.OleDb.OleDbType.VarWChar, 0, "misc_notes"), New System.Data.OleDb.OleDbParameter("mum_notes", System.Data.OleDb.OleDbType.VarWChar, 0, "mum_notes"), New System.Data.OleDb.OleDbParameter("dad_notes", System.Data.OleDb.OleDbType.VarWChar, 0, "dad_notes"), New System.Data.OleDb.OleDbParameter("climate", System.Data.OleDb.OleDbType.VarWChar, 0, "climate"), New System.Data.OleDb.OleDbParameter("disposition_general", System.Data.OleDb.OleDbType.VarWChar, 0, "disposition_general"), New System.Data.OleDb.OleDbParameter("hours_slept", System.Data.OleDb.OleDbType.[Integer], 0, "hours_slept"), New System.Data.OleDb.OleDbParameter("hours_crying", System.Data.OleDb.OleDbType.[Integer], 0, "hours_crying"), New System.Data.OleDb.OleDbParameter("daily_caption", System.Data.OleDb.OleDbType.VarWChar, 0, "daily_caption"), New System.Data.OleDb.OleDbParameter("daily_notes", System.Data.OleDb.OleDbType.VarWChar, 0, "daily_notes"), New System.Data.OleDb.OleDbParameter("daily_activities", System.Data.OleDb.OleDbType.VarWChar, 0, "daily_activities"), New System.Data.OleDb.OleDbParameter("picture_path", System.Data.OleDb.OleDbType.VarWChar, 0, "picture_path"), New System.Data.OleDb.OleDbParameter("length", System.Data.OleDb.OleDbType.[Double], 0, "length"), New System.Data.OleDb.OleDbParameter("diary_entry", System.Data.OleDb.OleDbType.LongVarWChar, 0, "diary_entry")})
    '
    'OleDbUpdateCommand4
    '
    Me.OleDbUpdateCommand4.CommandText = resources.GetString("OleDbUpdateCommand4.CommandText")
    Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
    End Sub

End Class
