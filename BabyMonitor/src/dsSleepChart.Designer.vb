'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSleepChart"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsSleepChart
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
        Me.DataSetName = "dsSleepChart"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSleepChart.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Dim table As Global.System.Data.DataTable = New Global.System.Data.DataTable("tblSleepChart")
        Dim columnsleep_date As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("sleep_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnsleep_date)
        Dim column_1 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_1.DefaultValue = ""
        table.Columns.Add(column_1)
        Dim column_2 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_2.DefaultValue = ""
        table.Columns.Add(column_2)
        Dim column_3 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_3.DefaultValue = ""
        table.Columns.Add(column_3)
        Dim column_4 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_4.DefaultValue = ""
        table.Columns.Add(column_4)
        Dim column_5 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_5.DefaultValue = ""
        table.Columns.Add(column_5)
        Dim column_6 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_6.DefaultValue = ""
        table.Columns.Add(column_6)
        Dim column_7 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_7.DefaultValue = ""
        table.Columns.Add(column_7)
        Dim column_8 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_8.DefaultValue = ""
        table.Columns.Add(column_8)
        Dim column_9 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_9.DefaultValue = ""
        table.Columns.Add(column_9)
        Dim column_10 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_10.DefaultValue = ""
        table.Columns.Add(column_10)
        Dim column_11 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_11.DefaultValue = ""
        table.Columns.Add(column_11)
        Dim column_12 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("12", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_12.DefaultValue = ""
        table.Columns.Add(column_12)
        Dim column_13 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("13", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_13.DefaultValue = ""
        table.Columns.Add(column_13)
        Dim column_14 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("14", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_14.DefaultValue = ""
        table.Columns.Add(column_14)
        Dim column_15 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("15", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_15.DefaultValue = ""
        table.Columns.Add(column_15)
        Dim column_16 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("16", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_16.DefaultValue = ""
        table.Columns.Add(column_16)
        Dim column_17 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("17", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_17.DefaultValue = ""
        table.Columns.Add(column_17)
        Dim column_18 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("18", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_18.DefaultValue = ""
        table.Columns.Add(column_18)
        Dim column_19 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("19", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_19.DefaultValue = ""
        table.Columns.Add(column_19)
        Dim column_20 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("20", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_20.DefaultValue = ""
        table.Columns.Add(column_20)
        Dim column_21 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("21", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_21.DefaultValue = ""
        table.Columns.Add(column_21)
        Dim column_22 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("22", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_22.DefaultValue = ""
        table.Columns.Add(column_22)
        Dim column_23 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("23", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_23.DefaultValue = ""
        table.Columns.Add(column_23)
        Dim column_24 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("24", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_24.DefaultValue = ""
        table.Columns.Add(column_24)
        Dim column_25 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("25", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_25.DefaultValue = ""
        table.Columns.Add(column_25)
        Dim column_26 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("26", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_26.DefaultValue = ""
        table.Columns.Add(column_26)
        Dim column_27 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("27", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_27.DefaultValue = ""
        table.Columns.Add(column_27)
        Dim column_28 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("28", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_28.DefaultValue = ""
        table.Columns.Add(column_28)
        Dim column_29 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("29", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_29.DefaultValue = ""
        table.Columns.Add(column_29)
        Dim column_30 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("30", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_30.DefaultValue = ""
        table.Columns.Add(column_30)
        Dim column_31 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("31", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_31.DefaultValue = ""
        table.Columns.Add(column_31)
        Dim column_32 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("32", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_32.DefaultValue = ""
        table.Columns.Add(column_32)
        Dim column_33 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("33", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_33.DefaultValue = ""
        table.Columns.Add(column_33)
        Dim column_34 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("34", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_34.DefaultValue = ""
        table.Columns.Add(column_34)
        Dim column_35 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("35", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_35.DefaultValue = ""
        table.Columns.Add(column_35)
        Dim column_36 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("36", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_36.DefaultValue = ""
        table.Columns.Add(column_36)
        Dim column_37 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("37", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_37.DefaultValue = ""
        table.Columns.Add(column_37)
        Dim column_38 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("38", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_38.DefaultValue = ""
        table.Columns.Add(column_38)
        Dim column_39 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("39", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_39.DefaultValue = ""
        table.Columns.Add(column_39)
        Dim column_40 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("40", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_40.DefaultValue = ""
        table.Columns.Add(column_40)
        Dim column_41 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("41", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_41.DefaultValue = ""
        table.Columns.Add(column_41)
        Dim column_42 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("42", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_42.DefaultValue = ""
        table.Columns.Add(column_42)
        Dim column_43 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("43", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_43.DefaultValue = ""
        table.Columns.Add(column_43)
        Dim column_44 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("44", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_44.DefaultValue = ""
        table.Columns.Add(column_44)
        Dim column_45 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("45", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_45.DefaultValue = ""
        table.Columns.Add(column_45)
        Dim column_46 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("46", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_46.DefaultValue = ""
        table.Columns.Add(column_46)
        Dim column_47 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("47", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_47.DefaultValue = ""
        table.Columns.Add(column_47)
        Dim column_48 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("48", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_48.DefaultValue = ""
        table.Columns.Add(column_48)
        Dim column_49 As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("49", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        column_49.DefaultValue = ""
        table.Columns.Add(column_49)
        Dim columnawake As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("awake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnawake)
        Dim columnasleep As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("asleep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnasleep)
        Dim columnnap As Global.System.Data.DataColumn = New Global.System.Data.DataColumn("nap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
        table.Columns.Add(columnnap)
        MyBase.Tables.Add(table)
    End Sub
End Class
