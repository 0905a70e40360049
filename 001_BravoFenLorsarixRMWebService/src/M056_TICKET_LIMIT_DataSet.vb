' Defines a typed ADO.NET DataSet with one table, M056_TICKET_LIMIT, which has twelve columns and
' an eight-column primary key, along with a typed row class and a row-event argument class. The
' outer dataset builds the table and its columns in InitClass when it is constructed. After
' deserialization, cloning, merging or an XML read, InitVars rebinds the cached table and column
' fields by name, so the typed accessors point at the live objects. Each row caches its typed
' table and reads and writes its values through that table's column fields, so those fields must
' be bound before any row property is used. Handlers on the Tables and Relations collections rerun
' InitVars whenever something is removed. Two shared schema-provider methods supply the XSD for
' XML serialization, and each adds the dataset schema to the caller's schema set only when no
' byte-for-byte copy is already there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProvider names GetTypedDataSetSchema as the shared method XmlSerializer calls to get
''' this type's schema. Serializable pairs with the protected SerializationInfo constructor, which
''' rebuilds an instance from serialized state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M056_TICKET_LIMIT_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M056_TICKET_LIMIT_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table, set by InitClass or by InitVars. It becomes Nothing
    ''' when InitVars runs after a table named M056_TICKET_LIMIT has been removed from Tables.
    ''' </summary>
    Private tableM056_TICKET_LIMIT As M056_TICKET_LIMITDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. With IncludeSchema, the schema
    ''' text travels with serialized data and the deserializing paths rebuild the table from it.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the name, namespace, table and columns are
        ' set up as one initialization.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. From then on, removing
        ' a table or relation reruns InitVars, so the cached table field never keeps pointing at a
        ' table that is no longer in Tables.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        ' The false argument tells the base constructor not to build the schema itself. The code
        ' below either finds binary state or reads the schema string from info.
        MyBase.New(info, context, false)
        ' Binary path: the base constructor has already restored tables and rows, so only the
        ' cached table field is bound here. InitVars(false) skips the table's column rebinding,
        ' which the typed table's own deserializing constructor performs.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML path, the schema text is stored in info under the key "XmlSchema" and must be
        ' applied before any row data can be read.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a plain DataSet first. A typed table is
        ' then put in its place, the dataset-level settings are copied, and Merge brings over
        ' columns and constraints.
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M056_TICKET_LIMIT")) Is Nothing) Then
                ' This typed table starts with no columns, because the Friend constructor copies
                ' only the name and settings. Its columns arrive at the Merge below, where
                ' MissingSchemaAction.Add adds the source columns to the same-named target table.
                MyBase.Tables.Add(New M056_TICKET_LIMITDataTable(ds.Tables("M056_TICKET_LIMIT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            ' EnforceConstraints is copied before the Merge, so the merged schema is checked under
            ' the source's setting.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is false, so incoming values overwrite current ones for matching
            ' rows.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars has to run after the Merge, because before it the typed table has no
            ' columns and every column field would bind to Nothing.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema string is read straight into this instance instead of
            ' going through an intermediate DataSet.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored from info only now, once the schema exists to receive it.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so none of the schema building above triggers
        ' SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M056_TICKET_LIMIT() As M056_TICKET_LIMITDataTable
        Get
            ' This can return Nothing when the table has been removed and SchemaChanged has rerun
            ' InitVars.
            Return Me.tableM056_TICKET_LIMIT
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        ' Base Clone copies structure, not rows. InitVars then binds the clone's cached table and
        ' column fields to the clone's own Tables, so the typed properties resolve against the
        ' copy.
        Dim cln As M056_TICKET_LIMIT_DataSet = CType(MyBase.Clone,M056_TICKET_LIMIT_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the raw Tables collection out of designer serialization. The typed
        ' M056_TICKET_LIMIT property represents the table instead.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Relations are likewise not serialized by the designer. This dataset defines no relations
        ' of its own.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Called when XmlSerializer reads this type. The reader is checked for an inline schema to
        ' choose between rebuilding the schema and reading data into the existing one.
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the dataset, so the schema read from XML fully replaces whatever table
            ' was there before the typed table is recreated.
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ' ReadXml into a plain DataSet picks up both the inline schema and the data. The typed
            ' table then receives them through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M056_TICKET_LIMIT")) Is Nothing) Then
                MyBase.Tables.Add(New M056_TICKET_LIMITDataTable(ds.Tables("M056_TICKET_LIMIT")))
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
            ' Without an inline schema, data is read into the current schema. InitVars afterwards
            ' rebinds the fields in case reading changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back, so callers receive an XmlSchema object
        ' rather than text.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinding to position 0 is required, because after WriteXmlSchema the stream sits at its
        ' end and XmlSchema.Read would find nothing to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Default form, which rebinds both the cached table field and that table's column fields.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by the name M056_TICKET_LIMIT. If no table has that name the field becomes
        ' Nothing and column binding is skipped; a table with that name that is not the typed
        ' class makes CType throw InvalidCastException.
        Me.tableM056_TICKET_LIMIT = CType(MyBase.Tables("M056_TICKET_LIMIT"),M056_TICKET_LIMITDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM056_TICKET_LIMIT) Is Nothing) Then
                Me.tableM056_TICKET_LIMIT.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' This name and namespace become the XML root element name and target namespace.
        ' GetTypedDataSetSchema also reads Namespace for its xs:any particle.
        Me.DataSetName = "M056_TICKET_LIMIT_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M056_TICKET_LIMIT_DataSet.xsd"
        ' With EnforceConstraints True, the eight-column primary key and the AllowDBNull and
        ' MaxLength settings are checked whenever a row is added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' The only table this dataset creates. It is stored in the field and added to Tables, so
        ' both the typed property and name lookups find the same object.
        Me.tableM056_TICKET_LIMIT = New M056_TICKET_LIMITDataTable()
        MyBase.Tables.Add(Me.tableM056_TICKET_LIMIT)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM056_TICKET_LIMIT() As Boolean
        ' Returning False tells the designer not to write this property's content, which is also
        ' reached through Tables.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only Remove triggers rebinding, and Add does not. For example, removing the table from
        ' Tables reruns InitVars, which sets the cached field to Nothing, so the M056_TICKET_LIMIT
        ' property then returns Nothing.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A new instance is created only to obtain the namespace and schema. The returned complex
        ' type is a sequence holding a single xs:any in that namespace, and the real content is
        ' described by the dataset schema added to xs.
        Dim ds As M056_TICKET_LIMIT_DataSet = New M056_TICKET_LIMIT_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Duplicate check: when xs already holds schemas for the same target namespace, this
        ' schema and each existing one are serialized to bytes and compared. A matching existing
        ' schema means type is returned without adding another copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so it can be reused for each candidate schema.
                    ' Without it, bytes from the previous candidate would remain at the end.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter. For example, a 1200-byte
                    ' candidate against our 1180 bytes is skipped without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Walks both streams in step, byte by byte. Reaching the end of s1 is
                        ' treated as a match and returns type at the check below.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally runs on every exit path, including the early Return, so both memory
                ' streams are closed either way.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for this namespace or no byte-identical candidate was
        ' found. The dataset schema is then added, and the same type shape is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table class, carrying the row already
    ''' cast to M056_TICKET_LIMITRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M056_TICKET_LIMITRowChangeEventHandler(ByVal sender As Object, ByVal e As M056_TICKET_LIMITRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M056_TICKET_LIMITDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The table class keeps one cached DataColumn per column. InitClass creates them at
        ''' construction, and InitVars looks them up by name after cloning, deserialization or a
        ''' merge. Row properties index through these fields.
        ''' </summary>
        Private columnCOMMON_SUP_CD As DataColumn
        
        Private columnSEASONALITY As DataColumn
        
        Private columnSEASONALITY_KBN As DataColumn
        
        Private columnGOODS_CD As DataColumn
        
        Private columnFROM_DATE As DataColumn
        
        Private columnTO_DATE As DataColumn
        
        Private columnFROM_BASE_DAYS As DataColumn
        
        Private columnTO_BASE_DAYS As DataColumn
        
        Private columnLIMIT_KBN As DataColumn
        
        Private columnLIMIT_DAYS As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_MGR_CD As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass. InitVars in the dataset finds the table by this
            ' exact name, so changing it breaks rebinding.
            Me.TableName = "M056_TICKET_LIMIT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' This constructor creates no columns; a later Merge supplies them. It dereferences
            ' table.DataSet, so the source table must belong to a dataset or a
            ' NullReferenceException follows.
            MyBase.New
            Me.TableName = table.TableName
            ' Settings are copied only when they differ from the source's dataset, so values that
            ' match are inherited from whichever dataset this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings. For example, en-US on the table
            ' against fr-FR on its dataset makes this table take en-US explicitly.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns and rows, and InitVars then binds the column
            ' fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMON_SUP_CDColumn() As DataColumn
            Get
                Return Me.columnCOMMON_SUP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITYColumn() As DataColumn
            Get
                Return Me.columnSEASONALITY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITY_KBNColumn() As DataColumn
            Get
                Return Me.columnSEASONALITY_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_CDColumn() As DataColumn
            Get
                Return Me.columnGOODS_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_DATEColumn() As DataColumn
            Get
                Return Me.columnFROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_DATEColumn() As DataColumn
            Get
                Return Me.columnTO_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_BASE_DAYSColumn() As DataColumn
            Get
                Return Me.columnFROM_BASE_DAYS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_BASE_DAYSColumn() As DataColumn
            Get
                Return Me.columnTO_BASE_DAYS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIMIT_KBNColumn() As DataColumn
            Get
                Return Me.columnLIMIT_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LIMIT_DAYSColumn() As DataColumn
            Get
                Return Me.columnLIMIT_DAYS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_MGR_CDColumn() As DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every object in Rows. Rows marked Deleted stay in the collection until
                ' changes are accepted, so they are included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M056_TICKET_LIMITRow
            Get
                ' The cast to the typed row cannot fail for rows created by this table. An index
                ' outside 0 to Count-1 throws from Rows.
                Return CType(Me.Rows(index),M056_TICKET_LIMITRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after base processing, and only when at least one handler is
        ''' attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M056_TICKET_LIMITRowChanging As M056_TICKET_LIMITRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base event, with the same row and action wrapped in
        ''' the typed argument.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M056_TICKET_LIMITRowChanged As M056_TICKET_LIMITRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked Deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M056_TICKET_LIMITRowDeleting As M056_TICKET_LIMITRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted once the row is in the Deleted state.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M056_TICKET_LIMITRowDeleted As M056_TICKET_LIMITRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM056_TICKET_LIMITRow(ByVal row As M056_TICKET_LIMITRow)
            ' The row should come from NewM056_TICKET_LIMITRow on this table. Rows.Add enforces
            ' the primary key, so a duplicate eight-part key throws ConstraintException.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM056_TICKET_LIMITRow(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As Date, ByVal TO_DATE As Date, ByVal FROM_BASE_DAYS As Integer, ByVal TO_BASE_DAYS As Integer, ByVal LIMIT_KBN As String, ByVal LIMIT_DAYS As Integer, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M056_TICKET_LIMITRow
            Dim rowM056_TICKET_LIMITRow As M056_TICKET_LIMITRow = CType(Me.NewRow,M056_TICKET_LIMITRow)
            ' Array order must match the column order in InitClass, because ItemArray assigns by
            ' position. For example, FROM_DATE goes to index 4 and LIMIT_DAYS to index 9.
            Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, FROM_BASE_DAYS, TO_BASE_DAYS, LIMIT_KBN, LIMIT_DAYS, EDIT_TIME, EDIT_MGR_CD}
            rowM056_TICKET_LIMITRow.ItemArray = columnValuesArray
            ' Adding checks the constraints. A COMMON_SUP_CD longer than 20 characters, or a key
            ' already present, makes the add fail, leaving the new row detached.
            Me.Rows.Add(rowM056_TICKET_LIMITRow)
            Return rowM056_TICKET_LIMITRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CDFROM_DATETO_DATEFROM_BASE_DAYSTO_BASE_DAYS(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As Date, ByVal TO_DATE As Date, ByVal FROM_BASE_DAYS As Integer, ByVal TO_BASE_DAYS As Integer) As M056_TICKET_LIMITRow
            ' Rows.Find relies on the primary key set by the constraint in InitClass. Values must
            ' follow the key column order, and Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, FROM_BASE_DAYS, TO_BASE_DAYS}),M056_TICKET_LIMITRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the same rows as Rows, typed as Object. Callers cast each item to
            ' M056_TICKET_LIMITRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' Base Clone copies columns and constraints but not rows. InitVars binds the clone's
            ' column fields to its own columns rather than leaving them unset.
            Dim cln As M056_TICKET_LIMITDataTable = CType(MyBase.Clone,M056_TICKET_LIMITDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it creates a table of this kind, such as in Clone, so
            ' the copy is typed rather than a plain DataTable.
            Return New M056_TICKET_LIMITDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A column missing from Columns leaves its field
            ' Nothing, and the matching row property then fails when used.
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnSEASONALITY = MyBase.Columns("SEASONALITY")
            Me.columnSEASONALITY_KBN = MyBase.Columns("SEASONALITY_KBN")
            Me.columnGOODS_CD = MyBase.Columns("GOODS_CD")
            Me.columnFROM_DATE = MyBase.Columns("FROM_DATE")
            Me.columnTO_DATE = MyBase.Columns("TO_DATE")
            Me.columnFROM_BASE_DAYS = MyBase.Columns("FROM_BASE_DAYS")
            Me.columnTO_BASE_DAYS = MyBase.Columns("TO_BASE_DAYS")
            Me.columnLIMIT_KBN = MyBase.Columns("LIMIT_KBN")
            Me.columnLIMIT_DAYS = MyBase.Columns("LIMIT_DAYS")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each value an XML child element of the row element. The
            ' twelve columns are added in the order that ItemArray and AddM056_TICKET_LIMITRow
            ' rely on.
            Me.columnCOMMON_SUP_CD = New DataColumn("COMMON_SUP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New DataColumn("SEASONALITY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New DataColumn("SEASONALITY_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New DataColumn("GOODS_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            Me.columnFROM_DATE = New DataColumn("FROM_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_DATE)
            Me.columnTO_DATE = New DataColumn("TO_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_DATE)
            Me.columnFROM_BASE_DAYS = New DataColumn("FROM_BASE_DAYS", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_BASE_DAYS)
            Me.columnTO_BASE_DAYS = New DataColumn("TO_BASE_DAYS", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_BASE_DAYS)
            Me.columnLIMIT_KBN = New DataColumn("LIMIT_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIMIT_KBN)
            Me.columnLIMIT_DAYS = New DataColumn("LIMIT_DAYS", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLIMIT_DAYS)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The final True makes this unique constraint the table's PrimaryKey. For example, two
            ' rows agreeing on all eight columns but differing only in LIMIT_DAYS are rejected as
            ' duplicates.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD, Me.columnFROM_DATE, Me.columnTO_DATE, Me.columnFROM_BASE_DAYS, Me.columnTO_BASE_DAYS}, true))
            ' All eight key columns refuse DBNull, so every key part must be given before a row
            ' can be added.
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            ' MaxLength limits are checked whenever a value is set. For example, a five-character
            ' SEASONALITY exceeds its limit of 4 and is rejected.
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnSEASONALITY.AllowDBNull = false
            Me.columnSEASONALITY.MaxLength = 4
            Me.columnSEASONALITY_KBN.AllowDBNull = false
            Me.columnSEASONALITY_KBN.MaxLength = 1
            Me.columnGOODS_CD.AllowDBNull = false
            Me.columnGOODS_CD.MaxLength = 50
            Me.columnFROM_DATE.AllowDBNull = false
            Me.columnTO_DATE.AllowDBNull = false
            Me.columnFROM_BASE_DAYS.AllowDBNull = false
            Me.columnTO_BASE_DAYS.AllowDBNull = false
            ' LIMIT_KBN, LIMIT_DAYS, EDIT_TIME and EDIT_MGR_CD keep the default AllowDBNull of
            ' True. That is why the row class gives those four columns Is…Null and Set…Null
            ' helpers.
            Me.columnLIMIT_KBN.MaxLength = 1
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM056_TICKET_LIMITRow() As M056_TICKET_LIMITRow
            ' The new row is detached and holds DBNull in columns without defaults until values
            ' are set and it is added.
            Return CType(Me.NewRow,M056_TICKET_LIMITRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base NewRow calls this factory, so every row this table creates is an
            ' M056_TICKET_LIMITRow holding its typed table reference.
            Return New M056_TICKET_LIMITRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type this table uses when it needs one, for example
            ' to build row arrays.
            Return GetType(M056_TICKET_LIMITRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' Base handling runs first. The check on the event's backing field skips building the
            ' typed argument when no handler is attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.M056_TICKET_LIMITRowChangedEvent) Is Nothing) Then
                RaiseEvent M056_TICKET_LIMITRowChanged(Me, New M056_TICKET_LIMITRowChangeEvent(CType(e.Row,M056_TICKET_LIMITRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Base RowChanging runs first, then the typed event sees the same proposed action.
            MyBase.OnRowChanging(e)
            If (Not (Me.M056_TICKET_LIMITRowChangingEvent) Is Nothing) Then
                RaiseEvent M056_TICKET_LIMITRowChanging(Me, New M056_TICKET_LIMITRowChangeEvent(CType(e.Row,M056_TICKET_LIMITRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Base RowDeleted runs first, and the typed event follows with the row now in the
            ' Deleted state.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M056_TICKET_LIMITRowDeletedEvent) Is Nothing) Then
                RaiseEvent M056_TICKET_LIMITRowDeleted(Me, New M056_TICKET_LIMITRowChangeEvent(CType(e.Row,M056_TICKET_LIMITRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Base RowDeleting runs first, and the typed handlers are called while the row is
            ' still intact.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M056_TICKET_LIMITRowDeletingEvent) Is Nothing) Then
                RaiseEvent M056_TICKET_LIMITRowDeleting(Me, New M056_TICKET_LIMITRowChangeEvent(CType(e.Row,M056_TICKET_LIMITRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM056_TICKET_LIMITRow(ByVal row As M056_TICKET_LIMITRow)
            ' Removing takes the row out of the collection instead of marking it Deleted, so no
            ' Deleted row is left for later change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema for the table on its own, for XmlSerializer: an optional,
            ' repeatable lax xs:any from the XSD namespace followed by one required diffgram
            ' element. This matches a schema-plus-diffgram layout.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M056_TICKET_LIMIT_DataSet = New M056_TICKET_LIMIT_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue for MaxOccurs serializes as unbounded, allowing any number of
            ' schema elements before the diffgram.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes record the dataset namespace and the typed table's class
            ' name within the described XML.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M056_TICKET_LIMITDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' As in GetTypedDataSetSchema, the dataset schema is added to xs only when no
            ' byte-identical schema already exists for its target namespace.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 before writing each candidate, so a shorter schema is not
                        ' compared against leftover bytes from an earlier one.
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
                    ' Both streams are closed on every path, including the early Return inside the
                    ' loop.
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
    Public Class M056_TICKET_LIMITRow
        Inherits DataRow
        
        ''' <summary>
        ''' Cached typed table. Every property indexes the row through this table's column fields,
        ''' which must be bound by InitClass or InitVars before use.
        ''' </summary>
        Private tableM056_TICKET_LIMIT As M056_TICKET_LIMITDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is known when the builder creates the row. The cast succeeds because only
            ' this table's NewRowFromBuilder creates these rows.
            Me.tableM056_TICKET_LIMIT = CType(Me.Table,M056_TICKET_LIMITDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                ' A direct cast with no DBNull handling. On a fresh row, before a value is set,
                ' the stored DBNull makes CType throw InvalidCastException.
                Return CType(Me(Me.tableM056_TICKET_LIMIT.COMMON_SUP_CDColumn),String)
            End Get
            Set
                ' Setting the value checks MaxLength 20 and, once the row is in the table, the
                ' primary key.
                Me(Me.tableM056_TICKET_LIMIT.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                ' Reads a key column that refuses DBNull once the row is added, so the plain cast
                ' fails only on a detached row not yet filled.
                Return CType(Me(Me.tableM056_TICKET_LIMIT.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.SEASONALITYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                Return CType(Me(Me.tableM056_TICKET_LIMIT.SEASONALITY_KBNColumn),String)
            End Get
            Set
                ' A string longer than the MaxLength of 1 is rejected when set.
                Me(Me.tableM056_TICKET_LIMIT.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                Return CType(Me(Me.tableM056_TICKET_LIMIT.GOODS_CDColumn),String)
            End Get
            Set
                ' GOODS_CD accepts up to 50 characters, the longest of the key columns.
                Me(Me.tableM056_TICKET_LIMIT.GOODS_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_DATE() As Date
            Get
                ' FROM_DATE is a Date key part. Together with TO_DATE it must be set before the
                ' row can be added.
                Return CType(Me(Me.tableM056_TICKET_LIMIT.FROM_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.FROM_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_DATE() As Date
            Get
                ' TO_DATE is read the same way as FROM_DATE. Nothing here checks how the two dates
                ' relate.
                Return CType(Me(Me.tableM056_TICKET_LIMIT.TO_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.TO_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_BASE_DAYS() As Integer
            Get
                ' An Integer key part. A fresh row still holding DBNull makes this cast throw
                ' InvalidCastException.
                Return CType(Me(Me.tableM056_TICKET_LIMIT.FROM_BASE_DAYSColumn),Integer)
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.FROM_BASE_DAYSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_BASE_DAYS() As Integer
            Get
                ' The last of the eight key parts, in the same position it takes in Find's value
                ' array.
                Return CType(Me(Me.tableM056_TICKET_LIMIT.TO_BASE_DAYSColumn),Integer)
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.TO_BASE_DAYSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIMIT_KBN() As String
            Get
                Try 
                    ' This column allows DBNull. The catch turns the failed cast into a
                    ' StrongTypingException whose message says this column's value is DBNull, so
                    ' call IsLIMIT_KBNNull first.
                    Return CType(Me(Me.tableM056_TICKET_LIMIT.LIMIT_KBNColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M056_TICKET_LIMIT' にある列 'LIMIT_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.LIMIT_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LIMIT_DAYS() As Integer
            Get
                Try 
                    ' On DBNull the cast to Integer fails, and the catch reports it as a
                    ' StrongTypingException naming LIMIT_DAYS.
                    Return CType(Me(Me.tableM056_TICKET_LIMIT.LIMIT_DAYSColumn),Integer)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M056_TICKET_LIMIT' にある列 'LIMIT_DAYS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.LIMIT_DAYSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' EDIT_TIME allows DBNull, so reading it without checking IsEDIT_TIMENull can
                    ' raise StrongTypingException.
                    Return CType(Me(Me.tableM056_TICKET_LIMIT.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M056_TICKET_LIMIT' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM056_TICKET_LIMIT.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' EDIT_MGR_CD allows DBNull, so the getter wraps the cast failure the same way
                    ' as the other optional columns.
                    Return CType(Me(Me.tableM056_TICKET_LIMIT.EDIT_MGR_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M056_TICKET_LIMIT' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Values longer than the MaxLength of 20 are rejected on set.
                Me(Me.tableM056_TICKET_LIMIT.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLIMIT_KBNNull() As Boolean
            ' The safe check before reading LIMIT_KBN, whose getter throws when the value is
            ' DBNull.
            Return Me.IsNull(Me.tableM056_TICKET_LIMIT.LIMIT_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLIMIT_KBNNull()
            ' Allowed only because LIMIT_KBN permits DBNull. The same call on a key column would
            ' be rejected.
            Me(Me.tableM056_TICKET_LIMIT.LIMIT_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLIMIT_DAYSNull() As Boolean
            ' Check this before reading LIMIT_DAYS to avoid StrongTypingException.
            Return Me.IsNull(Me.tableM056_TICKET_LIMIT.LIMIT_DAYSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLIMIT_DAYSNull()
            ' Clears LIMIT_DAYS to DBNull, since an Integer property cannot be set to Nothing to
            ' mean missing.
            Me(Me.tableM056_TICKET_LIMIT.LIMIT_DAYSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' Returns True while EDIT_TIME holds DBNull, for example on a fresh row before any
            ' value is set.
            Return Me.IsNull(Me.tableM056_TICKET_LIMIT.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Clears EDIT_TIME to DBNull, so the row reports it as missing rather than as a
            ' default Date.
            Me(Me.tableM056_TICKET_LIMIT.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            ' Returns True while EDIT_MGR_CD holds DBNull.
            Return Me.IsNull(Me.tableM056_TICKET_LIMIT.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            ' Stores DBNull in EDIT_MGR_CD. Its getter will then throw StrongTypingException until
            ' a value is set.
            Me(Me.tableM056_TICKET_LIMIT.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M056_TICKET_LIMITRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The row the event is about, already typed, so handlers need no cast.
        ''' </summary>
        Private eventRow As M056_TICKET_LIMITRow
        
        ''' <summary>
        ''' The DataRowAction passed from the base event, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M056_TICKET_LIMITRow, ByVal action As DataRowAction)
            MyBase.New
            ' Both values are fixed at construction and exposed only through read-only properties.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M056_TICKET_LIMITRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
