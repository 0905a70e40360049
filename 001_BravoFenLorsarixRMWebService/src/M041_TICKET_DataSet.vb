' Defines a strongly typed ADO.NET DataSet that holds one table, M041_TICKET, with 38 typed
' columns, a four-column primary key, and typed row, event and schema helpers. The outer dataset
' creates the table and keeps a reference to it in a field. The table keeps its DataColumn objects
' in fields, and each row reads and writes its values through those cached columns. Any path that
' replaces tables or columns (deserialization, XML reading, cloning, removing a table) must
' therefore call InitVars afterwards to rebind those fields. Row changes reported by the base
' DataTable are re-raised as four typed events that carry the row and the action. For XML
' serialization, the dataset and the table each publish a schema through a shared schema-provider
' method, and the dataset's XSD is added to the caller's schema set only when an identical copy is
' not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XML serialization asks GetTypedDataSetSchema for this type's schema instead of reflecting over
''' its members, and the root element is fixed to the dataset's own name. The class owns exactly one
''' table, created in InitClass or rebuilt during deserialization and XML reading. Nested classes
''' supply the typed table, the typed row and the event arguments used by the table's row events.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M041_TICKET_DataSet"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M041_TICKET_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the table named M041_TICKET inside MyBase.Tables. The M041_TICKET
    ''' property returns this field without looking anything up, so it goes stale whenever the table
    ''' in the collection is replaced. InitVars and SchemaChanged refresh it.
    ''' </summary>
    Private tableM041_TICKET As M041_TICKETDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property, so the base class never stores this
    ''' value. Clone therefore copies it by hand. IncludeSchema means the XML schema travels with
    ''' the data, and the deserialization and ReadXmlSerializable paths branch on that mode.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset whose schema is defined in code rather than read from XML. InitClass
    ''' runs between BeginInit and EndInit so the table and its constraint are added as one
    ''' initialization batch. The SchemaChanged handler is attached before EndInit, so it also sees
    ''' any collection changes made while initialization completes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both collections. SchemaChanged reacts only to removals,
        ' which is when the cached table field could point at a table that is no longer in the
        ' dataset.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores the dataset from serialized state. Passing false to the base constructor stops the
    ''' base class from rebuilding the schema on its own, because this constructor restores schema
    ''' and data itself. The steps run in order: schema first, then row data through
    ''' GetSerializationData, then the SchemaChanged handlers, so that loading the schema does not
    ''' trigger those handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the base constructor has already restored the tables, including the
        ' typed table, whose own serialization constructor bound its columns. Only the dataset's
        ' cached table field still has to be set, so InitVars(false) skips calling the table's
        ' InitVars again and the method returns before any XML schema handling.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the non-binary path the schema arrives as an XSD string under the "XmlSchema" entry.
        ' Every branch below depends on it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' IncludeSchema rebuilds the typed table from the transmitted schema. ExcludeSchema (the
        ' Else branch) applies the schema string to this instance directly.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The schema is first loaded into a plain, untyped DataSet, which gives an ordinary
            ' DataTable whose settings and columns can be copied into the typed table.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M041_TICKET")) Is Nothing) Then
                ' The Friend table constructor copies only the table-level settings (name, case
                ' sensitivity, locale, namespace, prefix, capacity) and adds no columns. The
                ' columns arrive through the Merge call further down. If the transmitted schema
                ' has no table with this name, no typed table is added and the cached field stays
                ' Nothing after InitVars.
                MyBase.Tables.Add(New M041_TICKETDataTable(ds.Tables("M041_TICKET")))
            End If
            ' Dataset-level settings come from the transmitted schema rather than the defaults set
            ' in InitClass, which does not run on this path. EnforceConstraints is assigned before
            ' Merge, so merging runs under the transmitted constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create the columns and constraints that the empty
            ' typed table lacks. Because only a schema has been read at this point, no rows come
            ' across here; the rows are loaded afterwards by GetSerializationData.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Binds the dataset's table field and then the table's column fields to the objects
            ' Merge just created. Without this call, the typed row properties would use column
            ' fields that are still Nothing.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Reads the serialized row data into the schema that is now in place. It must come after
        ' the schema steps above, or there would be no columns to receive the values.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so rebuilding the schema above never triggers
        ' SchemaChanged part-way through.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It is hidden from the property browser, and the designer
    ''' serializes the table's contents instead of the reference. It returns the cached field, so a
    ''' value read before an InitVars refresh can be stale.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M041_TICKET() As M041_TICKETDataTable
        Get
            Return Me.tableM041_TICKET
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in this class's own field. InitClass sets IncludeSchema, and
    ''' Clone copies the value across explicitly because the base class does not see this field.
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
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' collection object as MyBase.Tables.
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
    ''' Same purpose as Tables: the base relation collection, hidden from designer serialization.
    ''' InitClass defines no relations, so it stays empty unless a merged or read schema adds some.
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
    ''' The base DataSet calls this override when the derived type must build its own schema. It
    ''' runs the same InitClass sequence as the public constructor but attaches no SchemaChanged
    ''' handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone creates a new instance of this type and copies the schema, but the new
    ''' instance's cached table field and the table's column fields are not updated to the copied
    ''' objects. InitVars rebinds both. SchemaSerializationMode is copied by hand because it lives
    ''' in a field the base class does not know about.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As M041_TICKET_DataSet = CType(MyBase.Clone,M041_TICKET_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designers from writing out the Tables collection. The typed table is
    ''' recreated by InitClass whenever an instance is constructed, so serializing the collection as
    ''' well would add it twice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule as ShouldSerializeTables, applied to the Relations collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called when this dataset is read as an IXmlSerializable, for example as the payload of a web
    ''' service. The reader is checked for an inline schema to choose between rebuilding the whole
    ''' structure and filling the existing typed schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing tables and relations before the incoming schema is
            ' applied. Merging into the tables built by InitClass would otherwise leave two
            ' definitions competing under the same names.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Unlike the deserialization constructor, ReadXml here loads the schema and the data
            ' together. The Merge below therefore copies both the columns and the rows into the
            ' typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M041_TICKET")) Is Nothing) Then
                MyBase.Tables.Add(New M041_TICKETDataTable(ds.Tables("M041_TICKET")))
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
            ' With no inline schema, the XML is read into the columns InitClass already defined.
            ' InitVars afterwards makes sure the cached field and column references match the
            ' current table objects.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this dataset's XSD as an XmlSchema object. The schema is written to a memory
    ''' stream, the stream is rewound, and the schema is parsed back. Both shared schema-provider
    ''' methods rely on this to obtain the schema they register.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Without rewinding to 0,
        ' XmlSchema.Read would start at the end and find nothing to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' The usual refresh: rebinds the dataset's table field and also the table's column fields.
    ''' Callers outside the binary-deserialization path use this overload.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table named M041_TICKET and casts it to the typed table class. If there is no
    ''' such table, the field becomes Nothing and the table step is skipped. If the table exists but
    ''' is a plain DataTable, the cast throws InvalidCastException, so a table with this name must
    ''' always be the typed class. initTable set to False only rebinds the dataset field, leaving
    ''' the table's column fields untouched.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM041_TICKET = CType(MyBase.Tables("M041_TICKET"),M041_TICKETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM041_TICKET) Is Nothing) Then
                Me.tableM041_TICKET.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the schema in code for a newly constructed dataset. The settings come first, then
    ''' the table is created with its columns and key constraint and added to the dataset. The field
    ''' is assigned before Tables.Add, so the cache and the collection hold the same object from the
    ''' start.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M041_TICKET_DataSet"
        Me.Prefix = ""
        ' The fixed namespace is what GetTypedDataSetSchema and GetTypedTableSchema embed in their
        ' generated types. Changing it changes the schema's target namespace, and therefore which
        ' existing schemas in a schema set count as duplicates.
        Me.Namespace = "http://tempuri.org/M041_TICKET_DataSet.xsd"
        ' With constraints enforced, the four-column primary key and the non-null key columns are
        ' checked as rows are added or changed. Duplicate or missing keys raise exceptions instead
        ' of being accepted silently.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM041_TICKET = New M041_TICKETDataTable()
        MyBase.Tables.Add(Me.tableM041_TICKET)
    End Sub
    
    ''' <summary>
    ''' Always False, so the designer does not write out the table property separately; it is
    ''' recreated by InitClass.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM041_TICKET() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a refresh, because removing the typed table would leave the cached
    ''' field pointing at a detached table. After the refresh the field is Nothing, since the lookup
    ''' by name finds nothing. Additions are not handled here; code that adds a replacement table
    ''' must call InitVars itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for the dataset. It returns a complex type whose content is a sequence
    ''' holding one wildcard element in the dataset's namespace, and it registers the full dataset
    ''' schema in the caller's set unless an identical schema is already registered under the same
    ''' target namespace. A temporary instance is constructed only to read the namespace and the
    ''' schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M041_TICKET_DataSet = New M041_TICKET_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard restricts content to elements from the dataset's namespace, so XML
        ' serialization treats the payload as opaque elements described by the schema added to the
        ' set.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Several services can share one schema set, so the same dataset schema may already be
        ' present. Adding it twice would create conflicting definitions, so identical copies are
        ' detected first.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once into s1. Each registered schema with the
                ' same target namespace is then written into s2 and compared with s1 byte by byte.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' s2 is reused for each registered schema. Truncating it to zero length stops
                    ' leftover bytes from an earlier, longer schema from changing the length test.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths cannot be identical, so the byte comparison runs only when
                    ' the two streams have equal length. Both streams are rewound first because
                    ' writing left them at their ends.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads one byte from each stream per step and stops at the first
                        ' difference. For two 500-byte streams that differ at index 120, both
                        ' ReadByte calls at that step have already advanced the position, so s1
                        ' stops at 121, which is not 500, and the schema counts as different. When
                        ' every byte matches, the loop ends with s1 at 500.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched, so the schema is
                        ' already registered. The type is returned without adding a duplicate, and
                        ' the Finally block still closes both streams.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return above, so both memory streams are
                ' closed however the comparison ends.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no registered schema matched byte for byte. The
        ' schema is then added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The argument carries the typed row
    ''' and the DataRowAction, so handlers need no casts.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M041_TICKETRowChangeEventHandler(ByVal sender As Object, ByVal e As M041_TICKETRowChangeEvent)
    
    ''' <summary>
    ''' Typed table with 38 columns. It caches each DataColumn in a field, builds typed rows through
    ''' NewRowFromBuilder, re-raises row events with typed arguments, and supports lookup by the
    ''' four-column primary key. Its schema provider describes it for XML serialization. Enumerating
    ''' it yields the underlying DataRow objects.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M041_TICKETDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field points at a DataColumn in MyBase.Columns. It is set by InitClass for a
        ''' new table, or re-read by name in InitVars when the columns come from elsewhere. The
        ''' typed row properties read and write values through these fields.
        ''' </summary>
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        Private columnCOMMON_SUP_CD As System.Data.DataColumn
        
        Private columnSEASONALITY As System.Data.DataColumn
        
        Private columnSEASONALITY_KBN As System.Data.DataColumn
        
        Private columnGOODS_CD As System.Data.DataColumn
        
        Private columnGOING_CARRIER_CD As System.Data.DataColumn
        
        Private columnGOING_CARRIER_NM As System.Data.DataColumn
        
        Private columnGOING_DEP_JP_AIRPORT_CD As System.Data.DataColumn
        
        Private columnGOING_DEP_JP_AIRPORT_NM As System.Data.DataColumn
        
        Private columnGOING_ARR_CITYS As System.Data.DataColumn
        
        Private columnRETURN_CARRIER_CD As System.Data.DataColumn
        
        Private columnRETURN_CARRIER_NM As System.Data.DataColumn
        
        Private columnRETURN_DEP_CITYS As System.Data.DataColumn
        
        Private columnRETURN_ARR_JP_AIRPORT_CD As System.Data.DataColumn
        
        Private columnRETURN_ARR_JP_AIRPORT_NM As System.Data.DataColumn
        
        Private columnFARE_KBN As System.Data.DataColumn
        
        Private columnTICKET_TYPE As System.Data.DataColumn
        
        Private columnCLASS_KBN As System.Data.DataColumn
        
        Private columnMIN_TRIP_DAYS As System.Data.DataColumn
        
        Private columnE_TICKET As System.Data.DataColumn
        
        Private columnSTOP_OVER_LIMIT As System.Data.DataColumn
        
        Private columnMIN_SAIKO_NUM As System.Data.DataColumn
        
        Private columnSEGMENT_LIMIT As System.Data.DataColumn
        
        Private columnREVISE_DATE As System.Data.DataColumn
        
        Private columnWEB_CRS_KBN As System.Data.DataColumn
        
        Private columnMULTI_FLG As System.Data.DataColumn
        
        Private columnCARRIER_MASK_FLG As System.Data.DataColumn
        
        Private columnCLASS_DISP_FLG As System.Data.DataColumn
        
        Private columnCANCEL_WAIT_FLG As System.Data.DataColumn
        
        Private columnFARE_TYPE As System.Data.DataColumn
        
        Private columnDIRECT_ACCESS_FLG As System.Data.DataColumn
        
        Private columnSHORTSELL_FLG As System.Data.DataColumn
        
        Private columnBOOKING_STATUS As System.Data.DataColumn
        
        Private columnSTAY_WEEK As System.Data.DataColumn
        
        Private columnSTUDENT_LIMITED_FLG As System.Data.DataColumn
        
        Private columnNATIONALITY_LIMITED_FLG As System.Data.DataColumn
        
        Private columnSENIOR_LIMITED_FLG As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass, so the columns and the Constraint1 key are
        ''' created on a table that is already named. BeginInit and EndInit bracket the schema setup
        ''' as one batch.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M041_TICKET"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates an empty typed table with the same settings as an untyped source table, used
        ''' while rebuilding from XML. No columns are copied; they arrive later through
        ''' DataSet.Merge. The source table must belong to a DataSet, because several settings are
        ''' compared with those of table.DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are set only when the source table overrides
            ' its dataset's value. Otherwise the typed table keeps inheriting them from whichever
            ' dataset it joins. Assigning them every time would pin an inherited value onto this
            ' table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names, so a table using "fr-FR" inside a
            ' dataset using "en-US" gets its own Locale. When the names match, the table keeps
            ' following the dataset.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally. MinimumCapacity only
            ' pre-sizes row storage, and Prefix is the table's XML prefix.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached DataColumn, for use with Select, Compute,
        ''' DataView sorting or the row indexer. After InitVars the value is Nothing if no column
        ''' with that exact name exists.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_MGR_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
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
        Public ReadOnly Property GOING_CARRIER_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOING_CARRIER_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOING_CARRIER_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOING_CARRIER_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOING_DEP_JP_AIRPORT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOING_DEP_JP_AIRPORT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOING_DEP_JP_AIRPORT_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOING_DEP_JP_AIRPORT_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOING_ARR_CITYSColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOING_ARR_CITYS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_CARRIER_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_CARRIER_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_CARRIER_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_CARRIER_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_DEP_CITYSColumn() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_DEP_CITYS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_ARR_JP_AIRPORT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_ARR_JP_AIRPORT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RETURN_ARR_JP_AIRPORT_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnRETURN_ARR_JP_AIRPORT_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FARE_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnFARE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TICKET_TYPEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTICKET_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASS_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnCLASS_KBN
            End Get
        End Property
        
        ''' <summary>
        ''' MIN_TRIP_DAYS is typed Int16, so its values range from -32768 to 32767.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_TRIP_DAYSColumn() As System.Data.DataColumn
            Get
                Return Me.columnMIN_TRIP_DAYS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property E_TICKETColumn() As System.Data.DataColumn
            Get
                Return Me.columnE_TICKET
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STOP_OVER_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTOP_OVER_LIMIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MIN_SAIKO_NUMColumn() As System.Data.DataColumn
            Get
                Return Me.columnMIN_SAIKO_NUM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEGMENT_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEGMENT_LIMIT
            End Get
        End Property
        
        ''' <summary>
        ''' REVISE_DATE and EDIT_TIME are the two DateTime columns. Neither has MaxLength or
        ''' AllowDBNull restrictions, so both can hold DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REVISE_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnREVISE_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_CRS_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnWEB_CRS_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MULTI_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnMULTI_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARRIER_MASK_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnCARRIER_MASK_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASS_DISP_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnCLASS_DISP_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CANCEL_WAIT_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnCANCEL_WAIT_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FARE_TYPEColumn() As System.Data.DataColumn
            Get
                Return Me.columnFARE_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIRECT_ACCESS_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnDIRECT_ACCESS_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SHORTSELL_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnSHORTSELL_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BOOKING_STATUSColumn() As System.Data.DataColumn
            Get
                Return Me.columnBOOKING_STATUS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STAY_WEEKColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTAY_WEEK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STUDENT_LIMITED_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTUDENT_LIMITED_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NATIONALITY_LIMITED_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnNATIONALITY_LIMITED_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SENIOR_LIMITED_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnSENIOR_LIMITED_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including rows marked Deleted but not yet accepted, because DataRowCollection
        ''' keeps those until AcceptChanges. It is hidden from the property browser.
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
        ''' Casts the row at the given position to the typed row. An index outside 0 to Count - 1
        ''' throws from the Rows collection. A deleted but unaccepted row is still returned, and
        ''' reading its values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M041_TICKETRow
            Get
                Return CType(Me.Rows(index),M041_TICKETRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, before a change is committed to a row.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M041_TICKETRowChanging As M041_TICKETRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a change has been applied, with the same action value the
        ''' base event carries.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M041_TICKETRowChanged As M041_TICKETRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M041_TICKETRowDeleting As M041_TICKETRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after deletion. The row is still reachable through the event
        ''' argument, but its current values can no longer be read.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M041_TICKETRowDeleted As M041_TICKETRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewM041_TICKETRow. A row that already belongs to a table cannot be
        ''' added, and the primary key and the non-null key columns are checked on Add while
        ''' EnforceConstraints is on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM041_TICKETRow(ByVal row As M041_TICKETRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from 38 positional values. Because the value-typed parameters are
        ''' Short, Boolean, Integer and Date, this overload cannot store DBNull in those columns;
        ''' use NewM041_TICKETRow and the SetXxxNull methods when nulls are needed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM041_TICKETRow( _
                    ByVal EDIT_MGR_CD As String,  _
                    ByVal COMMON_SUP_CD As String,  _
                    ByVal SEASONALITY As String,  _
                    ByVal SEASONALITY_KBN As String,  _
                    ByVal GOODS_CD As String,  _
                    ByVal GOING_CARRIER_CD As String,  _
                    ByVal GOING_CARRIER_NM As String,  _
                    ByVal GOING_DEP_JP_AIRPORT_CD As String,  _
                    ByVal GOING_DEP_JP_AIRPORT_NM As String,  _
                    ByVal GOING_ARR_CITYS As String,  _
                    ByVal RETURN_CARRIER_CD As String,  _
                    ByVal RETURN_CARRIER_NM As String,  _
                    ByVal RETURN_DEP_CITYS As String,  _
                    ByVal RETURN_ARR_JP_AIRPORT_CD As String,  _
                    ByVal RETURN_ARR_JP_AIRPORT_NM As String,  _
                    ByVal FARE_KBN As String,  _
                    ByVal TICKET_TYPE As String,  _
                    ByVal CLASS_KBN As String,  _
                    ByVal MIN_TRIP_DAYS As Short,  _
                    ByVal E_TICKET As Boolean,  _
                    ByVal STOP_OVER_LIMIT As Integer,  _
                    ByVal MIN_SAIKO_NUM As Integer,  _
                    ByVal SEGMENT_LIMIT As Integer,  _
                    ByVal REVISE_DATE As Date,  _
                    ByVal WEB_CRS_KBN As String,  _
                    ByVal MULTI_FLG As Boolean,  _
                    ByVal CARRIER_MASK_FLG As Boolean,  _
                    ByVal CLASS_DISP_FLG As Boolean,  _
                    ByVal CANCEL_WAIT_FLG As Boolean,  _
                    ByVal FARE_TYPE As String,  _
                    ByVal DIRECT_ACCESS_FLG As Boolean,  _
                    ByVal SHORTSELL_FLG As Boolean,  _
                    ByVal BOOKING_STATUS As String,  _
                    ByVal STAY_WEEK As String,  _
                    ByVal STUDENT_LIMITED_FLG As Boolean,  _
                    ByVal NATIONALITY_LIMITED_FLG As Boolean,  _
                    ByVal SENIOR_LIMITED_FLG As Boolean,  _
                    ByVal EDIT_TIME As Date) As M041_TICKETRow
            Dim rowM041_TICKETRow As M041_TICKETRow = CType(Me.NewRow,M041_TICKETRow)
            ' The array order must match the column order created in InitClass exactly: ItemArray
            ' assigns by position, so element 0 goes to EDIT_MGR_CD, element 18 to MIN_TRIP_DAYS
            ' and element 37 to EDIT_TIME. Reordering the columns or the parameters without the
            ' other would store values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {EDIT_MGR_CD, COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, GOING_CARRIER_CD, GOING_CARRIER_NM, GOING_DEP_JP_AIRPORT_CD, GOING_DEP_JP_AIRPORT_NM, GOING_ARR_CITYS, RETURN_CARRIER_CD, RETURN_CARRIER_NM, RETURN_DEP_CITYS, RETURN_ARR_JP_AIRPORT_CD, RETURN_ARR_JP_AIRPORT_NM, FARE_KBN, TICKET_TYPE, CLASS_KBN, MIN_TRIP_DAYS, E_TICKET, STOP_OVER_LIMIT, MIN_SAIKO_NUM, SEGMENT_LIMIT, REVISE_DATE, WEB_CRS_KBN, MULTI_FLG, CARRIER_MASK_FLG, CLASS_DISP_FLG, CANCEL_WAIT_FLG, FARE_TYPE, DIRECT_ACCESS_FLG, SHORTSELL_FLG, BOOKING_STATUS, STAY_WEEK, STUDENT_LIMITED_FLG, NATIONALITY_LIMITED_FLG, SENIOR_LIMITED_FLG, EDIT_TIME}
            ' Assigning ItemArray validates every value against its column's type and MaxLength. A
            ' 3-character GOING_CARRIER_CD, for example, is rejected because that column allows 2
            ' characters.
            rowM041_TICKETRow.ItemArray = columnValuesArray
            ' The key constraint is checked here. A second row whose COMMON_SUP_CD, SEASONALITY,
            ' SEASONALITY_KBN and GOODS_CD all equal an existing row's values throws
            ' ConstraintException, and the row is not added.
            Me.Rows.Add(rowM041_TICKETRow)
            Return rowM041_TICKETRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by the primary key defined by Constraint1. The four values must be passed
        ''' in key order. When nothing matches, Nothing is returned instead of an exception. A
        ''' search for "A","B","C","D" matches only a row whose four key columns hold exactly those
        ''' values, compared under the table's CaseSensitive setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CD( _
                    ByVal COMMON_SUP_CD As String,  _
                    ByVal SEASONALITY As String,  _
                    ByVal SEASONALITY_KBN As String,  _
                    ByVal GOODS_CD As String) As M041_TICKETRow
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD}),M041_TICKETRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying Rows collection, so For Each over the table yields each row
        ''' typed as Object. Callers cast each item to the typed row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance produced by CreateInstance.
        ''' InitVars is required because that instance's column fields still point at nothing, or at
        ''' columns from its own construction, rather than at the columns copied into it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As M041_TICKETDataTable = CType(MyBase.Clone,M041_TICKETDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Called by base methods such as Clone and Copy, so the copies they return are this typed
        ''' class rather than a plain DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M041_TICKETDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every column field by name lookup in MyBase.Columns. A missing column leaves its
        ''' field as Nothing, and the matching typed row property then fails. The names here must
        ''' stay identical to those used in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnSEASONALITY = MyBase.Columns("SEASONALITY")
            Me.columnSEASONALITY_KBN = MyBase.Columns("SEASONALITY_KBN")
            Me.columnGOODS_CD = MyBase.Columns("GOODS_CD")
            Me.columnGOING_CARRIER_CD = MyBase.Columns("GOING_CARRIER_CD")
            Me.columnGOING_CARRIER_NM = MyBase.Columns("GOING_CARRIER_NM")
            Me.columnGOING_DEP_JP_AIRPORT_CD = MyBase.Columns("GOING_DEP_JP_AIRPORT_CD")
            Me.columnGOING_DEP_JP_AIRPORT_NM = MyBase.Columns("GOING_DEP_JP_AIRPORT_NM")
            Me.columnGOING_ARR_CITYS = MyBase.Columns("GOING_ARR_CITYS")
            Me.columnRETURN_CARRIER_CD = MyBase.Columns("RETURN_CARRIER_CD")
            Me.columnRETURN_CARRIER_NM = MyBase.Columns("RETURN_CARRIER_NM")
            Me.columnRETURN_DEP_CITYS = MyBase.Columns("RETURN_DEP_CITYS")
            Me.columnRETURN_ARR_JP_AIRPORT_CD = MyBase.Columns("RETURN_ARR_JP_AIRPORT_CD")
            Me.columnRETURN_ARR_JP_AIRPORT_NM = MyBase.Columns("RETURN_ARR_JP_AIRPORT_NM")
            Me.columnFARE_KBN = MyBase.Columns("FARE_KBN")
            Me.columnTICKET_TYPE = MyBase.Columns("TICKET_TYPE")
            Me.columnCLASS_KBN = MyBase.Columns("CLASS_KBN")
            Me.columnMIN_TRIP_DAYS = MyBase.Columns("MIN_TRIP_DAYS")
            Me.columnE_TICKET = MyBase.Columns("E_TICKET")
            Me.columnSTOP_OVER_LIMIT = MyBase.Columns("STOP_OVER_LIMIT")
            Me.columnMIN_SAIKO_NUM = MyBase.Columns("MIN_SAIKO_NUM")
            Me.columnSEGMENT_LIMIT = MyBase.Columns("SEGMENT_LIMIT")
            Me.columnREVISE_DATE = MyBase.Columns("REVISE_DATE")
            Me.columnWEB_CRS_KBN = MyBase.Columns("WEB_CRS_KBN")
            Me.columnMULTI_FLG = MyBase.Columns("MULTI_FLG")
            Me.columnCARRIER_MASK_FLG = MyBase.Columns("CARRIER_MASK_FLG")
            Me.columnCLASS_DISP_FLG = MyBase.Columns("CLASS_DISP_FLG")
            Me.columnCANCEL_WAIT_FLG = MyBase.Columns("CANCEL_WAIT_FLG")
            Me.columnFARE_TYPE = MyBase.Columns("FARE_TYPE")
            Me.columnDIRECT_ACCESS_FLG = MyBase.Columns("DIRECT_ACCESS_FLG")
            Me.columnSHORTSELL_FLG = MyBase.Columns("SHORTSELL_FLG")
            Me.columnBOOKING_STATUS = MyBase.Columns("BOOKING_STATUS")
            Me.columnSTAY_WEEK = MyBase.Columns("STAY_WEEK")
            Me.columnSTUDENT_LIMITED_FLG = MyBase.Columns("STUDENT_LIMITED_FLG")
            Me.columnNATIONALITY_LIMITED_FLG = MyBase.Columns("NATIONALITY_LIMITED_FLG")
            Me.columnSENIOR_LIMITED_FLG = MyBase.Columns("SENIOR_LIMITED_FLG")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
        End Sub
        
        ''' <summary>
        ''' Builds the schema for a newly constructed table. The columns are added in a fixed order,
        ''' which AddM041_TICKETRow relies on. Then the four-column key is added, and finally the
        ''' nullability and length limits are set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column maps to an XML element, and Nothing means no computed expression.
            ' String, Int16, Int32, Boolean and DateTime are the only types used.
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            Me.columnCOMMON_SUP_CD = New System.Data.DataColumn("COMMON_SUP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New System.Data.DataColumn("SEASONALITY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New System.Data.DataColumn("SEASONALITY_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New System.Data.DataColumn("GOODS_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            Me.columnGOING_CARRIER_CD = New System.Data.DataColumn("GOING_CARRIER_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_CARRIER_CD)
            Me.columnGOING_CARRIER_NM = New System.Data.DataColumn("GOING_CARRIER_NM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_CARRIER_NM)
            Me.columnGOING_DEP_JP_AIRPORT_CD = New System.Data.DataColumn("GOING_DEP_JP_AIRPORT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_DEP_JP_AIRPORT_CD)
            Me.columnGOING_DEP_JP_AIRPORT_NM = New System.Data.DataColumn("GOING_DEP_JP_AIRPORT_NM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_DEP_JP_AIRPORT_NM)
            Me.columnGOING_ARR_CITYS = New System.Data.DataColumn("GOING_ARR_CITYS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOING_ARR_CITYS)
            Me.columnRETURN_CARRIER_CD = New System.Data.DataColumn("RETURN_CARRIER_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_CARRIER_CD)
            Me.columnRETURN_CARRIER_NM = New System.Data.DataColumn("RETURN_CARRIER_NM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_CARRIER_NM)
            Me.columnRETURN_DEP_CITYS = New System.Data.DataColumn("RETURN_DEP_CITYS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_DEP_CITYS)
            Me.columnRETURN_ARR_JP_AIRPORT_CD = New System.Data.DataColumn("RETURN_ARR_JP_AIRPORT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_ARR_JP_AIRPORT_CD)
            Me.columnRETURN_ARR_JP_AIRPORT_NM = New System.Data.DataColumn("RETURN_ARR_JP_AIRPORT_NM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRETURN_ARR_JP_AIRPORT_NM)
            Me.columnFARE_KBN = New System.Data.DataColumn("FARE_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFARE_KBN)
            Me.columnTICKET_TYPE = New System.Data.DataColumn("TICKET_TYPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTICKET_TYPE)
            Me.columnCLASS_KBN = New System.Data.DataColumn("CLASS_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS_KBN)
            Me.columnMIN_TRIP_DAYS = New System.Data.DataColumn("MIN_TRIP_DAYS", GetType(System.Int16), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_TRIP_DAYS)
            Me.columnE_TICKET = New System.Data.DataColumn("E_TICKET", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_TICKET)
            Me.columnSTOP_OVER_LIMIT = New System.Data.DataColumn("STOP_OVER_LIMIT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTOP_OVER_LIMIT)
            Me.columnMIN_SAIKO_NUM = New System.Data.DataColumn("MIN_SAIKO_NUM", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMIN_SAIKO_NUM)
            Me.columnSEGMENT_LIMIT = New System.Data.DataColumn("SEGMENT_LIMIT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEGMENT_LIMIT)
            Me.columnREVISE_DATE = New System.Data.DataColumn("REVISE_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREVISE_DATE)
            Me.columnWEB_CRS_KBN = New System.Data.DataColumn("WEB_CRS_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_CRS_KBN)
            Me.columnMULTI_FLG = New System.Data.DataColumn("MULTI_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMULTI_FLG)
            Me.columnCARRIER_MASK_FLG = New System.Data.DataColumn("CARRIER_MASK_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRIER_MASK_FLG)
            Me.columnCLASS_DISP_FLG = New System.Data.DataColumn("CLASS_DISP_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS_DISP_FLG)
            Me.columnCANCEL_WAIT_FLG = New System.Data.DataColumn("CANCEL_WAIT_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCANCEL_WAIT_FLG)
            Me.columnFARE_TYPE = New System.Data.DataColumn("FARE_TYPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFARE_TYPE)
            Me.columnDIRECT_ACCESS_FLG = New System.Data.DataColumn("DIRECT_ACCESS_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIRECT_ACCESS_FLG)
            Me.columnSHORTSELL_FLG = New System.Data.DataColumn("SHORTSELL_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHORTSELL_FLG)
            Me.columnBOOKING_STATUS = New System.Data.DataColumn("BOOKING_STATUS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBOOKING_STATUS)
            Me.columnSTAY_WEEK = New System.Data.DataColumn("STAY_WEEK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTAY_WEEK)
            Me.columnSTUDENT_LIMITED_FLG = New System.Data.DataColumn("STUDENT_LIMITED_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTUDENT_LIMITED_FLG)
            Me.columnNATIONALITY_LIMITED_FLG = New System.Data.DataColumn("NATIONALITY_LIMITED_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNATIONALITY_LIMITED_FLG)
            Me.columnSENIOR_LIMITED_FLG = New System.Data.DataColumn("SENIOR_LIMITED_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSENIOR_LIMITED_FLG)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            ' The final True makes Constraint1 the table's primary key. That is what lets
            ' Rows.Find and FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CD search by these
            ' four columns in this order. Uniqueness applies to the four values together, not to
            ' each column alone.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD}, true))
            ' EDIT_MGR_CD is the only column before the key columns, and it is limited to 20
            ' characters but may be DBNull.
            Me.columnEDIT_MGR_CD.MaxLength = 20
            ' The four key columns reject DBNull, which is why their typed getters have no DBNull
            ' handling. Their lengths are capped at 20, 4, 1 and 50 characters.
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnSEASONALITY.AllowDBNull = false
            Me.columnSEASONALITY.MaxLength = 4
            Me.columnSEASONALITY_KBN.AllowDBNull = false
            Me.columnSEASONALITY_KBN.MaxLength = 1
            Me.columnGOODS_CD.AllowDBNull = false
            Me.columnGOODS_CD.MaxLength = 50
            ' MaxLength applies only to string columns. Assigning a longer value throws, so
            ' SEASONALITY_KBN and CLASS_KBN accept one character and GOING_ARR_CITYS and
            ' RETURN_DEP_CITYS accept up to 1200.
            Me.columnGOING_CARRIER_CD.MaxLength = 2
            Me.columnGOING_CARRIER_NM.MaxLength = 100
            Me.columnGOING_DEP_JP_AIRPORT_CD.MaxLength = 3
            Me.columnGOING_DEP_JP_AIRPORT_NM.MaxLength = 100
            Me.columnGOING_ARR_CITYS.MaxLength = 1200
            Me.columnRETURN_CARRIER_CD.MaxLength = 2
            Me.columnRETURN_CARRIER_NM.MaxLength = 100
            Me.columnRETURN_DEP_CITYS.MaxLength = 1200
            Me.columnRETURN_ARR_JP_AIRPORT_CD.MaxLength = 3
            Me.columnRETURN_ARR_JP_AIRPORT_NM.MaxLength = 100
            Me.columnFARE_KBN.MaxLength = 4
            Me.columnTICKET_TYPE.MaxLength = 4
            Me.columnCLASS_KBN.MaxLength = 1
            Me.columnWEB_CRS_KBN.MaxLength = 2
            Me.columnFARE_TYPE.MaxLength = 2
            Me.columnBOOKING_STATUS.MaxLength = 2
            Me.columnSTAY_WEEK.MaxLength = 7
        End Sub
        
        ''' <summary>
        ''' The new row is detached: it uses this table's schema but is not in Rows until
        ''' AddM041_TICKETRow or Rows.Add. Until then its non-defaulted columns hold DBNull, and no
        ''' constraints are checked.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM041_TICKETRow() As M041_TICKETRow
            Return CType(Me.NewRow,M041_TICKETRow)
        End Function
        
        ''' <summary>
        ''' Called by the base class whenever a row is created, so every row in this table, whether
        ''' from NewRow, Load or Merge, is the typed row class. The typed getters and the event
        ''' casts depend on that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New M041_TICKETRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it creates, matching NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M041_TICKETRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers are notified before the
        ''' typed event. The cast cannot fail, because every row comes from NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M041_TICKETRowChanged(Me, New M041_TICKETRowChangeEvent(CType(e.Row,M041_TICKETRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order as OnRowChanged: base RowChanging first, then the typed event with the same
        ''' row and action. An exception thrown by a handler propagates and aborts the change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M041_TICKETRowChanging(Me, New M041_TICKETRowChangeEvent(CType(e.Row,M041_TICKETRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. Handlers receive the row, but reading its current
        ''' values throws; only its original version can be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M041_TICKETRowDeleted(Me, New M041_TICKETRowChangeEvent(CType(e.Row,M041_TICKETRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M041_TICKETRowDeleting(Me, New M041_TICKETRowChangeEvent(CType(e.Row,M041_TICKETRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of marking it Deleted,
        ''' so change tracking no longer sees it. Use the row's Delete method when the deletion must
        ''' be saved later.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM041_TICKETRow(ByVal row As M041_TICKETRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table. It returns a complex type describing content as any XSD
        ''' elements followed by one diffgram element, with fixed attributes naming the dataset
        ''' namespace and this table type. It registers the dataset schema in the set using the same
        ''' byte-by-byte duplicate check as the dataset-level method.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M041_TICKET_DataSet = New M041_TICKET_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard admits an optional, repeatable inline schema section (minimum 0,
            ' maximum unbounded, validated laxly) ahead of the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the DataSet diffgram
            ' namespace, the format that carries the rows together with their change state.
            ' MaxOccurs keeps its default of 1.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed namespace attribute ties the wire type to the dataset's namespace, read
            ' from a temporary instance so it always matches InitClass.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            ' The fixed tableTypeName lets consumers of the schema tell which typed table class
            ' the content belongs to.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M041_TICKETDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema registered is the whole dataset's XSD, not one built for this table
            ' alone, so a table and its dataset add the same schema to a shared set.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' Same comparison as in GetTypedDataSetSchema: the candidate is written once,
                    ' each registered schema with that target namespace is written to a second
                    ' stream, and a copy identical byte for byte means nothing new is added.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears the reused stream, so a registered schema written earlier cannot
                        ' leave trailing bytes that change the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first unequal byte. Only when s1 is read to its end did
                            ' every byte match; a mismatch leaves s1 one byte past the differing
                            ' index.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams on every exit path, including the early Return taken
                    ' when a duplicate is found.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, or the namespace was absent, so the dataset schema is
            ' added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row. Each property reads or writes one column through the owning table's cached column
    ''' fields. Nullable columns get IsXxxNull and SetXxxNull methods, and their getters turn the
    ''' cast failure caused by DBNull into a StrongTypingException.
    ''' </summary>
    Public Class M041_TICKETRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Captured once at construction, so each property reaches its column field without casting
        ''' Table on every access. The table must be the typed class, which NewRowFromBuilder
        ''' guarantees.
        ''' </summary>
        Private tableM041_TICKET As M041_TICKETDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder creates rows, through a DataRowBuilder, so callers
        ''' cannot construct a row on their own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM041_TICKET = CType(Me.Table,M041_TICKETDataTable)
        End Sub
        
        ''' <summary>
        ''' EDIT_MGR_CD allows DBNull. Reading it when it is null fails the cast to String, and the
        ''' Catch rethrows that as StrongTypingException with the original exception inside. Check
        ''' IsEDIT_MGR_CDNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer checks the value against the column's type and
                ' its 20-character MaxLength. Outside a BeginEdit and EndEdit block, it also
                ' raises the table's row change events, including the typed M041_TICKETRowChanging
                ' and M041_TICKETRowChanged.
                Me(Me.tableM041_TICKET.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COMMON_SUP_CD is the first primary key column, declared non-null, so its getter has no
        ''' DBNull guard. Changing it on a row that is already added rechecks uniqueness against the
        ''' other three key columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                Return CType(Me(Me.tableM041_TICKET.COMMON_SUP_CDColumn),String)
            End Get
            Set
                Me(Me.tableM041_TICKET.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second key column, limited to 4 characters. Editing any key column can raise
        ''' ConstraintException if the new combination duplicates another row's key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                Return CType(Me(Me.tableM041_TICKET.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM041_TICKET.SEASONALITYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third key column, limited to one character.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                Return CType(Me(Me.tableM041_TICKET.SEASONALITY_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM041_TICKET.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last key column, up to 50 characters. Together with the other three it forms the value
        ''' list expected by the Find method, in this order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                Return CType(Me(Me.tableM041_TICKET.GOODS_CDColumn),String)
            End Get
            Set
                Me(Me.tableM041_TICKET.GOODS_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nullable string column limited to 2 characters. The setter rejects longer values, and
        ''' the getter throws StrongTypingException while the column holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_CARRIER_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.GOING_CARRIER_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'GOING_CARRIER_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.GOING_CARRIER_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GOING_CARRIER_NM is limited to 100 characters, as are the three other _NM columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_CARRIER_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.GOING_CARRIER_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'GOING_CARRIER_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.GOING_CARRIER_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A 3-character limit is enforced on write. Reading a DBNull value raises
        ''' StrongTypingException; IsGOING_DEP_JP_AIRPORT_CDNull checks for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_DEP_JP_AIRPORT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'GOING_DEP_JP_AIRPORT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_DEP_JP_AIRPORT_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'GOING_DEP_JP_AIRPORT_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' GOING_ARR_CITYS accepts up to 1200 characters, the largest limit in the table apart from
        ''' the unlimited columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOING_ARR_CITYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.GOING_ARR_CITYSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'GOING_ARR_CITYS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.GOING_ARR_CITYSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern on the return side: a 2-character limit, with a DBNull guard on read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_CARRIER_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.RETURN_CARRIER_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'RETURN_CARRIER_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.RETURN_CARRIER_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_CARRIER_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.RETURN_CARRIER_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'RETURN_CARRIER_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.RETURN_CARRIER_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RETURN_DEP_CITYS has the same 1200-character limit as GOING_ARR_CITYS.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_DEP_CITYS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.RETURN_DEP_CITYSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'RETURN_DEP_CITYS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.RETURN_DEP_CITYSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The exception message is built from two string literals joined with "&amp;". The text is
        ''' unchanged; it only spans two source lines.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_ARR_JP_AIRPORT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'RETURN_ARR_JP_AIRPORT_CD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RETURN_ARR_JP_AIRPORT_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'RETURN_ARR_JP_AIRPORT_NM' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FARE_KBN and TICKET_TYPE are each limited to 4 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARE_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.FARE_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'FARE_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.FARE_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TICKET_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.TICKET_TYPEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'TICKET_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.TICKET_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CLASS_KBN holds at most one character, so any longer assignment throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLASS_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.CLASS_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'CLASS_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.CLASS_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Short type means values outside -32768 to 32767 cannot be stored. Under Option
        ''' Strict Off an Integer argument such as 40000 compiles, but the implicit conversion
        ''' throws OverflowException before the column is touched.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_TRIP_DAYS() As Short
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.MIN_TRIP_DAYSColumn),Short)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'MIN_TRIP_DAYS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.MIN_TRIP_DAYSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nullable Boolean column. Reading DBNull throws rather than returning False, so callers
        ''' that want a default must test IsE_TICKETNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property E_TICKET() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.E_TICKETColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'E_TICKET' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.E_TICKETColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' STOP_OVER_LIMIT, MIN_SAIKO_NUM and SEGMENT_LIMIT are Int32 columns with no range limits
        ''' beyond Int32's own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STOP_OVER_LIMIT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.STOP_OVER_LIMITColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'STOP_OVER_LIMIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.STOP_OVER_LIMITColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MIN_SAIKO_NUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.MIN_SAIKO_NUMColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'MIN_SAIKO_NUM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.MIN_SAIKO_NUMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEGMENT_LIMIT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.SEGMENT_LIMITColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'SEGMENT_LIMIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.SEGMENT_LIMITColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns a Date only when a value is stored. A DBNull column throws StrongTypingException
        ''' instead of returning Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REVISE_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.REVISE_DATEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'REVISE_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.REVISE_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WEB_CRS_KBN is limited to 2 characters, as are FARE_TYPE and BOOKING_STATUS.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_CRS_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.WEB_CRS_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'WEB_CRS_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.WEB_CRS_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MULTI_FLG is the first of a run of nullable Boolean flags, and all of them share the
        ''' DBNull-to-StrongTypingException rule in their getters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MULTI_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.MULTI_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'MULTI_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.MULTI_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_MASK_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.CARRIER_MASK_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'CARRIER_MASK_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.CARRIER_MASK_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLASS_DISP_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.CLASS_DISP_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'CLASS_DISP_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.CLASS_DISP_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CANCEL_WAIT_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.CANCEL_WAIT_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'CANCEL_WAIT_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.CANCEL_WAIT_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARE_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.FARE_TYPEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'FARE_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.FARE_TYPEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIRECT_ACCESS_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.DIRECT_ACCESS_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'DIRECT_ACCESS_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.DIRECT_ACCESS_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHORTSELL_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.SHORTSELL_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'SHORTSELL_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.SHORTSELL_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BOOKING_STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.BOOKING_STATUSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'BOOKING_STATUS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.BOOKING_STATUSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' STAY_WEEK is limited to 7 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STAY_WEEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.STAY_WEEKColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'STAY_WEEK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.STAY_WEEKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STUDENT_LIMITED_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.STUDENT_LIMITED_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'STUDENT_LIMITED_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.STUDENT_LIMITED_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NATIONALITY_LIMITED_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.NATIONALITY_LIMITED_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'NATIONALITY_LIMITED_FLG' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.NATIONALITY_LIMITED_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SENIOR_LIMITED_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.SENIOR_LIMITED_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'SENIOR_LIMITED_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.SENIOR_LIMITED_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The last column in position order. It is element 37 of the array built by
        ''' AddM041_TICKETRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM041_TICKET.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M041_TICKET' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM041_TICKET.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses DataRow.IsNull on the cached column. This is the check to make before reading a
        ''' nullable property, because those getters throw on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.EDIT_MGR_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, the only way to null a value-typed column, because the typed setter
        ''' accepts only a real String, Short, Integer, Boolean or Date. It raises the same change
        ''' events as any other assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM041_TICKET.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_CARRIER_CDNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.GOING_CARRIER_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_CARRIER_CDNull()
            Me(Me.tableM041_TICKET.GOING_CARRIER_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_CARRIER_NMNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.GOING_CARRIER_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_CARRIER_NMNull()
            Me(Me.tableM041_TICKET.GOING_CARRIER_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_DEP_JP_AIRPORT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_DEP_JP_AIRPORT_CDNull()
            Me(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_DEP_JP_AIRPORT_NMNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_DEP_JP_AIRPORT_NMNull()
            Me(Me.tableM041_TICKET.GOING_DEP_JP_AIRPORT_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOING_ARR_CITYSNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.GOING_ARR_CITYSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOING_ARR_CITYSNull()
            Me(Me.tableM041_TICKET.GOING_ARR_CITYSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_CARRIER_CDNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.RETURN_CARRIER_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_CARRIER_CDNull()
            Me(Me.tableM041_TICKET.RETURN_CARRIER_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_CARRIER_NMNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.RETURN_CARRIER_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_CARRIER_NMNull()
            Me(Me.tableM041_TICKET.RETURN_CARRIER_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_DEP_CITYSNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.RETURN_DEP_CITYSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_DEP_CITYSNull()
            Me(Me.tableM041_TICKET.RETURN_DEP_CITYSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_ARR_JP_AIRPORT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_ARR_JP_AIRPORT_CDNull()
            Me(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRETURN_ARR_JP_AIRPORT_NMNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRETURN_ARR_JP_AIRPORT_NMNull()
            Me(Me.tableM041_TICKET.RETURN_ARR_JP_AIRPORT_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFARE_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.FARE_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFARE_KBNNull()
            Me(Me.tableM041_TICKET.FARE_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTICKET_TYPENull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.TICKET_TYPEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTICKET_TYPENull()
            Me(Me.tableM041_TICKET.TICKET_TYPEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLASS_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.CLASS_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLASS_KBNNull()
            Me(Me.tableM041_TICKET.CLASS_KBNColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' MIN_TRIP_DAYS can be null even though its property type is Short. Only this pair of
        ''' methods can test or set that state.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_TRIP_DAYSNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.MIN_TRIP_DAYSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_TRIP_DAYSNull()
            Me(Me.tableM041_TICKET.MIN_TRIP_DAYSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsE_TICKETNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.E_TICKETColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetE_TICKETNull()
            Me(Me.tableM041_TICKET.E_TICKETColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTOP_OVER_LIMITNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.STOP_OVER_LIMITColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTOP_OVER_LIMITNull()
            Me(Me.tableM041_TICKET.STOP_OVER_LIMITColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMIN_SAIKO_NUMNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.MIN_SAIKO_NUMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMIN_SAIKO_NUMNull()
            Me(Me.tableM041_TICKET.MIN_SAIKO_NUMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEGMENT_LIMITNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.SEGMENT_LIMITColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEGMENT_LIMITNull()
            Me(Me.tableM041_TICKET.SEGMENT_LIMITColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREVISE_DATENull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.REVISE_DATEColumn)
        End Function
        
        ''' <summary>
        ''' Clearing REVISE_DATE through SetREVISE_DATENull is the only way to store no date,
        ''' because the setter's Date parameter always carries a value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREVISE_DATENull()
            Me(Me.tableM041_TICKET.REVISE_DATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_CRS_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.WEB_CRS_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_CRS_KBNNull()
            Me(Me.tableM041_TICKET.WEB_CRS_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMULTI_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.MULTI_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMULTI_FLGNull()
            Me(Me.tableM041_TICKET.MULTI_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARRIER_MASK_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.CARRIER_MASK_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARRIER_MASK_FLGNull()
            Me(Me.tableM041_TICKET.CARRIER_MASK_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLASS_DISP_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.CLASS_DISP_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLASS_DISP_FLGNull()
            Me(Me.tableM041_TICKET.CLASS_DISP_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCANCEL_WAIT_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.CANCEL_WAIT_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCANCEL_WAIT_FLGNull()
            Me(Me.tableM041_TICKET.CANCEL_WAIT_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFARE_TYPENull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.FARE_TYPEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFARE_TYPENull()
            Me(Me.tableM041_TICKET.FARE_TYPEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDIRECT_ACCESS_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.DIRECT_ACCESS_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDIRECT_ACCESS_FLGNull()
            Me(Me.tableM041_TICKET.DIRECT_ACCESS_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSHORTSELL_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.SHORTSELL_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSHORTSELL_FLGNull()
            Me(Me.tableM041_TICKET.SHORTSELL_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBOOKING_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.BOOKING_STATUSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBOOKING_STATUSNull()
            Me(Me.tableM041_TICKET.BOOKING_STATUSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTAY_WEEKNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.STAY_WEEKColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTAY_WEEKNull()
            Me(Me.tableM041_TICKET.STAY_WEEKColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTUDENT_LIMITED_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.STUDENT_LIMITED_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTUDENT_LIMITED_FLGNull()
            Me(Me.tableM041_TICKET.STUDENT_LIMITED_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNATIONALITY_LIMITED_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.NATIONALITY_LIMITED_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNATIONALITY_LIMITED_FLGNull()
            Me(Me.tableM041_TICKET.NATIONALITY_LIMITED_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSENIOR_LIMITED_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.SENIOR_LIMITED_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSENIOR_LIMITED_FLGNull()
            Me(Me.tableM041_TICKET.SENIOR_LIMITED_FLGColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EDIT_TIME has the same pattern as REVISE_DATE: test and clear nullness through these
        ''' methods, since the property cannot represent DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM041_TICKET.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM041_TICKET.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event argument for the four typed row events. It holds the row and the DataRowAction taken
    ''' from the base event at the moment of raising.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M041_TICKETRowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As M041_TICKETRow
        
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Both values are captured at construction and never change. The row is the same object
        ''' that is in the table, not a copy.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M041_TICKETRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row the event concerns. In M041_TICKETRowDeleted its current values can no longer be
        ''' read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M041_TICKETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The action reported by the base DataTable event, for example Add, Change or Delete,
        ''' passed through unchanged.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
