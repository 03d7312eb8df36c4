'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSleep"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsSleep
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSleep"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSleep.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Dim table As Global.System.Data.DataTable = New Global.System.Data.DataTable("tblSleep")
        Dim columnID As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        columnID.AutoIncrement = true
        columnID.AutoIncrementSeed = -1
        columnID.AutoIncrementStep = -1
        columnID.AllowDBNull = false
        columnID.Unique = true
        table.Columns.Add(columnID)
        Dim columntype_of_sleep As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("type_of_sleep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columntype_of_sleep)
        Dim columnhour_of_sleep As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("hour_of_sleep", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnhour_of_sleep)
        Dim columnsleep_date As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("sleep_date", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnsleep_date)
        table.PrimaryKey = New Global.System.Data.DataColumn() {columnID}
        MyBase.Tables.Add(table)
    End Sub
End Class
