' Defines a typed ADO.NET data set with one table, M050_TICKET_FARE. The table has twenty-four
' typed columns, a primary key over eight of them, typed row properties and typed row events. The
' outer data set owns the table and keeps it in a cached field, which InitVars re-reads by name
' after construction, cloning, deserialization and table removal. The table class creates its
' columns in a fixed order, and both the value-based add overload and the key lookup depend on
' that order. Each row reads and writes values through the column fields its table holds, and both
' classes supply XML schema provider methods for XML serialization and web service descriptions.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProvider points XML serialization at the shared GetTypedDataSetSchema method below to
''' describe this type's schema. XmlRoot fixes the element name used when the whole data set is
''' serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M050_TICKET_FARE_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M050_TICKET_FARE_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it during construction, and
    ''' InitVars re-reads it from Tables by name, so it becomes Nothing once that table is no longer
    ''' in the collection.
    ''' </summary>
    Private tableM050_TICKET_FARE As M050_TICKET_FAREDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema, so by default serialized output carries its schema. On reading,
    ''' that mode sends the serialization constructor and ReadXmlSerializable down the branch that
    ''' rebuilds the typed table.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the empty structure by running InitClass between BeginInit and EndInit. SchemaChanged
    ''' is then attached to both collections so that later removals rebind the cached table. The
    ''' handler is attached only after InitClass, so adding the table during construction never
    ''' passes through SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores an instance from runtime serialization. The base constructor is called with False
    ''' so that it does not build the structure itself. This constructor then picks between the
    ''' binary form and the XML-string form, and in both cases ends with the schema-change handlers
    ''' attached.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables, and each typed table's own
        ' serialization constructor has bound its column fields. That is why InitVars(False) only
        ' rebinds the table field and skips the per-table column rebinding.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML form the schema travels as a string under the key XmlSchema, and it is read
        ' before any row data.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is loaded into a throwaway untyped DataSet first. A typed
        ' table is then created from that set's M050_TICKET_FARE table, so the typed subclass, not
        ' a plain DataTable, ends up in this data set.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M050_TICKET_FARE")) Is Nothing) Then
                ' The Friend table constructor copies only table-level settings and adds no
                ' columns; the Merge below adds the columns and constraints from the loaded
                ' schema. If the schema has no table of that name, nothing is added here, and
                ' InitVars leaves the cached field Nothing.
                MyBase.Tables.Add(New M050_TICKET_FAREDataTable(ds.Tables("M050_TICKET_FARE")))
            End If
            ' These data-set-level settings are copied from the loaded schema before Merge runs.
            ' The merge therefore happens under the source's case sensitivity, locale and
            ' constraint enforcement.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge is called with preserveChanges False and MissingSchemaAction.Add. Columns,
            ' constraints and tables found in ds but missing here are added, and InitVars then
            ' binds the table field and every column field to what now exists.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the schema string is read straight into this instance, and its
            ' structure is used as it stands.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is pulled from the serialization payload only after either branch has put the
        ' structure in place.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns whatever InitVars last bound, which is Nothing
    ''' after the table has been removed from Tables. Content visibility tells the designer to
    ''' persist the table's contents rather than the reference.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M050_TICKET_FARE() As M050_TICKET_FAREDataTable
        Get
            Return Me.tableM050_TICKET_FARE
        End Get
    End Property
    
    ''' <summary>
    ''' Backed by a plain field so that Clone can copy it. The value decides whether the schema is
    ''' written alongside the data, and which branch the readers take when the data comes back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to hide it from designer serialization. The getter returns the
    ''' base collection unchanged, so adding or removing tables through it still raises
    ''' CollectionChanged and reaches SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Like Tables, this is hidden from the designer and returns the base collection unchanged. No
    ''' relations are defined here, but a relation added or removed later still reaches
    ''' SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override the base class calls to build the typed structure. It runs the same InitClass as
    ''' the public constructor but does not attach the schema-change handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Returns a structure-only copy. InitVars points the clone's cached table field at the clone's
    ''' own table, so the clone never refers to this instance's table. The serialization mode is
    ''' copied explicitly so that the clone writes its schema the same way.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As M050_TICKET_FARE_DataSet = CType(MyBase.Clone,M050_TICKET_FARE_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False for Tables and Relations keeps the designer from persisting the raw
    ''' collections. Instead the designer goes through the typed M050_TICKET_FARE property, which is
    ''' marked for content serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called when XML serialization reads this data set back. With an inline schema, the existing
    ''' content is reset, the XML goes into an untyped DataSet, and the typed table is rebuilt the
    ''' same way as in the serialization constructor. Without an inline schema, the XML is read
    ''' straight into the current typed structure.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset is needed because construction already added a table named M050_TICKET_FARE.
            ' Adding the rebuilt typed table alongside it would fail with a duplicate-name error
            ' from the Tables collection.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M050_TICKET_FARE")) Is Nothing) Then
                MyBase.Tables.Add(New M050_TICKET_FAREDataTable(ds.Tables("M050_TICKET_FARE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ReadXml fills the structure that already exists. InitVars afterwards rebinds the
            ' cached table field and column fields to whatever the read left in place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this data set's schema as an XmlSchema object by writing the XSD to memory and
    ''' parsing it back. Both schema provider methods call it to get the schema they register.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' WriteXmlSchema leaves the stream positioned at its end. Without rewinding to 0,
        ' XmlSchema.Read would start after the last byte and find nothing to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. The CType cast yields Nothing when the table is absent, and
        ' throws if a table of that name exists but is not the typed class. Passing initTable
        ' False skips the column rebinding, for callers whose table has already bound its own
        ' columns.
        Me.tableM050_TICKET_FARE = CType(MyBase.Tables("M050_TICKET_FARE"),M050_TICKET_FAREDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM050_TICKET_FARE) Is Nothing) Then
                Me.tableM050_TICKET_FARE.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the data set's name, an empty prefix and its XML namespace, and turns on constraint
        ' enforcement so the table's primary key rejects duplicates. It then defaults the schema
        ' mode to IncludeSchema, creates the typed table, caches it and adds it to the base
        ' collection.
        Me.DataSetName = "M050_TICKET_FARE_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M050_TICKET_FARE_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM050_TICKET_FARE = New M050_TICKET_FAREDataTable()
        MyBase.Tables.Add(Me.tableM050_TICKET_FARE)
    End Sub
    
    ''' <summary>
    ''' Found by name through the ShouldSerialize naming pattern of System.ComponentModel. Returning
    ''' False tells the designer that the table property never holds a value it needs to persist.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM050_TICKET_FARE() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals are handled. After a table or relation is removed, InitVars rebinds the cached
    ''' field, which becomes Nothing if the typed table itself was the one removed. Add and Refresh
    ''' actions are ignored, so a table added later under the same name is bound only when something
    ''' else calls InitVars.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute. It returns a complex type whose
    ''' content is one wildcard element in this data set's namespace. It also registers the data
    ''' set's full XSD in the supplied set unless an equivalent one is already there. A new instance
    ''' is created on each call only to read its namespace and schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M050_TICKET_FARE_DataSet = New M050_TICKET_FARE_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for this target namespace, each one is written out and
        ' compared byte by byte with this schema. A match returns the type without adding
        ' anything, so the same XSD is not registered twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties the reused stream before each candidate is written, so
                    ' bytes left over from a longer earlier candidate cannot trail the current
                    ' one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter, and only candidates of equal
                    ' length are walked byte by byte.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams together until s1 is exhausted or a byte pair
                        ' differs. For two 1,200-byte schemas that first differ at the 38th byte,
                        ' the loop stops with s1 at position 38 rather than 1,200, so the next
                        ' candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means the walk consumed every byte of it. In that
                        ' case the already registered schema stands and the method returns without
                        ' adding.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both memory streams are closed on every exit from the Try block, including the
                ' early return on a match.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no candidate matched. The schema is added so that
        ' the wildcard element in the returned type resolves against it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. Handlers receive the typed row and its
    ''' DataRowAction instead of the untyped DataRowChangeEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M050_TICKET_FARERowChangeEventHandler(ByVal sender As Object, ByVal e As M050_TICKET_FARERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M050_TICKET_FAREDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' One cached column reference per column, set by InitClass and rebound by name in
        ''' InitVars. The first eight, through columnWEEK, form the primary key and reject DBNull.
        ''' </summary>
        Private columnCOMMON_SUP_CD As System.Data.DataColumn
        
        Private columnSEASONALITY As System.Data.DataColumn
        
        Private columnSEASONALITY_KBN As System.Data.DataColumn
        
        Private columnGOODS_CD As System.Data.DataColumn
        
        Private columnFROM_DATE As System.Data.DataColumn
        
        Private columnTO_DATE As System.Data.DataColumn
        
        Private columnRES_FROM_DATE As System.Data.DataColumn
        
        Private columnWEEK As System.Data.DataColumn
        
        ''' <summary>
        ''' The nine Integer fare columns below allow DBNull. Their row getters turn a DBNull value
        ''' into a StrongTypingException.
        ''' </summary>
        Private columnSALE_FARE_ADULT As System.Data.DataColumn
        
        Private columnSALE_FARE_CHILD As System.Data.DataColumn
        
        Private columnSALE_FARE_INFANT As System.Data.DataColumn
        
        Private columnSUP_FARE_ADULT As System.Data.DataColumn
        
        Private columnSUP_FARE_CHILD As System.Data.DataColumn
        
        Private columnSUP_FARE_INFANT As System.Data.DataColumn
        
        Private columnMIN_SALE_FARE_ADULT As System.Data.DataColumn
        
        Private columnMIN_SALE_FARE_CHILD As System.Data.DataColumn
        
        Private columnMIN_SALE_FARE_INFANT As System.Data.DataColumn
        
        ''' <summary>
        ''' The four class columns and FARE_BASIS are nullable strings. InitClass caps each class
        ''' column at 2 characters and FARE_BASIS at 30.
        ''' </summary>
        Private columnGOING_CLASS_1 As System.Data.DataColumn
        
        Private columnGOING_CLASS_2 As System.Data.DataColumn
        
        Private columnRETURN_CLASS_1 As System.Data.DataColumn
        
        Private columnRETURN_CLASS_2 As System.Data.DataColumn
        
        Private columnFARE_BASIS As System.Data.DataColumn
        
        ''' <summary>
        ''' EDIT_TIME and EDIT_MGR_CD are both nullable, and EDIT_MGR_CD is capped at 20 characters.
        ''' </summary>
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' Creates the table with its fixed name and its full column set. The name must stay
        ''' M050_TICKET_FARE, because the data set and its InitVars find the table by that string.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M050_TICKET_FARE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed shell from an untyped table read from XML. Only table-level
        ''' settings are copied and InitClass is not run, so the shell has no columns until the data
        ''' set merges them in. table.DataSet must not be Nothing, since every comparison below
        ''' reads the owning data set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its own data set; otherwise the shell inherits them from the data set
            ' it joins. Locales are compared through ToString, so two cultures with the same name
            ' count as equal.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the data set's
            ' values.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Runtime deserialization. The base restores columns and rows, then InitVars binds the
        ''' cached column fields by name. That is why the data set's binary path can call
        ''' InitVars(False).
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field. After a schema change that drops a
        ''' column, the matching accessor returns Nothing once InitVars has run.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMON_SUP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOMMON_SUP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITYColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEASONALITY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITY_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEASONALITY_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnFROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTO_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_FROM_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnRES_FROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEEKColumn() As System.Data.DataColumn
            Get
                Return Me.columnWEEK
            End Get
        End Property
        
        ''' <summary>
        ''' The fare accessors expose the Integer columns, for example for filters or for building
        ''' views over the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_FARE_ADULTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_FARE_ADULT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_FARE_CHILDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_FARE_CHILD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_FARE_INFANTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_FARE_INFANT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_FARE_ADULTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_FARE_ADULT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_FARE_CHILDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_FARE_CHILD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_FARE_INFANTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_FARE_INFANT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_SALE_FARE_ADULTColumn() As System.Data.DataColumn
            Get
                Return Me.columnMIN_SALE_FARE_ADULT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_SALE_FARE_CHILDColumn() As System.Data.DataColumn
            Get
                Return Me.columnMIN_SALE_FARE_CHILD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_SALE_FARE_INFANTColumn() As System.Data.DataColumn
            Get
                Return Me.columnMIN_SALE_FARE_INFANT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOING_CLASS_1Column() As System.Data.DataColumn
            Get
                Return Me.columnGOING_CLASS_1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOING_CLASS_2Column() As System.Data.DataColumn
            Get
                Return Me.columnGOING_CLASS_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_CLASS_1Column() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_CLASS_1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_CLASS_2Column() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_CLASS_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FARE_BASISColumn() As System.Data.DataColumn
            Get
                Return Me.columnFARE_BASIS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_MGR_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count, so rows marked Deleted but not yet accepted are still counted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Typed indexer over Rows by position. An index outside 0 to Count − 1 throws from the
        ''' underlying row collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M050_TICKET_FARERow
            Get
                Return CType(Me.Rows(index),M050_TICKET_FARERow)
            End Get
        End Property
        
        ''' <summary>
        ''' These four events mirror the base RowChanging, RowChanged, RowDeleting and RowDeleted
        ''' events, and the overrides further down raise them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M050_TICKET_FARERowChanging As M050_TICKET_FARERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M050_TICKET_FARERowChanged As M050_TICKET_FARERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M050_TICKET_FARERowDeleting As M050_TICKET_FARERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M050_TICKET_FARERowDeleted As M050_TICKET_FARERowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM050_TICKET_FARERow(ByVal row As M050_TICKET_FARERow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from values in one call. Every fare parameter is a plain Integer,
        ''' so this overload cannot store DBNull in the nullable columns. To leave those empty, use
        ''' NewM050_TICKET_FARERow with the SetNull methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM050_TICKET_FARERow(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As Date, ByVal TO_DATE As Date, ByVal RES_FROM_DATE As Date, ByVal WEEK As String, ByVal SALE_FARE_ADULT As Integer, ByVal SALE_FARE_CHILD As Integer, ByVal SALE_FARE_INFANT As Integer, ByVal SUP_FARE_ADULT As Integer, ByVal SUP_FARE_CHILD As Integer, ByVal SUP_FARE_INFANT As Integer, ByVal MIN_SALE_FARE_ADULT As Integer, ByVal MIN_SALE_FARE_CHILD As Integer, ByVal MIN_SALE_FARE_INFANT As Integer, ByVal GOING_CLASS_1 As String, ByVal GOING_CLASS_2 As String, ByVal RETURN_CLASS_1 As String, ByVal RETURN_CLASS_2 As String, ByVal FARE_BASIS As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M050_TICKET_FARERow
            Dim rowM050_TICKET_FARERow As M050_TICKET_FARERow = CType(Me.NewRow,M050_TICKET_FARERow)
            ' The array order must match the column order in InitClass, because ItemArray assigns
            ' by position; for example, the ninth element, SALE_FARE_ADULT, lands in the ninth
            ' column. Reordering columns without reordering this array would put values in the
            ' wrong columns or fail the type conversion.
            Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, RES_FROM_DATE, WEEK, SALE_FARE_ADULT, SALE_FARE_CHILD, SALE_FARE_INFANT, SUP_FARE_ADULT, SUP_FARE_CHILD, SUP_FARE_INFANT, MIN_SALE_FARE_ADULT, MIN_SALE_FARE_CHILD, MIN_SALE_FARE_INFANT, GOING_CLASS_1, GOING_CLASS_2, RETURN_CLASS_1, RETURN_CLASS_2, FARE_BASIS, EDIT_TIME, EDIT_MGR_CD}
            rowM050_TICKET_FARERow.ItemArray = columnValuesArray
            ' Adding enforces the primary key: a second row whose eight key values all equal an
            ' existing row's raises a ConstraintException, and the table is left unchanged.
            Me.Rows.Add(rowM050_TICKET_FARERow)
            Return rowM050_TICKET_FARERow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the eight-part primary key through Rows.Find. Values are matched in
        ''' key-column order, and the result is Nothing when no row has that key. All eight values
        ''' are required.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CDFROM_DATETO_DATERES_FROM_DATEWEEK(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As Date, ByVal TO_DATE As Date, ByVal RES_FROM_DATE As Date, ByVal WEEK As String) As M050_TICKET_FARERow
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, RES_FROM_DATE, WEEK}),M050_TICKET_FARERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields the typed rows as Object, and
            ' callers cast each item.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As M050_TICKET_FAREDataTable = CType(MyBase.Clone,M050_TICKET_FAREDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M050_TICKET_FAREDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Rebinds every column field by name from the current Columns collection. A name that
            ' is no longer present leaves its field Nothing, and row properties using that field
            ' then fail when accessed.
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnSEASONALITY = MyBase.Columns("SEASONALITY")
            Me.columnSEASONALITY_KBN = MyBase.Columns("SEASONALITY_KBN")
            Me.columnGOODS_CD = MyBase.Columns("GOODS_CD")
            Me.columnFROM_DATE = MyBase.Columns("FROM_DATE")
            Me.columnTO_DATE = MyBase.Columns("TO_DATE")
            Me.columnRES_FROM_DATE = MyBase.Columns("RES_FROM_DATE")
            Me.columnWEEK = MyBase.Columns("WEEK")
            Me.columnSALE_FARE_ADULT = MyBase.Columns("SALE_FARE_ADULT")
            Me.columnSALE_FARE_CHILD = MyBase.Columns("SALE_FARE_CHILD")
            Me.columnSALE_FARE_INFANT = MyBase.Columns("SALE_FARE_INFANT")
            Me.columnSUP_FARE_ADULT = MyBase.Columns("SUP_FARE_ADULT")
            Me.columnSUP_FARE_CHILD = MyBase.Columns("SUP_FARE_CHILD")
            Me.columnSUP_FARE_INFANT = MyBase.Columns("SUP_FARE_INFANT")
            Me.columnMIN_SALE_FARE_ADULT = MyBase.Columns("MIN_SALE_FARE_ADULT")
            Me.columnMIN_SALE_FARE_CHILD = MyBase.Columns("MIN_SALE_FARE_CHILD")
            Me.columnMIN_SALE_FARE_INFANT = MyBase.Columns("MIN_SALE_FARE_INFANT")
            Me.columnGOING_CLASS_1 = MyBase.Columns("GOING_CLASS_1")
            Me.columnGOING_CLASS_2 = MyBase.Columns("GOING_CLASS_2")
            Me.columnRETURN_CLASS_1 = MyBase.Columns("RETURN_CLASS_1")
            Me.columnRETURN_CLASS_2 = MyBase.Columns("RETURN_CLASS_2")
            Me.columnFARE_BASIS = MyBase.Columns("FARE_BASIS")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the twenty-four columns in the order the value-based add overload expects,
            ' then adds the primary key, then applies the null and length rules. Every column uses
            ' MappingType.Element, so each value is written as a child element in XML.
            Me.columnCOMMON_SUP_CD = New System.Data.DataColumn("COMMON_SUP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New System.Data.DataColumn("SEASONALITY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New System.Data.DataColumn("SEASONALITY_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New System.Data.DataColumn("GOODS_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            Me.columnFROM_DATE = New System.Data.DataColumn("FROM_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_DATE)
            Me.columnTO_DATE = New System.Data.DataColumn("TO_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_DATE)
            Me.columnRES_FROM_DATE = New System.Data.DataColumn("RES_FROM_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_FROM_DATE)
            Me.columnWEEK = New System.Data.DataColumn("WEEK", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEEK)
            Me.columnSALE_FARE_ADULT = New System.Data.DataColumn("SALE_FARE_ADULT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_FARE_ADULT)
            Me.columnSALE_FARE_CHILD = New System.Data.DataColumn("SALE_FARE_CHILD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_FARE_CHILD)
            Me.columnSALE_FARE_INFANT = New System.Data.DataColumn("SALE_FARE_INFANT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_FARE_INFANT)
            Me.columnSUP_FARE_ADULT = New System.Data.DataColumn("SUP_FARE_ADULT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_FARE_ADULT)
            Me.columnSUP_FARE_CHILD = New System.Data.DataColumn("SUP_FARE_CHILD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_FARE_CHILD)
            Me.columnSUP_FARE_INFANT = New System.Data.DataColumn("SUP_FARE_INFANT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_FARE_INFANT)
            Me.columnMIN_SALE_FARE_ADULT = New System.Data.DataColumn("MIN_SALE_FARE_ADULT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_SALE_FARE_ADULT)
            Me.columnMIN_SALE_FARE_CHILD = New System.Data.DataColumn("MIN_SALE_FARE_CHILD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_SALE_FARE_CHILD)
            Me.columnMIN_SALE_FARE_INFANT = New System.Data.DataColumn("MIN_SALE_FARE_INFANT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_SALE_FARE_INFANT)
            Me.columnGOING_CLASS_1 = New System.Data.DataColumn("GOING_CLASS_1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_CLASS_1)
            Me.columnGOING_CLASS_2 = New System.Data.DataColumn("GOING_CLASS_2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_CLASS_2)
            Me.columnRETURN_CLASS_1 = New System.Data.DataColumn("RETURN_CLASS_1", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_CLASS_1)
            Me.columnRETURN_CLASS_2 = New System.Data.DataColumn("RETURN_CLASS_2", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_CLASS_2)
            Me.columnFARE_BASIS = New System.Data.DataColumn("FARE_BASIS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFARE_BASIS)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The final True makes this UniqueConstraint the table's primary key, which Rows.Find
            ' relies on. Uniqueness covers the whole eight-column combination, so two rows
            ' differing only in WEEK are both accepted.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD, Me.columnFROM_DATE, Me.columnTO_DATE, Me.columnRES_FROM_DATE, Me.columnWEEK}, true))
            ' The key columns reject DBNull, while all other columns keep the default and allow
            ' it. MaxLength is set only on String columns; for example, SEASONALITY holds at most
            ' 4 characters, SEASONALITY_KBN 1 and WEEK 7.
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnSEASONALITY.AllowDBNull = false
            Me.columnSEASONALITY.MaxLength = 4
            Me.columnSEASONALITY_KBN.AllowDBNull = false
            Me.columnSEASONALITY_KBN.MaxLength = 1
            Me.columnGOODS_CD.AllowDBNull = false
            Me.columnGOODS_CD.MaxLength = 50
            Me.columnFROM_DATE.AllowDBNull = false
            Me.columnTO_DATE.AllowDBNull = false
            Me.columnRES_FROM_DATE.AllowDBNull = false
            Me.columnWEEK.AllowDBNull = false
            Me.columnWEEK.MaxLength = 7
            Me.columnGOING_CLASS_1.MaxLength = 2
            Me.columnGOING_CLASS_2.MaxLength = 2
            Me.columnRETURN_CLASS_1.MaxLength = 2
            Me.columnRETURN_CLASS_2.MaxLength = 2
            Me.columnFARE_BASIS.MaxLength = 30
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM050_TICKET_FARERow() As M050_TICKET_FARERow
            ' Returns a detached typed row with this table's columns. It joins the table only when
            ' passed to AddM050_TICKET_FARERow, so the key values can be filled in first.
            Return CType(Me.NewRow,M050_TICKET_FARERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base NewRow calls this hook. Returning the typed row here is what lets the casts
            ' to M050_TICKET_FARERow in the event overrides succeed for rows this table creates.
            Return New M050_TICKET_FARERow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base which row type to use when it creates arrays of rows for this table.
            Return GetType(M050_TICKET_FARERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base runs first, so listeners on the untyped RowChanged event see the change
            ' before the typed event fires with the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent M050_TICKET_FARERowChanged(Me, New M050_TICKET_FARERowChangeEvent(CType(e.Row,M050_TICKET_FARERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' RowChanging fires before a change is committed, and a handler that throws here stops
            ' that change. The untyped event runs before the typed one.
            MyBase.OnRowChanging(e)
            RaiseEvent M050_TICKET_FARERowChanging(Me, New M050_TICKET_FARERowChangeEvent(CType(e.Row,M050_TICKET_FARERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after a row is marked Deleted. Its current values can no longer be read
            ' through the typed properties, because a deleted row has no current version.
            MyBase.OnRowDeleted(e)
            RaiseEvent M050_TICKET_FARERowDeleted(Me, New M050_TICKET_FARERowChangeEvent(CType(e.Row,M050_TICKET_FARERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the deletion takes effect, while the row's values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent M050_TICKET_FARERowDeleting(Me, New M050_TICKET_FARERowChangeEvent(CType(e.Row,M050_TICKET_FARERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM050_TICKET_FARERow(ByVal row As M050_TICKET_FARERow)
            ' Rows.Remove takes the row out of the table instead of marking it Deleted, so no
            ' pending deletion remains for a later update pass. Call Delete on the row to keep
            ' one.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M050_TICKET_FARE_DataSet = New M050_TICKET_FARE_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits zero or more elements from the XML Schema namespace under
            ' lax validation. This covers an inline schema written ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires one element from the diffgram namespace, with MaxOccurs
            ' left at its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attributes tie the content to this data set's namespace and to the
            ' M050_TICKET_FAREDataTable class name.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M050_TICKET_FAREDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Uses the same registration check as the data set provider: candidates in the target
            ' namespace with equal length are walked byte by byte, and a full walk returns without
            ' adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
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
            ' Adds the schema when the namespace was new or no candidate was matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M050_TICKET_FARERow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached in the constructor so that each property reaches its
        ''' column through a field instead of a lookup by name.
        ''' </summary>
        Private tableM050_TICKET_FARE As M050_TICKET_FAREDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Reached only through NewRowFromBuilder. The builder has already set Me.Table, so the
            ' cast yields the typed table.
            MyBase.New(rb)
            Me.tableM050_TICKET_FARE = CType(Me.Table,M050_TICKET_FAREDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                ' Key columns are read without a Try block because the column rejects DBNull once
                ' the row is in the table. On a detached row whose key has not been filled yet,
                ' casting DBNull to String throws a plain InvalidCastException.
                Return CType(Me(Me.tableM050_TICKET_FARE.COMMON_SUP_CDColumn),String)
            End Get
            Set
                ' Assignment goes through the untyped indexer, so the column's own type and length
                ' rules apply to the new value.
                Me(Me.tableM050_TICKET_FARE.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                Return CType(Me(Me.tableM050_TICKET_FARE.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SEASONALITYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                Return CType(Me(Me.tableM050_TICKET_FARE.SEASONALITY_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                Return CType(Me(Me.tableM050_TICKET_FARE.GOODS_CDColumn),String)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.GOODS_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_DATE() As Date
            Get
                ' The Date key columns follow the same pattern: a stored Date unboxes directly,
                ' and an unfilled value on a detached row fails the cast with
                ' InvalidCastException.
                Return CType(Me(Me.tableM050_TICKET_FARE.FROM_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.FROM_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_DATE() As Date
            Get
                Return CType(Me(Me.tableM050_TICKET_FARE.TO_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.TO_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_FROM_DATE() As Date
            Get
                Return CType(Me(Me.tableM050_TICKET_FARE.RES_FROM_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.RES_FROM_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEEK() As String
            Get
                Return CType(Me(Me.tableM050_TICKET_FARE.WEEKColumn),String)
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.WEEKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_FARE_ADULT() As Integer
            Get
                ' Nullable columns wrap the cast. DBNull cannot convert to Integer, so the
                ' InvalidCastException is rethrown as a StrongTypingException whose message names
                ' the table and the column and states that the value is DBNull, with the original
                ' exception as its inner exception. Call IsSALE_FARE_ADULTNull first to avoid it.
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.SALE_FARE_ADULTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'SALE_FARE_ADULT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Only Integer values can be stored through this setter. To clear the column, use
                ' SetSALE_FARE_ADULTNull.
                Me(Me.tableM050_TICKET_FARE.SALE_FARE_ADULTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_FARE_CHILD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.SALE_FARE_CHILDColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'SALE_FARE_CHILD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SALE_FARE_CHILDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_FARE_INFANT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.SALE_FARE_INFANTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'SALE_FARE_INFANT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SALE_FARE_INFANTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_FARE_ADULT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.SUP_FARE_ADULTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'SUP_FARE_ADULT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SUP_FARE_ADULTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_FARE_CHILD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.SUP_FARE_CHILDColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'SUP_FARE_CHILD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SUP_FARE_CHILDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_FARE_INFANT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.SUP_FARE_INFANTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'SUP_FARE_INFANT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.SUP_FARE_INFANTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_SALE_FARE_ADULT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_ADULTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'MIN_SALE_FARE_ADULT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_ADULTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_SALE_FARE_CHILD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_CHILDColumn),Integer)
                Catch e As System.InvalidCastException
                    ' The message is split across two literals joined with &, giving the same
                    ' one-line text as the other properties.
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'MIN_SALE_FARE_CHILD' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_CHILDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_SALE_FARE_INFANT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_INFANTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'MIN_SALE_FARE_INFANT' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_INFANTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_CLASS_1() As String
            Get
                ' Nullable strings use the same wrapper. A DBNull value fails the String cast, so
                ' an unset class column reads as a StrongTypingException, not as Nothing.
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.GOING_CLASS_1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'GOING_CLASS_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.GOING_CLASS_1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_CLASS_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.GOING_CLASS_2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'GOING_CLASS_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.GOING_CLASS_2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_CLASS_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.RETURN_CLASS_1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'RETURN_CLASS_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.RETURN_CLASS_1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_CLASS_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.RETURN_CLASS_2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'RETURN_CLASS_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.RETURN_CLASS_2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARE_BASIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.FARE_BASISColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'FARE_BASIS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.FARE_BASISColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                ' EDIT_TIME allows DBNull, unlike the Date key columns, so its getter carries the
                ' StrongTypingException wrapper.
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM050_TICKET_FARE.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M050_TICKET_FARE' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM050_TICKET_FARE.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_FARE_ADULTNull() As Boolean
            ' IsNull tests the current value against DBNull, and this is the check to make before
            ' reading the wrapped getter. Is and Set pairs exist only for the sixteen nullable
            ' columns; the eight key columns have none.
            Return Me.IsNull(Me.tableM050_TICKET_FARE.SALE_FARE_ADULTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_FARE_ADULTNull()
            ' Convert.DBNull is DBNull.Value, and assigning it marks the column as null for this
            ' row.
            Me(Me.tableM050_TICKET_FARE.SALE_FARE_ADULTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_FARE_CHILDNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.SALE_FARE_CHILDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_FARE_CHILDNull()
            Me(Me.tableM050_TICKET_FARE.SALE_FARE_CHILDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_FARE_INFANTNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.SALE_FARE_INFANTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_FARE_INFANTNull()
            Me(Me.tableM050_TICKET_FARE.SALE_FARE_INFANTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_FARE_ADULTNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.SUP_FARE_ADULTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_FARE_ADULTNull()
            Me(Me.tableM050_TICKET_FARE.SUP_FARE_ADULTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_FARE_CHILDNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.SUP_FARE_CHILDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_FARE_CHILDNull()
            Me(Me.tableM050_TICKET_FARE.SUP_FARE_CHILDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_FARE_INFANTNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.SUP_FARE_INFANTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_FARE_INFANTNull()
            Me(Me.tableM050_TICKET_FARE.SUP_FARE_INFANTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_SALE_FARE_ADULTNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_ADULTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_SALE_FARE_ADULTNull()
            Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_ADULTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_SALE_FARE_CHILDNull() As Boolean
            ' Checks like this one let callers tell an unset MIN_SALE_FARE_CHILD apart from a
            ' stored 0, which a plain Integer read cannot show.
            Return Me.IsNull(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_CHILDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_SALE_FARE_CHILDNull()
            Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_CHILDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_SALE_FARE_INFANTNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_INFANTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_SALE_FARE_INFANTNull()
            Me(Me.tableM050_TICKET_FARE.MIN_SALE_FARE_INFANTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_CLASS_1Null() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.GOING_CLASS_1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_CLASS_1Null()
            Me(Me.tableM050_TICKET_FARE.GOING_CLASS_1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_CLASS_2Null() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.GOING_CLASS_2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_CLASS_2Null()
            Me(Me.tableM050_TICKET_FARE.GOING_CLASS_2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_CLASS_1Null() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.RETURN_CLASS_1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_CLASS_1Null()
            Me(Me.tableM050_TICKET_FARE.RETURN_CLASS_1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_CLASS_2Null() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.RETURN_CLASS_2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_CLASS_2Null()
            Me(Me.tableM050_TICKET_FARE.RETURN_CLASS_2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFARE_BASISNull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.FARE_BASISColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFARE_BASISNull()
            Me(Me.tableM050_TICKET_FARE.FARE_BASISColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM050_TICKET_FARE.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Clearing EDIT_TIME leaves the row valid, since only the key columns are required.
            Me(Me.tableM050_TICKET_FARE.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            ' EDIT_MGR_CD is optional like every other non-key column, so rows may be added while
            ' it is still DBNull.
            Return Me.IsNull(Me.tableM050_TICKET_FARE.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM050_TICKET_FARE.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M050_TICKET_FARERowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row and action captured when the event was raised. Both are set once in the
        ''' constructor and exposed read-only.
        ''' </summary>
        Private eventRow As M050_TICKET_FARERow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M050_TICKET_FARERow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M050_TICKET_FARERow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
