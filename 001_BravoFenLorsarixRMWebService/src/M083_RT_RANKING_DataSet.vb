' Holds ranking rows in a typed ADO.NET DataSet with one table, keyed by RT_CD, GOODS_KBN and
' DISP_RANK, and gives typed row accessors, null checks and typed row-change events over it. The
' outer DataSet keeps a cached reference to its single table. The table keeps cached references to
' its eighteen columns, and every row property reads and writes through those cached columns.
' Because of this, the code paths that rebuild the schema (construction, cloning, binary or XML
' deserialization, table removal) call InitVars to rebind the cached fields by name. Two shared
' schema-provider functions let XML serialization describe the DataSet or the table. Each one adds
' the DataSet's XSD to the caller's schema set unless an identical copy is already registered
' under the same target namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Typed DataSet whose only table is M083_RT_RANKING. The XmlSchemaProvider attribute sends the XML
''' serializer to GetTypedDataSetSchema for its schema. The XmlRoot name matches the DataSetName
''' that InitClass assigns, so the element name and the DataSet name stay in step.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M083_RT_RANKING_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M083_RT_RANKING_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table held in MyBase.Tables, returned by the M083_RT_RANKING
    ''' property. InitClass sets it directly, and InitVars sets it by looking the table up by name.
    ''' After that table is removed, the lookup yields Nothing, so the property then returns
    ''' Nothing.
    ''' </summary>
    Private tableM083_RT_RANKING As M083_RT_RANKINGDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts at
    ''' IncludeSchema and InitClass sets it again. Because the value lives in this class's own
    ''' private field, Clone copies it onto the copy by hand.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the DataSet settings and the new table with
        ' its key are set up as one initialization block before the instance is handed out.
        Me.BeginInit
        Me.InitClass
        ' One handler is attached to both the table and relation collections. SchemaChanged acts
        ' only on removals, re-running InitVars so the cached table field never keeps pointing at
        ' a table that has left the DataSet.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False to the base constructor skips its own schema construction. One of the two
        ' branches below then rebuilds the schema from the serialization info itself, and
        ' InitClass never runs on this path.
        MyBase.New(info, context, false)
        ' In binary format the base constructor has already restored the tables and rows. Only the
        ' cached table field is relinked here, with False, because the table's own serialization
        ' constructor has already bound its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML format: the schema is carried as a string under the key XmlSchema. The row data is
        ' loaded separately by GetSerializationData once a schema exists for it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first parsed into a throwaway untyped DataSet. This
        ' lets the table be recreated as the typed M083_RT_RANKINGDataTable instead of the plain
        ' DataTable a direct read would produce.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M083_RT_RANKING")) Is Nothing) Then
                ' The copying constructor brings over the name, locale, namespace, prefix and
                ' capacity, but no columns. The columns arrive with the Merge call below, which is
                ' why the table is added first and merged into afterwards.
                MyBase.Tables.Add(New M083_RT_RANKINGDataTable(ds.Tables("M083_RT_RANKING")))
            End If
            ' DataSet-level settings are taken from the parsed schema rather than from InitClass
            ' defaults, because InitClass did not run on this deserialization path.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies the parsed
            ' columns and constraints into the empty typed table. InitVars then binds the table
            ' field and, through InitVars(True), every column field to the now-complete schema.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' With ExcludeSchema the schema string is read straight onto this instance instead of
            ' going through a throwaway DataSet.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Fills rows from the serialization info into the schema built above. It runs after the
        ' schema is in place so the incoming values have columns to land in.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, later removals of a table or relation refresh the cached
        ' table field through SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, which is Nothing only when
    ''' the last InitVars found no table under that name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M083_RT_RANKING() As M083_RT_RANKINGDataTable
        Get
            Return Me.tableM083_RT_RANKING
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode is kept in this class's field. The base DataSet reads this property
    ''' when it serializes, to decide whether the schema travels with the data. Incoming data is
    ''' judged separately through DetermineSchemaSerializationMode.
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
    ''' Shadowed only to hide the collection from designer serialization. It returns the same base
    ''' collection, so tables removed through it still raise the CollectionChanged event hooked in
    ''' the constructors.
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
    ''' Same base collection, hidden from designer serialization. No relations are defined, so it
    ''' stays empty unless a caller adds one.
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
    ''' Hook the base DataSet calls when it needs this type's schema built on an instance. It
    ''' repeats the constructor's BeginInit, InitClass, EndInit sequence but attaches no
    ''' SchemaChanged handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base clone returns an instance of this type carrying the schema. InitVars relinks
        ' its cached table and column fields to the tables it actually holds, and the
        ' serialization mode is copied because the base clone does not know about this class's
        ' private field.
        Dim cln As M083_RT_RANKING_DataSet = CType(MyBase.Clone,M083_RT_RANKING_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from persisting the Tables collection, since InitClass
    ''' recreates the table whenever an instance is constructed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from persisting the Relations collection, which this DataSet
    ''' defines as empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reader used when the XML serializer rebuilds this DataSet from a stream. The schema mode is
    ''' read from the incoming XML itself rather than from this instance's SchemaSerializationMode.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table that InitClass created. Without it, adding the rebuilt table
            ' under the same name M083_RT_RANKING would raise a duplicate-name error from
            ' Tables.Add.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The whole document, schema and rows, is read into an untyped DataSet first. The
            ' steps below mirror the deserialization constructor, except that here the Merge also
            ' brings the rows across.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M083_RT_RANKING")) Is Nothing) Then
                MyBase.Tables.Add(New M083_RT_RANKINGDataTable(ds.Tables("M083_RT_RANKING")))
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
            ' With ExcludeSchema the XML is read into the typed table that InitClass already
            ' built. InitVars then refreshes the cached table and column fields.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Round-trips the schema through memory. WriteXmlSchema writes the XSD into the stream, and
    ''' XmlSchema.Read parses it back into an object. Both schema-provider functions use this result
    ''' to compare against and add to the caller's schema set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound to 0 after writing; otherwise the reader would start at the end
        ' and find no schema to parse.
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
        Me.tableM083_RT_RANKING = CType(MyBase.Tables("M083_RT_RANKING"),M083_RT_RANKINGDataTable)
        ' initTable is False only on the binary deserialization path, where the table's own
        ' serialization constructor has already bound its columns.
        If (initTable = true) Then
            If (Not (Me.tableM083_RT_RANKING) Is Nothing) Then
                Me.tableM083_RT_RANKING.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet-level defaults and creates the single typed table. The table's own
    ''' constructor builds the columns, the key and the length limits.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M083_RT_RANKING_DataSet"
        Me.Prefix = ""
        ' This namespace is the one GetTypedDataSetSchema puts on its xs:any element and the value
        ' GetTypedTableSchema fixes in its namespace attribute.
        Me.Namespace = "http://tempuri.org/M083_RT_RANKING_DataSet.xsd"
        ' With constraints enforced, adding or editing a row so that its RT_CD, GOODS_KBN and
        ' DISP_RANK equal another row's raises a ConstraintException.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM083_RT_RANKING = New M083_RT_RANKINGDataTable()
        MyBase.Tables.Add(Me.tableM083_RT_RANKING)
    End Sub
    
    ''' <summary>
    ''' The ShouldSerialize-plus-property-name pattern is read by component designers. Returning
    ''' False keeps the table property out of designer serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM083_RT_RANKING() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only Remove actions matter here. After any table or relation is removed, InitVars re-reads
    ''' the table by name and sets the field to Nothing if the ranking table was the one removed.
    ''' Add and Refresh actions leave the field as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Called through the XmlSchemaProvider attribute during schema export. It returns a complex
    ''' type allowing any element in the DataSet's namespace and makes sure the DataSet's XSD is
    ''' present in the set xs. A throwaway instance supplies both the namespace and the XSD.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M083_RT_RANKING_DataSet = New M083_RT_RANKING_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Before adding, each schema already registered for the same target namespace is written
        ' out and compared byte for byte with this one. A match means the set already holds it,
        ' and the type is returned without adding a second copy.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 so each candidate is written from the start and its
                    ' length can be compared with s1's.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different length are skipped without reading. For example, two
                    ' 1500-byte streams that first differ at the 40th byte leave s1.Position at
                    ' 40, not 1500, so the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop body is empty because ReadByte in the condition advances both
                        ' streams. The walk stops at the end of s1 or at the first pair of bytes
                        ' that differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken to mean an identical schema is already
                        ' in the set, so nothing is added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed in Finally, which also covers the early Return from
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the set has no schema for this namespace yet, or when none of the
        ' registered ones compared equal.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The event argument carries the typed row and
    ''' the DataRowAction taken from the base event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M083_RT_RANKINGRowChangeEventHandler(ByVal sender As Object, ByVal e As M083_RT_RANKINGRowChangeEvent)
    
    ''' <summary>
    ''' Typed table of ranking rows. It builds eighteen columns with a three-column primary key,
    ''' caches each column in a field for the row accessors, and re-raises the DataTable row events
    ''' with typed arguments. It enumerates its Rows directly, yielding DataRow items to be cast to
    ''' M083_RT_RANKINGRow.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M083_RT_RANKINGDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column objects. InitClass sets them when it creates the columns, and InitVars
        ''' sets them by name after a rebuild. Every row property reads through these fields, so a
        ''' stale or Nothing field breaks the accessors for that column.
        ''' </summary>
        Private columnRT_CD As System.Data.DataColumn
        
        Private columnGOODS_KBN As System.Data.DataColumn
        
        Private columnDISP_RANK As System.Data.DataColumn
        
        Private columnTITLE As System.Data.DataColumn
        
        Private columnSUB_TITLE As System.Data.DataColumn
        
        Private columnURL As System.Data.DataColumn
        
        Private columnAREA_CD As System.Data.DataColumn
        
        Private columnAREA_NM As System.Data.DataColumn
        
        Private columnCOUNTRY_CD As System.Data.DataColumn
        
        Private columnCOUNTRY_NM As System.Data.DataColumn
        
        Private columnCITY_CD As System.Data.DataColumn
        
        Private columnCITY_NM As System.Data.DataColumn
        
        Private columnPRICE_FROM As System.Data.DataColumn
        
        Private columnPRICE_TO As System.Data.DataColumn
        
        Private columnRES_COUNT As System.Data.DataColumn
        
        Private columnEDIT_EMP_CD As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, and the column and key setup runs between
            ' BeginInit and EndInit so it is applied as one initialization.
            Me.TableName = "M083_RT_RANKING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. For example, a table and DataSet both
            ' on en-US count as equal, and this table's locale is left to follow its DataSet.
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
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows from the serialized form. InitVars
            ' then binds the column fields by name, which is why the DataSet's binary path can
            ' pass False.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISP_RANKColumn() As System.Data.DataColumn
            Get
                Return Me.columnDISP_RANK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUB_TITLEColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUB_TITLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property URLColumn() As System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AREA_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnAREA_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AREA_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnAREA_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CITY_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCITY_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CITY_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnCITY_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_FROMColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRICE_FROM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_TOColumn() As System.Data.DataColumn
            Get
                Return Me.columnPRICE_TO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_COUNTColumn() As System.Data.DataColumn
            Get
                Return Me.columnRES_COUNT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_EMP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_EMP_CD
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M083_RT_RANKINGRow
            Get
                Return CType(Me.Rows(index),M083_RT_RANKINGRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M083_RT_RANKINGRowChanging As M083_RT_RANKINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M083_RT_RANKINGRowChanged As M083_RT_RANKINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M083_RT_RANKINGRowDeleting As M083_RT_RANKINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M083_RT_RANKINGRowDeleted As M083_RT_RANKINGRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM083_RT_RANKINGRow(ByVal row As M083_RT_RANKINGRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM083_RT_RANKINGRow( _
                    ByVal RT_CD As String,  _
                    ByVal GOODS_KBN As String,  _
                    ByVal DISP_RANK As Integer,  _
                    ByVal TITLE As String,  _
                    ByVal SUB_TITLE As String,  _
                    ByVal URL As String,  _
                    ByVal AREA_CD As String,  _
                    ByVal AREA_NM As String,  _
                    ByVal COUNTRY_CD As String,  _
                    ByVal COUNTRY_NM As String,  _
                    ByVal CITY_CD As String,  _
                    ByVal CITY_NM As String,  _
                    ByVal PRICE_FROM As Integer,  _
                    ByVal PRICE_TO As Integer,  _
                    ByVal RES_COUNT As Integer,  _
                    ByVal EDIT_EMP_CD As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_MGR_CD As String) As M083_RT_RANKINGRow
            Dim rowM083_RT_RANKINGRow As M083_RT_RANKINGRow = CType(Me.NewRow,M083_RT_RANKINGRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, GOODS_KBN, DISP_RANK, TITLE, SUB_TITLE, URL, AREA_CD, AREA_NM, COUNTRY_CD, COUNTRY_NM, CITY_CD, CITY_NM, PRICE_FROM, PRICE_TO, RES_COUNT, EDIT_EMP_CD, EDIT_TIME, EDIT_MGR_CD}
            rowM083_RT_RANKINGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM083_RT_RANKINGRow)
            Return rowM083_RT_RANKINGRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDGOODS_KBNDISP_RANK(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As Integer) As M083_RT_RANKINGRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, GOODS_KBN, DISP_RANK}),M083_RT_RANKINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base clone builds the copy through CreateInstance and copies the schema.
            ' InitVars then binds the copy's column fields by name, because the fields set by the
            ' copy's InitClass are replaced by the cloned columns.
            Dim cln As M083_RT_RANKINGDataTable = CType(MyBase.Clone,M083_RT_RANKINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M083_RT_RANKINGDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnGOODS_KBN = MyBase.Columns("GOODS_KBN")
            Me.columnDISP_RANK = MyBase.Columns("DISP_RANK")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnSUB_TITLE = MyBase.Columns("SUB_TITLE")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnAREA_CD = MyBase.Columns("AREA_CD")
            Me.columnAREA_NM = MyBase.Columns("AREA_NM")
            Me.columnCOUNTRY_CD = MyBase.Columns("COUNTRY_CD")
            Me.columnCOUNTRY_NM = MyBase.Columns("COUNTRY_NM")
            Me.columnCITY_CD = MyBase.Columns("CITY_CD")
            Me.columnCITY_NM = MyBase.Columns("CITY_NM")
            Me.columnPRICE_FROM = MyBase.Columns("PRICE_FROM")
            Me.columnPRICE_TO = MyBase.Columns("PRICE_TO")
            Me.columnRES_COUNT = MyBase.Columns("RES_COUNT")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New System.Data.DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnGOODS_KBN = New System.Data.DataColumn("GOODS_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_KBN)
            Me.columnDISP_RANK = New System.Data.DataColumn("DISP_RANK", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISP_RANK)
            Me.columnTITLE = New System.Data.DataColumn("TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnSUB_TITLE = New System.Data.DataColumn("SUB_TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_TITLE)
            Me.columnURL = New System.Data.DataColumn("URL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnAREA_CD = New System.Data.DataColumn("AREA_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_CD)
            Me.columnAREA_NM = New System.Data.DataColumn("AREA_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_NM)
            Me.columnCOUNTRY_CD = New System.Data.DataColumn("COUNTRY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_CD)
            Me.columnCOUNTRY_NM = New System.Data.DataColumn("COUNTRY_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_NM)
            Me.columnCITY_CD = New System.Data.DataColumn("CITY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY_CD)
            Me.columnCITY_NM = New System.Data.DataColumn("CITY_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY_NM)
            Me.columnPRICE_FROM = New System.Data.DataColumn("PRICE_FROM", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_FROM)
            Me.columnPRICE_TO = New System.Data.DataColumn("PRICE_TO", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_TO)
            Me.columnRES_COUNT = New System.Data.DataColumn("RES_COUNT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_COUNT)
            Me.columnEDIT_EMP_CD = New System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The True argument makes this unique constraint the table's primary key.
            ' FindByRT_CDGOODS_KBNDISP_RANK relies on that, because Rows.Find throws when a table
            ' has no primary key.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnRT_CD, Me.columnGOODS_KBN, Me.columnDISP_RANK}, true))
            ' The three key columns reject DBNull, so a row cannot be added until all three are
            ' set. The other fifteen columns stay nullable, which is why their row getters handle
            ' DBNull.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength limits count characters. Assigning a longer string, for example a
            ' 3-character GOODS_KBN against the limit of 2, throws. The Integer and Date columns
            ' have no length limit.
            Me.columnRT_CD.MaxLength = 20
            Me.columnGOODS_KBN.AllowDBNull = false
            Me.columnGOODS_KBN.MaxLength = 2
            Me.columnDISP_RANK.AllowDBNull = false
            Me.columnTITLE.MaxLength = 200
            Me.columnSUB_TITLE.MaxLength = 200
            Me.columnURL.MaxLength = 200
            Me.columnAREA_CD.MaxLength = 50
            Me.columnAREA_NM.MaxLength = 200
            Me.columnCOUNTRY_CD.MaxLength = 50
            Me.columnCOUNTRY_NM.MaxLength = 200
            Me.columnCITY_CD.MaxLength = 50
            Me.columnCITY_NM.MaxLength = 300
            Me.columnEDIT_EMP_CD.MaxLength = 20
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM083_RT_RANKINGRow() As M083_RT_RANKINGRow
            Return CType(Me.NewRow,M083_RT_RANKINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New M083_RT_RANKINGRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M083_RT_RANKINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M083_RT_RANKINGRowChangedEvent) Is Nothing) Then
                RaiseEvent M083_RT_RANKINGRowChanged(Me, New M083_RT_RANKINGRowChangeEvent(CType(e.Row,M083_RT_RANKINGRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M083_RT_RANKINGRowChangingEvent) Is Nothing) Then
                RaiseEvent M083_RT_RANKINGRowChanging(Me, New M083_RT_RANKINGRowChangeEvent(CType(e.Row,M083_RT_RANKINGRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M083_RT_RANKINGRowDeletedEvent) Is Nothing) Then
                RaiseEvent M083_RT_RANKINGRowDeleted(Me, New M083_RT_RANKINGRowChangeEvent(CType(e.Row,M083_RT_RANKINGRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M083_RT_RANKINGRowDeletingEvent) Is Nothing) Then
                RaiseEvent M083_RT_RANKINGRowDeleting(Me, New M083_RT_RANKINGRowChangeEvent(CType(e.Row,M083_RT_RANKINGRow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM083_RT_RANKINGRow(ByVal row As M083_RT_RANKINGRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M083_RT_RANKING_DataSet = New M083_RT_RANKING_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue reads as zero or more, i.e. unbounded,
            ' while the diffgram element below must appear exactly once.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M083_RT_RANKINGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: a registered schema that writes
            ' out to the same bytes leads to an early Return without adding.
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
                            
                            ' As above, ReadByte in the condition advances both streams; the walk
                            ' ends at the end of s1 or at the first unequal byte.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closing in Finally also covers the early Return from the comparison loop.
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
    
    ''' <summary>
    ''' Typed row: each property reads or writes its column through the owning table's cached
    ''' DataColumn. Key columns are read with a plain cast. The nullable columns turn the DBNull
    ''' cast failure into a StrongTypingException, and each has an Is...Null and Set...Null pair for
    ''' testing or clearing it.
    ''' </summary>
    Public Class M083_RT_RANKINGRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cast once in the constructor from Me.Table. For rows made by
        ''' NewRowFromBuilder this is the typed table, whose column properties the accessors below
        ''' use.
        ''' </summary>
        Private tableM083_RT_RANKING As M083_RT_RANKINGDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM083_RT_RANKING = CType(Me.Table,M083_RT_RANKINGDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM083_RT_RANKING.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_KBN() As String
            Get
                Return CType(Me(Me.tableM083_RT_RANKING.GOODS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.GOODS_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISP_RANK() As Integer
            Get
                Return CType(Me(Me.tableM083_RT_RANKING.DISP_RANKColumn),Integer)
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.DISP_RANKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.TITLEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.TITLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUB_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.SUB_TITLEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'SUB_TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.SUB_TITLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.URLColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.URLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.AREA_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'AREA_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.AREA_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.AREA_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'AREA_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.AREA_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.COUNTRY_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'COUNTRY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.COUNTRY_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.COUNTRY_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'COUNTRY_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.COUNTRY_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CITY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.CITY_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'CITY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.CITY_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CITY_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.CITY_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'CITY_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.CITY_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_FROM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.PRICE_FROMColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'PRICE_FROM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.PRICE_FROMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_TO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.PRICE_TOColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'PRICE_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.PRICE_TOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_COUNT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.RES_COUNTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'RES_COUNT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.RES_COUNTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.EDIT_EMP_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM083_RT_RANKING.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M083_RT_RANKING' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM083_RT_RANKING.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.TITLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTITLENull()
            Me(Me.tableM083_RT_RANKING.TITLEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUB_TITLENull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.SUB_TITLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUB_TITLENull()
            Me(Me.tableM083_RT_RANKING.SUB_TITLEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.URLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetURLNull()
            Me(Me.tableM083_RT_RANKING.URLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_CDNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.AREA_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_CDNull()
            Me(Me.tableM083_RT_RANKING.AREA_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_NMNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.AREA_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_NMNull()
            Me(Me.tableM083_RT_RANKING.AREA_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.COUNTRY_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_CDNull()
            Me(Me.tableM083_RT_RANKING.COUNTRY_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_NMNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.COUNTRY_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_NMNull()
            Me(Me.tableM083_RT_RANKING.COUNTRY_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCITY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.CITY_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCITY_CDNull()
            Me(Me.tableM083_RT_RANKING.CITY_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCITY_NMNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.CITY_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCITY_NMNull()
            Me(Me.tableM083_RT_RANKING.CITY_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.PRICE_FROMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_FROMNull()
            Me(Me.tableM083_RT_RANKING.PRICE_FROMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_TONull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.PRICE_TOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_TONull()
            Me(Me.tableM083_RT_RANKING.PRICE_TOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRES_COUNTNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.RES_COUNTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRES_COUNTNull()
            Me(Me.tableM083_RT_RANKING.RES_COUNTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM083_RT_RANKING.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM083_RT_RANKING.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM083_RT_RANKING.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM083_RT_RANKING.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event arguments for the four typed row events. The row and action are fixed at construction
    ''' and exposed read-only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M083_RT_RANKINGRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As M083_RT_RANKINGRow
        
        ''' <summary>
        ''' Copied from the base event's Action. For example, it is Add when a new row enters the
        ''' table, Change after an edit, and Delete on deletion.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M083_RT_RANKINGRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M083_RT_RANKINGRow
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
