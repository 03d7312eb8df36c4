' Defines an in-memory DataSet with one typed table of personal details, contact details and
' feeding-reminder settings, plus a typed row class that exposes each column as a property. The
' public constructors run InitClass to build the table and its columns. Deserialization, cloning
' and XML reading instead rebuild the base collections and then call InitVars, which rebinds the
' cached table and column fields by name. Those cached fields are shared state that every typed
' accessor reads, so any step that replaces the underlying tables or columns has to be followed by
' InitVars. Row events from the base DataTable are raised again as typed events that carry the
' typed row and its action.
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
 Global.System.Xml.Serialization.XmlRootAttribute("dsNyDetails"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class dsNyDetails
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it on construction, and InitVars
    ''' refreshes it after deserialization, Clone, an XML read or a table removal. The tblMyDetails
    ''' property returns it as it stands, so it is Nothing whenever the Tables collection holds no
    ''' table by that name.
    ''' </summary>
    Private tabletblMyDetails As tblMyDetailsDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It starts as IncludeSchema, and
    ''' InitClass sets the same value again. It is not part of the schema, so Clone has to copy it
    ''' by hand.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass, so the base DataSet treats the table and
        ' constraint setup as one ISupportInitialize block.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. It is attached only after InitClass, and it acts
        ' only on removals (see SchemaChanged), so it keeps the cached table field from pointing
        ' at a table that has left the collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base constructor from building the schema from the info, because
        ' this constructor loads the schema itself below.
        MyBase.New(info, context, false)
        ' The binary path returns early without reading the XmlSchema entry. It rebinds only the
        ' cached table field and attaches the removal handler, which relies on the tables already
        ' being in the base collection.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' The false argument skips the table's own InitVars, because the table's serialization
            ' constructor already ran it.
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path reads the schema text stored under the XmlSchema key. The two branches
        ' below differ in whether the typed table class is put in place before the data is loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a scratch DataSet so that its table can be
        ' replaced by the typed table class, and rows then come back as tblMyDetailsRow instead of
        ' plain DataRow.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' The table is wrapped only when the parsed schema has a table with this exact name.
            ' Otherwise no typed table is added, and the cached field stays Nothing after
            ' InitVars.
            If (Not (ds.Tables("tblMyDetails")) Is Nothing) Then
                ' The Friend constructor copies only table-level settings, not columns. The
                ' columns arrive through the Merge call further down.
                MyBase.Tables.Add(New tblMyDetailsDataTable(ds.Tables("tblMyDetails")))
            End If
            ' InitClass does not run on this path, so the dataset-level settings are copied from
            ' the parsed schema. They then match what was serialized, not the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With MissingSchemaAction.Add, Merge brings the columns, constraints and any other
            ' tables from the scratch DataSet onto the typed table that was just added.
            ' preserveChanges false lets incoming values win.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' InitVars must come after Merge. Called earlier, it would find no columns on the
            ' typed table and leave every column field Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema text is read straight into this DataSet instead of
            ' going through a scratch copy.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized rows into the tables that now exist. It has to come after the
        ' schema is in place, or there would be no columns to receive the values.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so no table changes made during reconstruction reach
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property tblMyDetails() As tblMyDetailsDataTable
        Get
            ' Can be Nothing after deserialization if the schema had no tblMyDetails table.
            Return Me.tabletblMyDetails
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
            ' Only stored here. Clone copies it, and the base DataSet reads it through this
            ' override when it serializes.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Shadowed only to carry the Hidden designer attribute. It returns the base collection
            ' unchanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: it only hides the base Relations collection from designer
            ' serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Base hook that repeats the public constructor's initialization inside BeginInit/EndInit.
    ''' Unlike that constructor, it attaches no removal handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the structure but not the rows. The cast holds because the base
        ' creates an instance of this runtime type.
        Dim cln As dsNyDetails = CType(MyBase.Clone,dsNyDetails)
        ' The clone's tables are new objects, so its cached field must be rebound. The
        ' parameterless InitVars also rebinds the table's column fields.
        cln.InitVars
        ' This setting lives in a field of this class rather than in the schema, so the base Clone
        ' does not carry it over.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps designer code serialization from writing out the Tables
        ' collection, because InitClass recreates it on every construction.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as ShouldSerializeTables: relations are left for InitClass to rebuild rather than
        ' written out by the designer.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Looks at the incoming XML to decide whether it carries its own inline schema, which
        ' picks one of the two loading paths.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and relations, so the typed table rebuilt below
            ' does not sit beside the one InitClass created.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' Reads the schema and data into a scratch DataSet first, so the typed table can be
            ' built from its tblMyDetails table, as in the serialization constructor.
            ds.ReadXml(reader)
            ' The typed table is added only when the XML defines a table with this name. Other
            ' tables still arrive through the Merge below as plain DataTables.
            If (Not (ds.Tables("tblMyDetails")) Is Nothing) Then
                MyBase.Tables.Add(New tblMyDetailsDataTable(ds.Tables("tblMyDetails")))
            End If
            ' Carries the dataset-level settings over from the XML, because Reset does not restore
            ' the InitClass values.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns and constraints to the typed table and copies its
            ' rows. InitVars then binds the cached fields to them.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, ReadXml fills the tables InitClass already created.
            ' InitVars then refreshes the cached fields in case the read changed the collection.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' Round-trips the schema through memory: it writes this DataSet's XSD into a stream,
        ' rewinds the stream, and parses it back as an XmlSchema object for the schema providers
        ' below.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Without the rewind, XmlSchema.Read would start at the end of the stream and find no
        ' content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        ' The parameterless overload always rebinds the table's column fields as well.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The name must match the TableName set in the table
        ' constructor, and CType gives Nothing when no table has that name.
        Me.tabletblMyDetails = CType(MyBase.Tables("tblMyDetails"),tblMyDetailsDataTable)
        ' initTable is false only on the binary deserialization path, where the table's own
        ' serialization constructor has already bound its columns.
        If (initTable = true) Then
            If (Not (Me.tabletblMyDetails) Is Nothing) Then
                Me.tabletblMyDetails.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name in XML, and it matches the XmlRootAttribute on
        ' the class.
        Me.DataSetName = "dsNyDetails"
        Me.Prefix = ""
        ' This namespace becomes the target namespace of the written schema. GetTypedDataSetSchema
        ' and GetTypedTableSchema both read it from a fresh instance.
        Me.Namespace = "http://tempuri.org/dsNyDetails.xsd"
        ' With EnforceConstraints true, the unique ID constraint is checked as rows are added or
        ' changed inside this DataSet.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table's own constructor runs its InitClass, so all columns exist before the
        ' table joins the DataSet.
        Me.tabletblMyDetails = New tblMyDetailsDataTable()
        MyBase.Tables.Add(Me.tabletblMyDetails)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializetblMyDetails() As Boolean
        ' Designers find this Private method through the ShouldSerialize naming convention.
        ' Returning false keeps the table property out of designer-written code.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove is handled. After a table or relation is removed, InitVars reads the
        ' collection again, so the cached field becomes Nothing if the typed table was the one
        ' removed.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Named in the XmlSchemaProviderAttribute on the class, so XML serialization calls it to
    ''' describe this type. It returns a complex type whose content is a wildcard element in the
    ''' dataset namespace, and it makes sure the dataset's own schema is present in the given set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies both the namespace for the wildcard and the schema text to
        ' compare or add.
        Dim ds As dsNyDetails = New dsNyDetails()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for this target namespace, each one is compared byte by
        ' byte with this schema, and a match means nothing is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this dataset's schema once. s2 is reused for each candidate in turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the reused buffer, so a shorter candidate does not
                    ' leave bytes from the previous one behind.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths are skipped without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step while the bytes agree, and stops at the end
                        ' of s1 or at the first pair that differs. For example, with 10-byte
                        ' streams that first differ at index 4, both ReadByte calls have already
                        ' moved past it, so Position is 5 and the test below fails.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' If the loop reached the end of s1, the existing schema counts as the
                        ' same one, and the type is returned without adding another copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both buffers however the loop ends, including the early
                ' Return inside it.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace had no schemas or no candidate matched. The schema is added
        ' so the wildcard in the returned type can be resolved.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events raised by tblMyDetailsDataTable.
    ''' </summary>
    Public Delegate Sub tblMyDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblMyDetailsRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class tblMyDetailsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, one per column. InitClass creates them and InitVars rebinds
        ''' them by name. The typed row properties reach each column through these fields, not
        ''' through name lookups.
        ''' </summary>
        Private columnID As Global.System.Data.DataColumn
        
        Private columnforename As Global.System.Data.DataColumn
        
        Private columnother_forenames As Global.System.Data.DataColumn
        
        Private columnsurname As Global.System.Data.DataColumn
        
        Private columndate_of_birth As Global.System.Data.DataColumn
        
        Private columncurrent_weight As Global.System.Data.DataColumn
        
        Private columnhospital_born As Global.System.Data.DataColumn
        
        Private columncurrent_height As Global.System.Data.DataColumn
        
        Private columnmother As Global.System.Data.DataColumn
        
        Private columnfather As Global.System.Data.DataColumn
        
        Private columnsex As Global.System.Data.DataColumn
        
        Private columncurrent_picture As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columndoctor As Global.System.Data.DataColumn
        
        Private columndoctor_address As Global.System.Data.DataColumn
        
        Private columnparent_address As Global.System.Data.DataColumn
        
        Private columnmedia_directory As Global.System.Data.DataColumn
        
        Private columnreminder_file As Global.System.Data.DataColumn
        
        Private columnreminder_mins As Global.System.Data.DataColumn
        
        Private columnfeed_hours As Global.System.Data.DataColumn
        
        Private columnfeed_mins As Global.System.Data.DataColumn
        
        Private columnset_reminders As Global.System.Data.DataColumn
        
        Private columnfeed_type As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass. The DataSet's InitVars finds the table by this
            ' exact string.
            Me.TableName = "tblMyDetails"
            ' BeginInit and EndInit wrap column and constraint creation, so the table treats them
            ' as one initialization step.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table differs
            ' from its DataSet. A table that inherited those values then keeps inheriting them
            ' from its new parent instead of fixing them.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' The locales are compared by their string form, not as culture objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied whatever their values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns and rows, and InitVars then binds the
            ' cached fields to the restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                ' The column accessors hand out the cached fields, so the row class and callers
                ' can index rows without a name lookup. Each returns Nothing until InitClass or
                ' InitVars has bound it.
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property forenameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforename
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property other_forenamesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnother_forenames
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property surnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsurname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property date_of_birthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndate_of_birth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_weightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_weight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hospital_bornColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhospital_born
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_heightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_height
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property motherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmother
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fatherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfather
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property current_pictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncurrent_picture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doctorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoctor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property doctor_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndoctor_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property parent_addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnparent_address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property media_directoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmedia_directory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reminder_fileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreminder_file
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reminder_minsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreminder_mins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feed_hoursColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeed_hours
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feed_minsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeed_mins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property set_remindersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnset_reminders
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property feed_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfeed_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Same as Rows.Count, which includes rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblMyDetailsRow
            Get
                ' The cast holds because NewRowFromBuilder makes every row of this table a
                ' tblMyDetailsRow. An index out of range is reported by the Rows collection.
                Return CType(Me.Rows(index),tblMyDetailsRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the matching On… overrides below, each after the
        ''' base handler has run.
        ''' </summary>
        Public Event tblMyDetailsRowChanging As tblMyDetailsRowChangeEventHandler
        
        Public Event tblMyDetailsRowChanged As tblMyDetailsRowChangeEventHandler
        
        Public Event tblMyDetailsRowDeleting As tblMyDetailsRowChangeEventHandler
        
        Public Event tblMyDetailsRowDeleted As tblMyDetailsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddtblMyDetailsRow(ByVal row As tblMyDetailsRow)
            ' Rows.Add applies the table's constraints, so a row whose ID matches one already
            ' present is rejected here.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddtblMyDetailsRow( _
                    ByVal forename As String,  _
                    ByVal other_forenames As String,  _
                    ByVal surname As String,  _
                    ByVal date_of_birth As Date,  _
                    ByVal current_weight As Integer,  _
                    ByVal hospital_born As String,  _
                    ByVal current_height As Integer,  _
                    ByVal mother As String,  _
                    ByVal father As String,  _
                    ByVal sex As String,  _
                    ByVal current_picture As String,  _
                    ByVal address As String,  _
                    ByVal doctor As String,  _
                    ByVal doctor_address As String,  _
                    ByVal parent_address As String,  _
                    ByVal media_directory As String,  _
                    ByVal reminder_file As String,  _
                    ByVal reminder_mins As Integer,  _
                    ByVal feed_hours As Integer,  _
                    ByVal feed_mins As Integer,  _
                    ByVal set_reminders As Boolean,  _
                    ByVal feed_type As String) As tblMyDetailsRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row holds.
            Dim rowtblMyDetailsRow As tblMyDetailsRow = CType(Me.NewRow,tblMyDetailsRow)
            ' The values must follow the column order fixed in InitClass. Position 0 is Nothing,
            ' so the auto-increment ID column keeps its generated value. With the default seed and
            ' step left unchanged, the first row added to an empty table gets ID 0 and the next
            ' gets 1.
            Dim columnValuesArray() As Object = New Object() {Nothing, forename, other_forenames, surname, date_of_birth, current_weight, hospital_born, current_height, mother, father, sex, current_picture, address, doctor, doctor_address, parent_address, media_directory, reminder_file, reminder_mins, feed_hours, feed_mins, set_reminders, feed_type}
            ' Assigning ItemArray converts each value to its column's type and rejects any string
            ' longer than the 255-character MaxLength before the row is added.
            rowtblMyDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblMyDetailsRow)
            Return rowtblMyDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tblMyDetailsRow
            ' Find uses the primary key, which Constraint1 sets on ID alone, so the key array has
            ' one element. Returns Nothing when no row has that ID.
            Return CType(Me.Rows.Find(New Object() {ID}),tblMyDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Hands out the untyped Rows enumerator. Each item it yields is a tblMyDetailsRow and
            ' needs a cast.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the columns and constraints but no rows, and it builds the new
            ' instance through CreateInstance. InitVars then binds the clone's fields to its own
            ' columns instead of this table's.
            Dim cln As tblMyDetailsDataTable = CType(MyBase.Clone,tblMyDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Overriding this makes the base Clone and related copies produce this typed table
            ' rather than a plain DataTable.
            Return New tblMyDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Rebinds each field by exact column name. A name that is not present leaves that
            ' field Nothing, so the names here must match InitClass and any schema that is loaded.
            Me.columnID = MyBase.Columns("ID")
            Me.columnforename = MyBase.Columns("forename")
            Me.columnother_forenames = MyBase.Columns("other_forenames")
            Me.columnsurname = MyBase.Columns("surname")
            Me.columndate_of_birth = MyBase.Columns("date_of_birth")
            Me.columncurrent_weight = MyBase.Columns("current_weight")
            Me.columnhospital_born = MyBase.Columns("hospital_born")
            Me.columncurrent_height = MyBase.Columns("current_height")
            Me.columnmother = MyBase.Columns("mother")
            Me.columnfather = MyBase.Columns("father")
            Me.columnsex = MyBase.Columns("sex")
            Me.columncurrent_picture = MyBase.Columns("current_picture")
            Me.columnaddress = MyBase.Columns("address")
            Me.columndoctor = MyBase.Columns("doctor")
            Me.columndoctor_address = MyBase.Columns("doctor_address")
            Me.columnparent_address = MyBase.Columns("parent_address")
            Me.columnmedia_directory = MyBase.Columns("media_directory")
            Me.columnreminder_file = MyBase.Columns("reminder_file")
            Me.columnreminder_mins = MyBase.Columns("reminder_mins")
            Me.columnfeed_hours = MyBase.Columns("feed_hours")
            Me.columnfeed_mins = MyBase.Columns("feed_mins")
            Me.columnset_reminders = MyBase.Columns("set_reminders")
            Me.columnfeed_type = MyBase.Columns("feed_type")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The columns are added in this order, which fixes the ItemArray positions
            ' AddtblMyDetailsRow depends on: ID 0, forename 1 and so on up to feed_type 22, 23
            ' columns in all. MappingType.Element writes each value as a child element in XML.
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnforename = New Global.System.Data.DataColumn("forename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnforename)
            Me.columnother_forenames = New Global.System.Data.DataColumn("other_forenames", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnother_forenames)
            Me.columnsurname = New Global.System.Data.DataColumn("surname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurname)
            ' date_of_birth holds a Date. The typed row property returns Date and has no Nothing
            ' case, so an empty value has to be tested with Isdate_of_birthNull.
            Me.columndate_of_birth = New Global.System.Data.DataColumn("date_of_birth", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate_of_birth)
            ' Weight and height are whole numbers. No unit is set here, and no range is enforced.
            Me.columncurrent_weight = New Global.System.Data.DataColumn("current_weight", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_weight)
            Me.columnhospital_born = New Global.System.Data.DataColumn("hospital_born", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhospital_born)
            Me.columncurrent_height = New Global.System.Data.DataColumn("current_height", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_height)
            Me.columnmother = New Global.System.Data.DataColumn("mother", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmother)
            Me.columnfather = New Global.System.Data.DataColumn("father", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfather)
            Me.columnsex = New Global.System.Data.DataColumn("sex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsex)
            Me.columncurrent_picture = New Global.System.Data.DataColumn("current_picture", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncurrent_picture)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columndoctor = New Global.System.Data.DataColumn("doctor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctor)
            Me.columndoctor_address = New Global.System.Data.DataColumn("doctor_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndoctor_address)
            Me.columnparent_address = New Global.System.Data.DataColumn("parent_address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnparent_address)
            Me.columnmedia_directory = New Global.System.Data.DataColumn("media_directory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmedia_directory)
            Me.columnreminder_file = New Global.System.Data.DataColumn("reminder_file", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreminder_file)
            ' The reminder and feed interval parts are separate Integer columns, and no range or
            ' relation between them is enforced in this class.
            Me.columnreminder_mins = New Global.System.Data.DataColumn("reminder_mins", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnreminder_mins)
            Me.columnfeed_hours = New Global.System.Data.DataColumn("feed_hours", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeed_hours)
            Me.columnfeed_mins = New Global.System.Data.DataColumn("feed_mins", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeed_mins)
            ' set_reminders is the only Boolean column. Like every column except ID, it allows
            ' DBNull.
            Me.columnset_reminders = New Global.System.Data.DataColumn("set_reminders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnset_reminders)
            Me.columnfeed_type = New Global.System.Data.DataColumn("feed_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfeed_type)
            ' Constraint1 is a unique constraint marked as the primary key. It rejects duplicate
            ' IDs and is what lets FindByID call Rows.Find.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            ' AutoIncrement gives new rows an ID without the caller supplying one. The seed and
            ' step are left at their defaults.
            Me.columnID.AutoIncrement = true
            ' ID is the only column that forbids DBNull, which is why its row property needs no
            ' null guard.
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            ' MaxLength 255 is set on each of the 15 string columns, and a longer value is
            ' rejected when assigned. Date, Integer and Boolean columns have no such limit.
            Me.columnforename.MaxLength = 255
            Me.columnother_forenames.MaxLength = 255
            Me.columnsurname.MaxLength = 255
            Me.columnhospital_born.MaxLength = 255
            Me.columnmother.MaxLength = 255
            Me.columnfather.MaxLength = 255
            Me.columnsex.MaxLength = 255
            Me.columncurrent_picture.MaxLength = 255
            Me.columnaddress.MaxLength = 255
            Me.columndoctor.MaxLength = 255
            Me.columndoctor_address.MaxLength = 255
            Me.columnparent_address.MaxLength = 255
            Me.columnmedia_directory.MaxLength = 255
            Me.columnreminder_file.MaxLength = 255
            Me.columnfeed_type.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewtblMyDetailsRow() As tblMyDetailsRow
            ' Creates a detached typed row that holds column defaults and a generated ID. It joins
            ' the table only when passed to AddtblMyDetailsRow.
            Return CType(Me.NewRow,tblMyDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' The base class calls this for every new row, which is why the casts to
            ' tblMyDetailsRow throughout this class hold.
            Return New tblMyDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type this table produces. It matches the object
            ' NewRowFromBuilder returns.
            Return GetType(tblMyDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first so its own subscribers see the change. Then the typed
            ' event is raised with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent tblMyDetailsRowChanged(Me, New tblMyDetailsRowChangeEvent(CType(e.Row,tblMyDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            ' Raised before the change is committed. A handler that throws here stops the change,
            ' because the exception passes back through the base call.
            RaiseEvent tblMyDetailsRowChanging(Me, New tblMyDetailsRowChangeEvent(CType(e.Row,tblMyDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            ' Raised after the delete. The row is in the Deleted state, so reading its typed
            ' properties at this point can fail.
            RaiseEvent tblMyDetailsRowDeleted(Me, New tblMyDetailsRowChangeEvent(CType(e.Row,tblMyDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            ' Raised before the delete goes ahead, while the row's current values can still be
            ' read.
            RaiseEvent tblMyDetailsRowDeleting(Me, New tblMyDetailsRowChangeEvent(CType(e.Row,tblMyDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovetblMyDetailsRow(ByVal row As tblMyDetailsRow)
            ' Unlike Delete, Rows.Remove takes the row out of the collection at once, so no
            ' Deleted row is left to show up as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named in the table's XmlSchemaProviderAttribute. It describes the table
        ''' as an optional run of inline-schema elements followed by one diffgram element, with
        ''' fixed attributes for the dataset namespace and the table type name, and it makes sure
        ''' the dataset schema is in the set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh dataset instance supplies both the namespace for the fixed attribute and the
            ' schema text to compare or add.
            Dim ds As dsNyDetails = New dsNyDetails()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue allow any number of XML Schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching schema is known, and
            ' accepts them otherwise.
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 with MaxOccurs left at its default of 1 requires exactly one diffgram
            ' element after the optional schema elements.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values let a reader tell which dataset namespace and table class this element
            ' belongs to.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblMyDetailsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as GetTypedDataSetSchema: compare the schema byte by byte with
            ' each one already held for the namespace, and add it only if the loop never reaches
            ' the end of this schema's bytes.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' The candidate buffer is emptied before each write, so its length
                        ' reflects only the current schema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Walks both streams in step until s1 runs out or a pair of bytes
                            ' differs. Position then shows how far the comparison got.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both buffers are closed here, including when the match above returns early.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the dataset schema when the namespace was absent or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMyDetailsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed owner table, cached at construction so each property reaches its column field
        ''' without casting Table again.
        ''' </summary>
        Private tabletblMyDetails As tblMyDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Rows are built only through NewRowFromBuilder of tblMyDetailsDataTable, so Table is
            ' always that type here.
            Me.tabletblMyDetails = CType(Me.Table,tblMyDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                ' ID has no DBNull guard because the column forbids DBNull and AutoIncrement fills
                ' it in.
                Return CType(Me(Me.tabletblMyDetails.IDColumn),Integer)
            End Get
            Set
                ' Setting ID by hand has to respect the unique primary key, or the change is
                ' rejected when the row is in the table.
                Me(Me.tabletblMyDetails.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property forename() As String
            Get
                ' A DBNull value fails the String cast with InvalidCastException, which is thrown
                ' again as StrongTypingException naming the column. Calling IsforenameNull first
                ' avoids the exception.
                Try 
                    Return CType(Me(Me.tabletblMyDetails.forenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'forename' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assigned value is checked against the 255-character MaxLength of the column.
                Me(Me.tabletblMyDetails.forenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property other_forenames() As String
            Get
                Try 
                    ' Same DBNull-to-StrongTypingException conversion as forename.
                    ' Isother_forenamesNull tells an empty column from a stored value.
                    Return CType(Me(Me.tabletblMyDetails.other_forenamesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'other_forenames' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.other_forenamesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property surname() As String
            Get
                Try 
                    ' DBNull surfaces as StrongTypingException, so callers test IssurnameNull
                    ' before reading rows that may be missing a surname.
                    Return CType(Me(Me.tabletblMyDetails.surnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'surname' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.surnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property date_of_birth() As Date
            Get
                Try 
                    ' Date is a value type, so there is no Nothing to return for an empty column.
                    ' DBNull fails the cast and is reported as StrongTypingException.
                    Return CType(Me(Me.tabletblMyDetails.date_of_birthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date_of_birth' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                ' Only a Date can be assigned here. Setdate_of_birthNull is the way to clear the
                ' column.
                Me(Me.tabletblMyDetails.date_of_birthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property current_weight() As Integer
            Get
                Try 
                    ' A DBNull weight fails the Integer cast and is rethrown as
                    ' StrongTypingException. Iscurrent_weightNull tells the two cases apart.
                    Return CType(Me(Me.tabletblMyDetails.current_weightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_weight' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.current_weightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hospital_born() As String
            Get
                Try 
                    ' Same guarded String read as the other text columns: DBNull becomes
                    ' StrongTypingException with the column name in the message.
                    Return CType(Me(Me.tabletblMyDetails.hospital_bornColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hospital_born' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.hospital_bornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property current_height() As Integer
            Get
                Try 
                    ' A DBNull height fails the Integer cast and is reported as
                    ' StrongTypingException.
                    Return CType(Me(Me.tabletblMyDetails.current_heightColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_height' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.current_heightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mother() As String
            Get
                Try 
                    ' The Try/Catch turns only the DBNull cast failure into StrongTypingException.
                    ' Any other exception from the indexer passes through unchanged.
                    Return CType(Me(Me.tabletblMyDetails.motherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'mother' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.motherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property father() As String
            Get
                Try 
                    ' Same guarded read: test IsfatherNull first when the column may be empty.
                    Return CType(Me(Me.tabletblMyDetails.fatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'father' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.fatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sex() As String
            Get
                Try 
                    ' Returns the stored text exactly as it is. No set of allowed values is
                    ' enforced on this column.
                    Return CType(Me(Me.tabletblMyDetails.sexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sex' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.sexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property current_picture() As String
            Get
                Try 
                    ' A DBNull value here raises StrongTypingException rather than returning
                    ' Nothing.
                    Return CType(Me(Me.tabletblMyDetails.current_pictureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'current_picture' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.current_pictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property address() As String
            Get
                Try 
                    ' Guarded String read, with DBNull rethrown as StrongTypingException naming
                    ' the address column.
                    Return CType(Me(Me.tabletblMyDetails.addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'address' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctor() As String
            Get
                Try 
                    ' Guarded String read, with DBNull rethrown as StrongTypingException naming
                    ' the doctor column.
                    Return CType(Me(Me.tabletblMyDetails.doctorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.doctorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property doctor_address() As String
            Get
                Try 
                    ' Guarded String read. Isdoctor_addressNull avoids the exception for empty
                    ' values.
                    Return CType(Me(Me.tabletblMyDetails.doctor_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'doctor_address' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.doctor_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property parent_address() As String
            Get
                Try 
                    ' Guarded String read. Isparent_addressNull avoids the exception for empty
                    ' values.
                    Return CType(Me(Me.tabletblMyDetails.parent_addressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'parent_address' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.parent_addressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property media_directory() As String
            Get
                Try 
                    ' Returns the stored string as is. Nothing here checks that it names an
                    ' existing directory.
                    Return CType(Me(Me.tabletblMyDetails.media_directoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'media_directory' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.media_directoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reminder_file() As String
            Get
                Try 
                    ' Returns the stored string as is. Nothing here checks that the file exists.
                    Return CType(Me(Me.tabletblMyDetails.reminder_fileColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reminder_file' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.reminder_fileColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property reminder_mins() As Integer
            Get
                Try 
                    ' A DBNull value fails the Integer cast and is reported as
                    ' StrongTypingException. Isreminder_minsNull tests for it first.
                    Return CType(Me(Me.tabletblMyDetails.reminder_minsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reminder_mins' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.reminder_minsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feed_hours() As Integer
            Get
                Try 
                    ' A DBNull value fails the Integer cast and is reported as
                    ' StrongTypingException. Isfeed_hoursNull tests for it first.
                    Return CType(Me(Me.tabletblMyDetails.feed_hoursColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'feed_hours' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.feed_hoursColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feed_mins() As Integer
            Get
                Try 
                    ' A DBNull value fails the Integer cast and is reported as
                    ' StrongTypingException. Isfeed_minsNull tests for it first.
                    Return CType(Me(Me.tabletblMyDetails.feed_minsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'feed_mins' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.feed_minsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property set_reminders() As Boolean
            Get
                Try 
                    ' Boolean has no third state here, so an unset column raises
                    ' StrongTypingException instead of reading as False.
                    Return CType(Me(Me.tabletblMyDetails.set_remindersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'set_reminders' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.set_remindersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property feed_type() As String
            Get
                Try 
                    ' Last guarded String read. It follows the same DBNull rule as the other text
                    ' columns.
                    Return CType(Me(Me.tabletblMyDetails.feed_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'feed_type' in table 'tblMyDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletblMyDetails.feed_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsforenameNull() As Boolean
            ' Tests for DBNull directly, without going through the typed getter, so it never
            ' raises StrongTypingException.
            Return Me.IsNull(Me.tabletblMyDetails.forenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetforenameNull()
            ' Stores DBNull. For the Date, Integer and Boolean columns, these Set…Null methods are
            ' the only way in this class to clear a value, because the typed setters take
            ' non-nullable types.
            Me(Me.tabletblMyDetails.forenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isother_forenamesNull() As Boolean
            ' Null tests like this one let callers branch before reading a getter that would throw
            ' on DBNull.
            Return Me.IsNull(Me.tabletblMyDetails.other_forenamesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setother_forenamesNull()
            Me(Me.tabletblMyDetails.other_forenamesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssurnameNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.surnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsurnameNull()
            Me(Me.tabletblMyDetails.surnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdate_of_birthNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.date_of_birthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdate_of_birthNull()
            ' Clears the Date column. The typed setter cannot do this because Date has no Nothing
            ' value distinct from its default.
            Me(Me.tabletblMyDetails.date_of_birthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscurrent_weightNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.current_weightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcurrent_weightNull()
            ' Clears the Integer column. Assigning 0 through the typed setter would store a zero,
            ' not DBNull.
            Me(Me.tabletblMyDetails.current_weightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishospital_bornNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.hospital_bornColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethospital_bornNull()
            Me(Me.tabletblMyDetails.hospital_bornColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscurrent_heightNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.current_heightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcurrent_heightNull()
            ' Clears the Integer column. Iscurrent_heightNull then returns True until a value is
            ' assigned.
            Me(Me.tabletblMyDetails.current_heightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmotherNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.motherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmotherNull()
            Me(Me.tabletblMyDetails.motherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfatherNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.fatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfatherNull()
            Me(Me.tabletblMyDetails.fatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssexNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.sexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsexNull()
            Me(Me.tabletblMyDetails.sexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscurrent_pictureNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.current_pictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcurrent_pictureNull()
            Me(Me.tabletblMyDetails.current_pictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsaddressNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetaddressNull()
            Me(Me.tabletblMyDetails.addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdoctorNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.doctorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdoctorNull()
            Me(Me.tabletblMyDetails.doctorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isdoctor_addressNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.doctor_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setdoctor_addressNull()
            Me(Me.tabletblMyDetails.doctor_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isparent_addressNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.parent_addressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setparent_addressNull()
            Me(Me.tabletblMyDetails.parent_addressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismedia_directoryNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.media_directoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmedia_directoryNull()
            Me(Me.tabletblMyDetails.media_directoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreminder_fileNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.reminder_fileColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreminder_fileNull()
            Me(Me.tabletblMyDetails.reminder_fileColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isreminder_minsNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.reminder_minsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setreminder_minsNull()
            ' Clears the Integer column, which the typed setter cannot do.
            Me(Me.tabletblMyDetails.reminder_minsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfeed_hoursNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.feed_hoursColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfeed_hoursNull()
            Me(Me.tabletblMyDetails.feed_hoursColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfeed_minsNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.feed_minsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfeed_minsNull()
            Me(Me.tabletblMyDetails.feed_minsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isset_remindersNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.set_remindersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setset_remindersNull()
            ' Clears the Boolean column. Assigning False instead would store an explicit False.
            Me(Me.tabletblMyDetails.set_remindersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isfeed_typeNull() As Boolean
            Return Me.IsNull(Me.tabletblMyDetails.feed_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setfeed_typeNull()
            Me(Me.tabletblMyDetails.feed_typeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class tblMyDetailsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The typed row the event is about. It is handed in by the table's On… overrides.
        ''' </summary>
        Private eventRow As tblMyDetailsRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tblMyDetailsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Both values are stored unchanged and exposed read-only, so handlers cannot replace
            ' them.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tblMyDetailsRow
            Get
                ' After a delete event this row is in the Deleted state, and its typed properties
                ' may not be readable.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Tells handlers which kind of change triggered the event.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
