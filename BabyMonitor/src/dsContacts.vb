' Holds a contacts list in memory as a DataSet with one table, tblContacts, plus a typed row class
' and an event-argument class for row changes. The public constructor builds the table and its
' columns through InitClass. Deserialization and XML reads instead rebuild the schema from
' incoming XML, then call InitVars so the cached table and column fields point at the objects that
' really exist. Rows read and write their values through those cached column fields, so every path
' that replaces tables or columns must end in InitVars. Both schema-provider methods return a
' wildcard complex type and add the DataSet's own schema to the caller's schema set unless a
' matching copy is found there.
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Schema


''' <summary>
''' DataSet whose only table is tblContacts. The tabletblContacts field is a cached reference into
''' Tables and must be rebound whenever that collection changes underneath it.
''' </summary>
<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.ComponentModel.ToolboxItem(True), _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"), _
 System.Xml.Serialization.XmlRootAttribute("dsContacts"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")> _
Public Class dsContacts
    Inherits DataSet

    ''' <summary>
    ''' Set by InitClass or looked up by name in InitVars; it becomes Nothing when no table named
    ''' tblContacts is present, for example after that table is removed.
    ''' </summary>
    Private tabletblContacts As tblContactsDataTable

    ''' <summary>
    ''' Kept in this class rather than the base class; Clone copies it explicitly because a new
    ''' instance starts from this initializer value.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema

    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit, then attaches SchemaChanged to both Tables
    ''' and Relations so a later removal rebinds the cached table field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' Passing False to the base constructor means the base does not rebuild the schema itself, so
    ''' the branches below choose how the schema is restored.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, False)
        ' In binary form the base constructor has already restored the tables, so only the cached
        ' table reference is rebound; InitVars(False) leaves the table's column fields alone.
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In XML form the schema arrives as a string stored under the key XmlSchema and must be
        ' applied before the data is loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)), String)
        ' When the schema was included, it is read into a plain DataSet first so the contacts
        ' table can be recreated as a tblContactsDataTable rather than an untyped DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("tblContacts")) Is Nothing) Then
                ' This typed table copies only table-level settings and has no columns yet; the
                ' Merge below supplies them.
                Me.Tables.Add(New tblContactsDataTable(ds.Tables("tblContacts")))
            End If
            ' DataSet-level settings are copied before Merge so the merged tables are created
            ' under the same name, namespace, locale and case rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns and any other schema elements
            ' the typed table lacks; InitVars then binds the column fields to them.
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Otherwise the schema string is read straight into this DataSet.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' The row data is loaded only now, after one of the branches above has put a schema in
        ' place.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, matching the public constructor, so later removals of tables
        ' or relations rebind the cached field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    ''' <summary>
    ''' Returns the cached field rather than looking the table up, so it reflects the most recent
    ''' InitClass or InitVars call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
     Public ReadOnly Property tblContacts() As tblContactsDataTable
        Get
            Return Me.tabletblContacts
        End Get
    End Property

    ''' <summary>
    ''' Backed by the local field; InitClass sets it to IncludeSchema and Clone carries it across to
    ''' the copy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.BrowsableAttribute(True), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)> _
     Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    ''' <summary>
    ''' Hidden from designer serialization; otherwise returns the base collection unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    ''' <summary>
    ''' Hidden from designer serialization; otherwise returns the base collection unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
     Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    ''' <summary>
    ''' Called by the base DataSet when this type's schema must be built from scratch; it runs the
    ''' same InitClass sequence as the public constructor but does not attach SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    ''' <summary>
    ''' The base Clone copies the schema into a new dsContacts; InitVars then points the clone's
    ''' cached table and column fields at the clone's own objects instead of leaving them stale.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As DataSet
        Dim cln As dsContacts = CType(MyBase.Clone, dsContacts)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    ''' <summary>
    ''' Returning False keeps Tables out of designer serialization, since InitClass recreates the
    ''' table on construction.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Returning False keeps Relations out of designer serialization in the same way.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Reads this DataSet from XML when it is used as an IXmlSerializable, following the same two
    ''' branches as the deserialization constructor.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the tables InitClass built, so the schema in the reader replaces the
            ' existing one instead of being merged into it.
            Me.Reset()
            Dim ds As DataSet = New DataSet()
            ' A plain DataSet reads both the inline schema and the rows from the reader; the Merge
            ' below then brings those rows into this DataSet.
            ds.ReadXml(reader)
            If (Not (ds.Tables("tblContacts")) Is Nothing) Then
                Me.Tables.Add(New tblContactsDataTable(ds.Tables("tblContacts")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            ' Without an inline schema the data is read against the existing typed schema, and
            ' InitVars rebinds the cached fields afterwards.
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Writes this DataSet's schema into memory and parses it back as an XmlSchema object; Position
    ''' must be reset to 0 first, or XmlSchema.Read would start reading at the end of the stream.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Rebinds both the cached table reference and that table's own column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    ''' <summary>
    ''' Looks the table up by name; if it is absent the field becomes Nothing and nothing else runs,
    ''' and passing False skips rebinding the column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabletblContacts = CType(MyBase.Tables("tblContacts"), tblContactsDataTable)
        If (initTable = True) Then
            If (Not (Me.tabletblContacts) Is Nothing) Then
                Me.tabletblContacts.InitVars()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the DataSet name, an empty prefix and the XML namespace, turns constraint checking on,
    ''' and creates the single contacts table with its full column set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "dsContacts"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsContacts.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The field is assigned before Tables.Add, so the tblContacts property is usable as soon
        ' as construction finishes.
        Me.tabletblContacts = New tblContactsDataTable()
        Me.Tables.Add(Me.tabletblContacts)
    End Sub

    ''' <summary>
    ''' Keeps the tblContacts property out of designer serialization, following the ShouldSerialize
    ''' naming convention for properties.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializetblContacts() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' Only removals are handled: after any table or relation is removed, InitVars looks the
    ''' contacts table up again, which leaves the field Nothing if that table was the one removed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' that holds one wildcard element in this DataSet's namespace, and it ensures the full DataSet
    ''' schema is present in xs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
        ' A temporary instance supplies the namespace and serialized schema of a freshly built
        ' dsContacts.
        Dim ds As dsContacts = New dsContacts()
        Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
        Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
        Dim any As XmlSchemaAny = New XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for this target namespace, each one is written to s2 and
        ' compared with s1, which holds this schema's bytes. Reaching the end of s1 during a
        ' comparison returns early without adding dsSchema.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try
                Dim schema As XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, XmlSchema)
                    ' SetLength(0) empties s2 so the bytes of the previous candidate do not carry
                    ' over into the next comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of a different length are skipped unread; for example, a
                    ' 1199-byte candidate is never compared against a 1200-byte s1.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        ' Both streams advance together, one byte per pass, and the loop stops
                        ' when s1 runs out or two bytes differ.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both memory streams on every exit path, including the
                ' early Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when xs had no schema for the namespace or no candidate ended the search; the
        ' DataSet schema is added and the wildcard type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    ''' <summary>
    ''' Signature shared by the four typed row events that tblContactsDataTable raises.
    ''' </summary>
    Public Delegate Sub tblContactsRowChangeEventHandler(ByVal sender As Object, ByVal e As tblContactsRowChangeEvent)

    ''' <summary>
    ''' Table with nine columns. Each DataColumn is cached in a field so row properties can reach it
    ''' directly, and InitVars rebinds those fields by name whenever the column objects may have
    ''' changed, as after Clone or deserialization. Enumerating the table walks its Rows collection.
    ''' </summary>
    <Serializable(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class tblContactsDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable

        ''' <summary>
        ''' Cached column fields: they are Nothing until InitClass or InitVars runs, and InitVars
        ''' leaves a field Nothing when no column with that name exists.
        ''' </summary>
        Private columnID As DataColumn

        Private columncontact_name As DataColumn

        Private columncontact_address As DataColumn

        Private columncontact_phone As DataColumn

        Private columncontact_mobile As DataColumn

        Private columncontact_email As DataColumn

        Private columncontact_im As DataColumn

        Private columncontact_details As DataColumn

        Private columnbirthday As DataColumn

        ''' <summary>
        ''' Builds the complete schema: the table name is set first, then InitClass creates the
        ''' columns and the primary-key constraint.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "tblContacts"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        ''' <summary>
        ''' Copies only table-level settings from an untyped table and adds no columns; callers
        ''' merge the columns in afterwards. The source table must belong to a DataSet, because that
        ''' DataSet's settings are read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New()
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source table overrides
            ' its DataSet, so in other cases the new table keeps inheriting them from whichever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString rather than by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub

        ''' <summary>
        ''' The base constructor restores the columns from serialization data, and InitVars then
        ''' binds the cached fields to them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        ''' <summary>
        ''' This and the column properties below return the cached fields, so they return Nothing
        ''' until InitClass or InitVars has bound them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property IDColumn() As DataColumn
            Get
                Return Me.columnID
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_nameColumn() As DataColumn
            Get
                Return Me.columncontact_name
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_addressColumn() As DataColumn
            Get
                Return Me.columncontact_address
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_phoneColumn() As DataColumn
            Get
                Return Me.columncontact_phone
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_mobileColumn() As DataColumn
            Get
                Return Me.columncontact_mobile
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_emailColumn() As DataColumn
            Get
                Return Me.columncontact_email
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_imColumn() As DataColumn
            Get
                Return Me.columncontact_im
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property contact_detailsColumn() As DataColumn
            Get
                Return Me.columncontact_details
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property birthdayColumn() As DataColumn
            Get
                Return Me.columnbirthday
            End Get
        End Property

        ''' <summary>
        ''' Counts everything in Rows, which includes rows marked Deleted but not yet accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
         Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' The index is passed straight to Rows, so Rows' range rules and exceptions apply; the
        ''' cast holds because NewRowFromBuilder creates every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tblContactsRow
            Get
                Return CType(Me.Rows(index), tblContactsRow)
            End Get
        End Property

        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the On overrides below after the
        ''' base handling has run.
        ''' </summary>
        Public Event tblContactsRowChanging As tblContactsRowChangeEventHandler

        Public Event tblContactsRowChanged As tblContactsRowChangeEventHandler

        Public Event tblContactsRowDeleting As tblContactsRowChangeEventHandler

        Public Event tblContactsRowDeleted As tblContactsRowChangeEventHandler

        ''' <summary>
        ''' The row must be a detached row created by this table, for example through
        ''' NewtblContactsRow; adding it raises the Changing and Changed events with the Add action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddtblContactsRow(ByVal row As tblContactsRow)
            Me.Rows.Add(row)
        End Sub

        ''' <summary>
        ''' The array order must match the column order fixed in InitClass: slot 0 is ID, left as
        ''' Nothing so AutoIncrement supplies it, and slot 8 is birthday. Because birthday is a
        ''' non-nullable Date, this overload always stores a date; call SetbirthdayNull afterwards
        ''' if none is wanted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddtblContactsRow(ByVal contact_name As String, ByVal contact_address As String, ByVal contact_phone As String, ByVal contact_mobile As String, ByVal contact_email As String, ByVal contact_im As String, ByVal contact_details As String, ByVal birthday As Date) As tblContactsRow
            Dim rowtblContactsRow As tblContactsRow = CType(Me.NewRow, tblContactsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, contact_name, contact_address, contact_phone, contact_mobile, contact_email, contact_im, contact_details, birthday}
            ' Values are set while the row is still detached, so MaxLength and the unique ID are
            ' checked when Rows.Add attaches it.
            rowtblContactsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtblContactsRow)
            Return rowtblContactsRow
        End Function

        ''' <summary>
        ''' Rows.Find searches on the primary key that Constraint1 sets on ID, and it returns
        ''' Nothing when no row has that ID.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function FindByID(ByVal ID As Integer) As tblContactsRow
            Return CType(Me.Rows.Find(New Object() {ID}), tblContactsRow)
        End Function

        ''' <summary>
        ''' Yields the rows as DataRow objects; each one can be cast to tblContactsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        ''' <summary>
        ''' InitVars binds the clone's cached fields to the clone's own columns, so its rows never
        ''' read through the original table's columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As DataTable
            Dim cln As tblContactsDataTable = CType(MyBase.Clone, tblContactsDataTable)
            cln.InitVars()
            Return cln
        End Function

        ''' <summary>
        ''' Lets base-class operations that create a new table, such as Clone, return a
        ''' tblContactsDataTable instead of a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As DataTable
            Return New tblContactsDataTable()
        End Function

        ''' <summary>
        ''' Rebinds each field by column name after the column objects may have been replaced; a
        ''' missing name leaves that field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columncontact_name = MyBase.Columns("contact_name")
            Me.columncontact_address = MyBase.Columns("contact_address")
            Me.columncontact_phone = MyBase.Columns("contact_phone")
            Me.columncontact_mobile = MyBase.Columns("contact_mobile")
            Me.columncontact_email = MyBase.Columns("contact_email")
            Me.columncontact_im = MyBase.Columns("contact_im")
            Me.columncontact_details = MyBase.Columns("contact_details")
            Me.columnbirthday = MyBase.Columns("birthday")
        End Sub

        ''' <summary>
        ''' The order in which columns are added fixes their ItemArray positions, which
        ''' AddtblContactsRow depends on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitClass()
            Me.columnID = New DataColumn("ID", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columncontact_name = New DataColumn("contact_name", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_name)
            Me.columncontact_address = New DataColumn("contact_address", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_address)
            Me.columncontact_phone = New DataColumn("contact_phone", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_phone)
            Me.columncontact_mobile = New DataColumn("contact_mobile", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_mobile)
            Me.columncontact_email = New DataColumn("contact_email", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_email)
            Me.columncontact_im = New DataColumn("contact_im", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_im)
            Me.columncontact_details = New DataColumn("contact_details", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontact_details)
            Me.columnbirthday = New DataColumn("birthday", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbirthday)
            ' The True argument makes ID the primary key, which FindByID requires.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnID}, True))
            ' ID is filled in automatically and may be neither null nor repeated.
            Me.columnID.AutoIncrement = True
            Me.columnID.AllowDBNull = False
            Me.columnID.Unique = True
            ' Each string column rejects a value longer than 255 characters when it is assigned;
            ' for example a 255-character contact_name is accepted and a 256-character one throws.
            ' Birthday has no length limit.
            Me.columncontact_name.MaxLength = 255
            Me.columncontact_address.MaxLength = 255
            Me.columncontact_phone.MaxLength = 255
            Me.columncontact_mobile.MaxLength = 255
            Me.columncontact_email.MaxLength = 255
            Me.columncontact_im.MaxLength = 255
            Me.columncontact_details.MaxLength = 255
        End Sub

        ''' <summary>
        ''' Returns a detached row that shares this table's schema; it is not in Rows until it is
        ''' passed to AddtblContactsRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewtblContactsRow() As tblContactsRow
            Return CType(Me.NewRow, tblContactsRow)
        End Function

        ''' <summary>
        ''' Makes NewRow build tblContactsRow instances, which is what lets the casts to
        ''' tblContactsRow throughout this class succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New tblContactsRow(builder)
        End Function

        ''' <summary>
        ''' Reports the typed row class to the base DataTable so that rows created internally use it
        ''' as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(tblContactsRow)
        End Function

        ''' <summary>
        ''' The base handling runs first, then the typed event is raised with the same row and
        ''' action; the same order holds in the three overrides below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tblContactsRowChanged(Me, New tblContactsRowChangeEvent(CType(e.Row, tblContactsRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tblContactsRowChanging(Me, New tblContactsRowChangeEvent(CType(e.Row, tblContactsRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tblContactsRowDeleted(Me, New tblContactsRowChangeEvent(CType(e.Row, tblContactsRow), e.Action))
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tblContactsRowDeleting(Me, New tblContactsRowChangeEvent(CType(e.Row, tblContactsRow), e.Action))
        End Sub

        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted, so no pending deletion
        ''' remains in the table afterwards.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemovetblContactsRow(ByVal row As tblContactsRow)
            Me.Rows.Remove(row)
        End Sub

        ''' <summary>
        ''' Schema provider for the table type. It returns a sequence of an optional, unbounded,
        ''' laxly validated wildcard for XML Schema content followed by one required wildcard for
        ''' diffgram content. Fixed namespace and tableTypeName attributes are also added, and the
        ''' DataSet schema is placed in xs under the same duplicate check as GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType()
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence()
            ' A temporary dsContacts supplies the namespace used in the fixed attribute and the
            ' schema added to xs.
            Dim ds As dsContacts = New dsContacts()
            Dim any1 As XmlSchemaAny = New XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As XmlSchemaAny = New XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "tblContactsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' Candidates for this namespace are compared with this schema byte by byte exactly as
            ' in GetTypedDataSetSchema, and reaching the end of s1 returns without adding
            ' dsSchema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try
                    Dim schema As XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when nothing in xs ended the search, so the DataSet schema is registered
            ' before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblContactsRow
        Inherits DataRow

        ''' <summary>
        ''' Owning typed table, captured once in the constructor so that every property reaches that
        ''' table's cached column fields.
        ''' </summary>
        Private tabletblContacts As tblContactsDataTable

        ''' <summary>
        ''' Created only by the table's NewRowFromBuilder, so Me.Table is always a
        ''' tblContactsDataTable at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tabletblContacts = CType(Me.Table, tblContactsDataTable)
        End Sub

        ''' <summary>
        ''' ID has no DBNull guard because its column disallows nulls and fills itself through
        ''' AutoIncrement.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletblContacts.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tabletblContacts.IDColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' A DBNull value makes the CType fail with InvalidCastException, which is rethrown as
        ''' StrongTypingException naming the column; call Iscontact_nameNull first to avoid it. The
        ''' other string properties below follow the same pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_name() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_nameColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_name' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_nameColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_address() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_addressColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_address' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_addressColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_phone() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_phoneColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_phone' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_phoneColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_mobile() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_mobileColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_mobile' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_mobileColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_email() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_emailColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_email' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_emailColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_im() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_imColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_im' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_imColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property contact_details() As String
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.contact_detailsColumn), String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'contact_details' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tabletblContacts.contact_detailsColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Same DBNull handling as the string properties; because Date cannot hold Nothing,
        ''' IsbirthdayNull is the only way to detect an empty birthday.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property birthday() As Date
            Get
                Try
                    Return CType(Me(Me.tabletblContacts.birthdayColumn), Date)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("The value for column 'birthday' in table 'tblContacts' is DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tabletblContacts.birthdayColumn) = value
            End Set
        End Property

        ''' <summary>
        ''' Each Is...Null and Set...Null pair works on one column: Set stores DBNull, after which
        ''' the matching property getter throws StrongTypingException until a value is assigned
        ''' again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_nameNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_nameColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_nameNull()
            Me(Me.tabletblContacts.contact_nameColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_addressNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_addressColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_addressNull()
            Me(Me.tabletblContacts.contact_addressColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_phoneNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_phoneColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_phoneNull()
            Me(Me.tabletblContacts.contact_phoneColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_mobileNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_mobileColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_mobileNull()
            Me(Me.tabletblContacts.contact_mobileColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_emailNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_emailColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_emailNull()
            Me(Me.tabletblContacts.contact_emailColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_imNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_imColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_imNull()
            Me(Me.tabletblContacts.contact_imColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Iscontact_detailsNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.contact_detailsColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Setcontact_detailsNull()
            Me(Me.tabletblContacts.contact_detailsColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsbirthdayNull() As Boolean
            Return Me.IsNull(Me.tabletblContacts.birthdayColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetbirthdayNull()
            Me(Me.tabletblContacts.birthdayColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class tblContactsRowChangeEvent
        Inherits EventArgs

        ''' <summary>
        ''' Row and action are captured in the constructor and exposed read-only, so handlers see
        ''' the values the table raised the event with.
        ''' </summary>
        Private eventRow As tblContactsRow

        Private eventAction As DataRowAction

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New(ByVal row As tblContactsRow, ByVal action As DataRowAction)
            MyBase.New()
            Me.eventRow = row
            Me.eventAction = action
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Row() As tblContactsRow
            Get
                Return Me.eventRow
            End Get
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
