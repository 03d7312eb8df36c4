'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsDistinctDate"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsDistinctDate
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
        Me.DataSetName = "dsDistinctDate"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsDistinctDate.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Dim table As Global.System.Data.DataTable = New Global.System.Data.DataTable("Table")
        Dim columnfeed As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("feed", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnfeed)
        MyBase.Tables.Add(table)
    End Sub
End Class
