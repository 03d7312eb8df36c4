' Holds an in-memory dataset with a single table, tblTag, whose one string column "tag" is capped
' at 255 characters. The outer dataset builds the table in InitClass and keeps a typed reference
' to it in a field. InitVars re-reads that field from the Tables collection whenever the set of
' tables may have changed: after deserialization, cloning, XML reads or a table removal. The
' nested table class creates typed rows through NewRowFromBuilder and turns base row events into
' typed events. The row class reads and writes "tag" through the table's cached column field,
' which only InitClass or InitVars sets, so those must run before rows are used. Both shared
' schema functions add the dataset's XML schema to a caller's schema set unless a matching schema
' is already there.
Option Explicit On 
Option Strict On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsTag"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsTag
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed reference to the "tblTag" entry of MyBase.Tables. InitClass sets it and InitVars
    ''' refreshes it; it is Nothing whenever no table by that name is present.
    ''' </summary>
    Private tabletblTag As tblTagDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode. The deserializing paths below
    ''' branch on the mode found in the incoming data, not on this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit/EndInit bracket the schema setup so the table and column additions in
        ' InitClass happen as one initialization.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass, so adding tblTag during setup never
        ' reaches SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base not to build the schema itself; the branches below do
        ' that.
        MyBase.New(info, context, false)
        ' For binary data the base has already restored the tables, so only the field is rebound.
        ' False skips the table's InitVars because its own deserializing constructor already calls
        ' it.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML form the schema arrives as a string stored under the key "XmlSchema".
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a scratch DataSet, and tblTag is then
        ' re-created as the typed table so its rows become tblTagRow. Otherwise the schema string
        ' is read straight into this instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblTag")) Is Nothing) Then
                ' The copy constructor copies only table-level settings and no columns; the
                ' columns arrive through the Merge below.
                MyBase.Tables.Add(New tblTagDataTable(ds.Tables("tblTag")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings in the "tag" column and any other tables
            ' or columns described by the scratch schema.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: before it the typed table has no "tag" column, and its column
            ' field would stay Nothing.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from info only after the schema exists, so the values have columns to
        ' land in.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblTag() As tblTagDataTable
        Get
            ' Returns the cached field, which can be Nothing if tblTag was removed or was absent
            ' from deserialized data.
            Return Me.tabletblTag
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
            ' Only stores the value; nothing is rebuilt when the mode changes.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only so the designer attribute can hide it; it returns the same collection
            ' as the base.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base collection, hidden from designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the fixed schema when the base class asks a derived set to initialize itself,
        ' the same steps the public constructor uses.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone yields a dsTag whose tables are new objects, so InitVars must rebind the
        ' field to the clone's own table; the mode is copied explicitly so the clone serializes
        ' the same way.
        Dim cln As dsTag = CType(MyBase.Clone,dsTag)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' False keeps the designer from writing out Tables, since the schema always comes from
        ' InitClass.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as ShouldSerializeTables, for relations.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset clears every table, so the field is stale until InitVars at the end of either
        ' branch runs. The IncludeSchema path then reads schema and data into a scratch set and
        ' rebuilds tblTag as the typed table, as the deserializing constructor does.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblTag")) Is Nothing) Then
                MyBase.Tables.Add(New tblTagDataTable(ds.Tables("tblTag")))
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
            ' With the schema excluded, the XML is read into the existing schema and the field is
            ' then rebound.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and then parsed back as an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required; without it the reader would start at the end of the stream and
        ' find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' Shortcut that also rebinds the table's column field.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' CType of Nothing gives Nothing when no "tblTag" exists; a table of that name that is not
        ' a tblTagDataTable makes the cast throw.
        Me.tabletblTag = CType(MyBase.Tables("tblTag"),tblTagDataTable)
        If (initTable = true) Then
            ' Guards the case where tblTag is absent, so InitVars never dereferences Nothing.
            If (Not (Me.tabletblTag) Is Nothing) Then
                Me.tabletblTag.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' Sets the fixed dataset name, namespace and constraint settings, then creates tblTag; the
        ' table name must match the lookup in InitVars.
        Me.DataSetName = "dsTag"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsTag.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabletblTag = New tblTagDataTable()
        MyBase.Tables.Add(Me.tabletblTag)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblTag() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, which sets the field to Nothing once tblTag is gone.
        ' Additions do not, so a tblTag added later is not picked up until another InitVars call.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' Returns a complex type that is simply an xs:any in the dataset's namespace. The full
        ' schema goes into xs so serializers can resolve it.
        Dim ds As dsTag = New dsTag()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If xs already has schemas for this target namespace, each one is serialized and compared
        ' byte by byte with this schema; on a match the function returns without adding a
        ' duplicate.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each candidate keeps bytes from a longer, earlier
                    ' schema from lingering.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, so the byte scan is skipped for candidates of a
                    ' different size. For example, 1,200 bytes against 1,180 bytes goes straight
                    ' to the next candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A candidate counts as already present when the scan has brought s1 to
                        ' its end.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both streams on every exit, including the early Return inside
                ' the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no candidate matched, so this schema is added to
        ' the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub tblTagRowChangeEventHandler(ByVal sender As Object, ByVal e As tblTagRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblTagDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Reference to the "tag" column. It is Nothing until InitClass or InitVars runs, and every
        ''' tblTagRow accessor depends on it.
        ''' </summary>
        Private columntag As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass so the table is already "tblTag" when the dataset's
            ' InitVars looks it up.
            Me.TableName = "tblTag"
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
            ' Locales are compared by their names rather than as objects.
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
            ' The base restores the columns; InitVars then binds the column field to the restored
            ' "tag".
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equals Rows.Count, so rows marked Deleted but not yet accepted are still
                ' counted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblTagRow
            Get
                ' Casts the base row to its typed form; an index out of range throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),tblTagRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised by the On* overrides below, only when something is
        ''' subscribed.
        ''' </summary>
        Public Event tblTagRowChanging As tblTagRowChangeEventHandler
        
        Public Event tblTagRowChanged As tblTagRowChangeEventHandler
        
        Public Event tblTagRowDeleting As tblTagRowChangeEventHandler
        
        Public Event tblTagRowDeleted As tblTagRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblTagRow(ByVal row As tblTagRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblTagRow(ByVal tag As String) As tblTagRow
            ' NewRow yields a tblTagRow through NewRowFromBuilder. For tag "nursery" the item
            ' array is a single element. A string longer than 255 characters is rejected by the
            ' column's MaxLength when the item array is set.
            Dim rowtblTagRow As tblTagRow = CType(Me.NewRow,tblTagRow)
            Dim columnValuesArray() As Object = New Object() {tag}
            rowtblTagRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblTagRow)
            Return rowtblTagRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows typed as Object; callers cast each one to tblTagRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone gets its instance from CreateInstance and copies the columns; InitVars
            ' then points the field at the clone's own column instead of the source's.
            Dim cln As tblTagDataTable = CType(MyBase.Clone,tblTagDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Returning the typed class is what makes Clone and Copy produce a tblTagDataTable.
            Return New tblTagDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' A lookup by name; it gives Nothing if the table has no "tag" column.
            Me.columntag = MyBase.Columns("tag")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' A String column with no expression, written to XML as an element.
            Me.columntag = New Global.System.Data.DataColumn("tag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntag)
            ' MaxLength 255 caps every value stored in "tag", whichever way it is set.
            Me.columntag.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblTagRow() As tblTagRow
            Return CType(Me.NewRow,tblTagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates passes through here, which is why casting rows to
            ' tblTagRow elsewhere holds.
            Return New tblTagRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tblTagRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, then the typed event wraps the same row and action.
            MyBase.OnRowChanged(e)
            If (Not (Me.tblTagRowChangedEvent) Is Nothing) Then
                RaiseEvent tblTagRowChanged(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same order for the pending-change notification: base first, then the typed event.
            MyBase.OnRowChanging(e)
            If (Not (Me.tblTagRowChangingEvent) Is Nothing) Then
                RaiseEvent tblTagRowChanging(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked deleted; the wrapped row is the one just deleted.
            MyBase.OnRowDeleted(e)
            If (Not (Me.tblTagRowDeletedEvent) Is Nothing) Then
                RaiseEvent tblTagRowDeleted(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, with the row still in its previous state.
            MyBase.OnRowDeleting(e)
            If (Not (Me.tblTagRowDeletingEvent) Is Nothing) Then
                RaiseEvent tblTagRowDeleting(Me, New tblTagRowChangeEvent(CType(e.Row,tblTagRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblTagRow(ByVal row As tblTagRow)
            ' Rows.Remove takes the row out of the table at once rather than leaving it marked
            ' Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table's XML as an optional, repeatable inline schema followed by a
            ' required diffgram element. The two fixed attributes name the dataset namespace and
            ' the typed table class. The dataset schema is then added to xs with the same
            ' duplicate check as GetTypedDataSetSchema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsTag = New dsTag()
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
            attribute2.FixedValue = "tblTagDataTable"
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
    Public Class tblTagRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once at construction so each accessor can reach its column field.
        ''' </summary>
        Private tabletblTag As tblTagDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is available
            ' here.
            Me.tabletblTag = CType(Me.Table,tblTagDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tag() As String
            Get
                Try 
                    ' Reading DBNull as String throws InvalidCastException, which is rethrown as
                    ' StrongTypingException. For example, after SettagNull, reading tag throws, so
                    ' callers should check IstagNull first.
                    Return CType(Me(Me.tabletblTag.tagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tag' in table 'tblTag' is DBNull.", e)
                End Try
            End Get
            Set
                ' Values longer than 255 characters are rejected by the column's MaxLength.
                Me(Me.tabletblTag.tagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstagNull() As Boolean
            ' True for DBNull, which is the state SettagNull produces.
            Return Me.IsNull(Me.tabletblTag.tagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettagNull()
            ' Stores DBNull directly; tag then cannot be read until it is set again.
            Me(Me.tabletblTag.tagColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblTagRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row carried by the event, assigned once in the constructor and only read afterward.
        ''' </summary>
        Private eventRow As tblTagRow
        
        ''' <summary>
        ''' Action reported by the base table event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblTagRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblTagRow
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
