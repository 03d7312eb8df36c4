Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsSummary"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsSummary
    Inherits Global.System.Data.DataSet
    
    Private tabletblSummaryData As tblSummaryDataDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblSummaryData")) Is Nothing) Then
                MyBase.Tables.Add(New tblSummaryDataDataTable(ds.Tables("tblSummaryData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblSummaryData() As tblSummaryDataDataTable
        Get
            Return Me.tabletblSummaryData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsSummary = CType(MyBase.Clone,dsSummary)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblSummaryData")) Is Nothing) Then
                MyBase.Tables.Add(New tblSummaryDataDataTable(ds.Tables("tblSummaryData")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblSummaryData = CType(MyBase.Tables("tblSummaryData"),tblSummaryDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletblSummaryData) Is Nothing) Then
                Me.tabletblSummaryData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsSummary"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsSummary.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblSummaryData = New tblSummaryDataDataTable()
        MyBase.Tables.Add(Me.tabletblSummaryData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblSummaryData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsSummary = New dsSummary()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub tblSummaryDataRowChangeEventHandler(ByVal sender As Object, ByVal e As tblSummaryDataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tblSummaryDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnsum_date As Global.System.Data.DataColumn
        
        Private columnbreastl As Global.System.Data.DataColumn
        
        Private columnbreastr As Global.System.Data.DataColumn
        
        Private columnbottleb As Global.System.Data.DataColumn
        
        Private columnbottlef As Global.System.Data.DataColumn
        
        Private columnsolids As Global.System.Data.DataColumn
        
        Private columnnappyw As Global.System.Data.DataColumn
        
        Private columnnappyd As Global.System.Data.DataColumn
        
        Private columnnappyb As Global.System.Data.DataColumn
        
        Private columnsleepawake As Global.System.Data.DataColumn
        
        Private columnsleepnight As Global.System.Data.DataColumn
        
        Private columnsleepnap As Global.System.Data.DataColumn
        
        Private columnmeasureheight As Global.System.Data.DataColumn
        
        Private columnmeasurelength As Global.System.Data.DataColumn
        
        Private columnmeasurehead As Global.System.Data.DataColumn
        
        Private columnmedication As Global.System.Data.DataColumn
        
        Private columngallery_pics As Global.System.Data.DataColumn
        
        Private columngallery_vids As Global.System.Data.DataColumn
        
        Private columndiary_entry As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tblSummaryData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sum_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsum_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breastlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreastl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breastrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreastr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bottlebColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbottleb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bottlefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbottlef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property solidsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsolids
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nappywColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnappyw
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nappydColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnappyd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nappybColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnappyb
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sleepawakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsleepawake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sleepnightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsleepnight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sleepnapColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsleepnap
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property measureheightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmeasureheight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property measurelengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmeasurelength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property measureheadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmeasurehead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property medicationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gallery_picsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngallery_pics
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gallery_vidsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngallery_vids
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property diary_entryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndiary_entry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblSummaryDataRow
            Get
                Return CType(Me.Rows(index),tblSummaryDataRow)
            End Get
        End Property
        
        Public Event tblSummaryDataRowChanging As tblSummaryDataRowChangeEventHandler
        
        Public Event tblSummaryDataRowChanged As tblSummaryDataRowChangeEventHandler
        
        Public Event tblSummaryDataRowDeleting As tblSummaryDataRowChangeEventHandler
        
        Public Event tblSummaryDataRowDeleted As tblSummaryDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblSummaryDataRow(ByVal row As tblSummaryDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblSummaryDataRow( _
                    ByVal sum_date As String,  _
                    ByVal breastl As Double,  _
                    ByVal breastr As Double,  _
                    ByVal bottleb As Double,  _
                    ByVal bottlef As Double,  _
                    ByVal solids As Double,  _
                    ByVal nappyw As Double,  _
                    ByVal nappyd As Double,  _
                    ByVal nappyb As String,  _
                    ByVal sleepawake As String,  _
                    ByVal sleepnight As String,  _
                    ByVal sleepnap As String,  _
                    ByVal measureheight As String,  _
                    ByVal measurelength As String,  _
                    ByVal measurehead As String,  _
                    ByVal medication As String,  _
                    ByVal gallery_pics As String,  _
                    ByVal gallery_vids As String,  _
                    ByVal diary_entry As String) As tblSummaryDataRow
            Dim rowtblSummaryDataRow As tblSummaryDataRow = CType(Me.NewRow,tblSummaryDataRow)
            Dim columnValuesArray() As Object = New Object() {sum_date, breastl, breastr, bottleb, bottlef, solids, nappyw, nappyd, nappyb, sleepawake, sleepnight, sleepnap, measureheight, measurelength, measurehead, medication, gallery_pics, gallery_vids, diary_entry}
            rowtblSummaryDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblSummaryDataRow)
            Return rowtblSummaryDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tblSummaryDataDataTable = CType(MyBase.Clone,tblSummaryDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tblSummaryDataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnsum_date = MyBase.Columns("sum_date")
            Me.columnbreastl = MyBase.Columns("breastl")
            Me.columnbreastr = MyBase.Columns("breastr")
            Me.columnbottleb = MyBase.Columns("bottleb")
            Me.columnbottlef = MyBase.Columns("bottlef")
            Me.columnsolids = MyBase.Columns("solids")
            Me.columnnappyw = MyBase.Columns("nappyw")
            Me.columnnappyd = MyBase.Columns("nappyd")
            Me.columnnappyb = MyBase.Columns("nappyb")
            Me.columnsleepawake = MyBase.Columns("sleepawake")
            Me.columnsleepnight = MyBase.Columns("sleepnight")
            Me.columnsleepnap = MyBase.Columns("sleepnap")
            Me.columnmeasureheight = MyBase.Columns("measureheight")
            Me.columnmeasurelength = MyBase.Columns("measurelength")
            Me.columnmeasurehead = MyBase.Columns("measurehead")
            Me.columnmedication = MyBase.Columns("medication")
            Me.columngallery_pics = MyBase.Columns("gallery_pics")
            Me.columngallery_vids = MyBase.Columns("gallery_vids")
            Me.columndiary_entry = MyBase.Columns("diary_entry")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnsum_date = New Global.System.Data.DataColumn("sum_date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsum_date)
            Me.columnbreastl = New Global.System.Data.DataColumn("breastl", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreastl)
            Me.columnbreastr = New Global.System.Data.DataColumn("breastr", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreastr)
            Me.columnbottleb = New Global.System.Data.DataColumn("bottleb", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbottleb)
            Me.columnbottlef = New Global.System.Data.DataColumn("bottlef", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbottlef)
            Me.columnsolids = New Global.System.Data.DataColumn("solids", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsolids)
            Me.columnnappyw = New Global.System.Data.DataColumn("nappyw", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnappyw)
            Me.columnnappyd = New Global.System.Data.DataColumn("nappyd", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnappyd)
            Me.columnnappyb = New Global.System.Data.DataColumn("nappyb", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnappyb)
            Me.columnsleepawake = New Global.System.Data.DataColumn("sleepawake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsleepawake)
            Me.columnsleepnight = New Global.System.Data.DataColumn("sleepnight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsleepnight)
            Me.columnsleepnap = New Global.System.Data.DataColumn("sleepnap", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsleepnap)
            Me.columnmeasureheight = New Global.System.Data.DataColumn("measureheight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeasureheight)
            Me.columnmeasurelength = New Global.System.Data.DataColumn("measurelength", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeasurelength)
            Me.columnmeasurehead = New Global.System.Data.DataColumn("measurehead", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmeasurehead)
            Me.columnmedication = New Global.System.Data.DataColumn("medication", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedication)
            Me.columngallery_pics = New Global.System.Data.DataColumn("gallery_pics", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngallery_pics)
            Me.columngallery_vids = New Global.System.Data.DataColumn("gallery_vids", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngallery_vids)
            Me.columndiary_entry = New Global.System.Data.DataColumn("diary_entry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndiary_entry)
            Me.columnsum_date.Caption = "month_"
            Me.columnsum_date.MaxLength = 255
            Me.columnbreastl.Caption = "p5"
            Me.columnbreastr.Caption = "p15"
            Me.columnbottleb.Caption = "p25"
            Me.columnbottlef.Caption = "p50"
            Me.columnsolids.Caption = "p75"
            Me.columnnappyw.Caption = "p85"
            Me.columnnappyd.Caption = "p95"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblSummaryDataRow() As tblSummaryDataRow
            Return CType(Me.NewRow,tblSummaryDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tblSummaryDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblSummaryDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tblSummaryDataRowChangedEvent) Is Nothing) Then
                RaiseEvent tblSummaryDataRowChanged(Me, New tblSummaryDataRowChangeEvent(CType(e.Row,tblSummaryDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tblSummaryDataRowChangingEvent) Is Nothing) Then
                RaiseEvent tblSummaryDataRowChanging(Me, New tblSummaryDataRowChangeEvent(CType(e.Row,tblSummaryDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblSummaryDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblSummaryDataRowDeleted(Me, New tblSummaryDataRowChangeEvent(CType(e.Row,tblSummaryDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblSummaryDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblSummaryDataRowDeleting(Me, New tblSummaryDataRowChangeEvent(CType(e.Row,tblSummaryDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblSummaryDataRow(ByVal row As tblSummaryDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSummary = New dsSummary()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblSummaryDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class tblSummaryDataRow
        Inherits Global.System.Data.DataRow
        
        Private tabletblSummaryData As tblSummaryDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblSummaryData = CType(Me.Table,tblSummaryDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sum_date() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.sum_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sum_date' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.sum_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breastl() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.breastlColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breastl' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.breastlColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property breastr() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.breastrColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'breastr' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.breastrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bottleb() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.bottlebColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bottleb' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.bottlebColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bottlef() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.bottlefColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bottlef' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.bottlefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property solids() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.solidsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'solids' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.solidsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nappyw() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.nappywColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nappyw' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.nappywColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nappyd() As Double
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.nappydColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nappyd' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.nappydColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nappyb() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.nappybColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nappyb' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.nappybColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sleepawake() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.sleepawakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sleepawake' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.sleepawakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sleepnight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.sleepnightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sleepnight' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.sleepnightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sleepnap() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.sleepnapColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sleepnap' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.sleepnapColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property measureheight() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.measureheightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'measureheight' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.measureheightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property measurelength() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.measurelengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'measurelength' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.measurelengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property measurehead() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.measureheadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'measurehead' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.measureheadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property medication() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.medicationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'medication' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.medicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gallery_pics() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.gallery_picsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gallery_pics' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.gallery_picsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gallery_vids() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.gallery_vidsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gallery_vids' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.gallery_vidsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property diary_entry() As String
            Get
                Try 
                    Return CType(Me(Me.tabletblSummaryData.diary_entryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'diary_entry' in table 'tblSummaryData' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblSummaryData.diary_entryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Issum_dateNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.sum_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setsum_dateNull()
            Me(Me.tabletblSummaryData.sum_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbreastlNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.breastlColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbreastlNull()
            Me(Me.tabletblSummaryData.breastlColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbreastrNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.breastrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbreastrNull()
            Me(Me.tabletblSummaryData.breastrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbottlebNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.bottlebColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbottlebNull()
            Me(Me.tabletblSummaryData.bottlebColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbottlefNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.bottlefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbottlefNull()
            Me(Me.tabletblSummaryData.bottlefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssolidsNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.solidsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsolidsNull()
            Me(Me.tabletblSummaryData.solidsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnappywNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.nappywColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnappywNull()
            Me(Me.tabletblSummaryData.nappywColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnappydNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.nappydColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnappydNull()
            Me(Me.tabletblSummaryData.nappydColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnappybNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.nappybColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnappybNull()
            Me(Me.tabletblSummaryData.nappybColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssleepawakeNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.sleepawakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsleepawakeNull()
            Me(Me.tabletblSummaryData.sleepawakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssleepnightNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.sleepnightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsleepnightNull()
            Me(Me.tabletblSummaryData.sleepnightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssleepnapNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.sleepnapColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsleepnapNull()
            Me(Me.tabletblSummaryData.sleepnapColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmeasureheightNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.measureheightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmeasureheightNull()
            Me(Me.tabletblSummaryData.measureheightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmeasurelengthNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.measurelengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmeasurelengthNull()
            Me(Me.tabletblSummaryData.measurelengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmeasureheadNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.measureheadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmeasureheadNull()
            Me(Me.tabletblSummaryData.measureheadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmedicationNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.medicationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmedicationNull()
            Me(Me.tabletblSummaryData.medicationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgallery_picsNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.gallery_picsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgallery_picsNull()
            Me(Me.tabletblSummaryData.gallery_picsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isgallery_vidsNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.gallery_vidsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setgallery_vidsNull()
            Me(Me.tabletblSummaryData.gallery_vidsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdiary_entryNull() As Boolean
            Return Me.IsNull(Me.tabletblSummaryData.diary_entryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdiary_entryNull()
            Me(Me.tabletblSummaryData.diary_entryColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblSummaryDataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tblSummaryDataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblSummaryDataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblSummaryDataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
