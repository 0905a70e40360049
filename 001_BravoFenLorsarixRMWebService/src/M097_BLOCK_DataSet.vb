' Holds one in-memory table of sixteen columns, keyed by three string columns, behind typed table,
' row and event-argument classes that replace string and index lookups with properties. Typed rows
' read and write through DataColumn references cached on the table, and the table reference is
' cached on the set. Every path that rebuilds or swaps the schema (construction, deserialization,
' XML reading, cloning, table removal) therefore ends by calling InitVars to refresh those caches.
' The two schema-provider functions hand the set's XML schema to an XmlSchemaSet for serializers
' and web-service descriptions, adding it only when no byte-identical schema for the same
' namespace is already there.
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
''' The set wraps the single table created by InitClass. XmlSchemaProvider routes XML serializers to
''' GetTypedDataSetSchema instead of reflecting over the class, and XmlRoot fixes the root element
''' name to the set's name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M097_BLOCK_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M097_BLOCK_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table in Tables. InitClass sets it to a new table and InitVars
    ''' re-reads it by name, so it is Nothing whenever no table with that name is present, for
    ''' example after the table is removed.
    ''' </summary>
    Private tableM097_BLOCK As M097_BLOCKDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode. InitClass assigns it again and
    ''' Clone copies it across to the new set.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the fixed schema for a new, empty set. The handlers are attached only after InitClass
    ''' has added the table, so they react just to later changes made by callers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' Bracketing InitClass between BeginInit and EndInit defers the set's initialization-time
        ' processing until the table and its settings are all in place.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections, and SchemaChanged only reacts to removals by
        ' refreshing the cached table field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Restores a set from runtime serialization. The Boolean false passed to the base tells it not
    ''' to build the schema itself, because this constructor rebuilds it in one of two ways below
    ''' and then loads the rows with GetSerializationData.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary format the base has already restored the tables, each through the table's own
        ' serialization constructor, which caches its columns. Only the set's table field needs
        ' refreshing, hence InitVars(false), and no row data needs loading here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string stored under the key "XmlSchema" in the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first read into a plain DataSet, and its table is
        ' wrapped in the typed table class. Merge with MissingSchemaAction.Add then pours the
        ' columns and constraints into it, so the typed classes stay in use even though the schema
        ' came from the stream.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M097_BLOCK")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings, so the new table has
                ' no columns until the Merge below adds them.
                MyBase.Tables.Add(New M097_BLOCKDataTable(ds.Tables("M097_BLOCK")))
            End If
            ' Set-level settings are copied from the parsed schema so the restored set matches it
            ' rather than keeping base defaults, since InitClass never ran on this path.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The plain set was filled by ReadXmlSchema only, so this Merge brings over schema but
            ' no rows. preserveChanges false applies to any rows that would merge.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars with its default of true caches both the table and the table's columns,
            ' which Merge created after the typed table was constructed.
            Me.InitVars
        Else
            ' Otherwise the schema string is read straight into this set.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, because the data is matched against the
        ' tables and columns built above.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, which can be Nothing, for
    ''' instance after the table has been removed from Tables or when a restored schema had no table
    ''' by that name.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M097_BLOCK() As M097_BLOCKDataTable
        Get
            Return Me.tableM097_BLOCK
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode is held in this class's own field, which Clone copies to the new set.
    ''' It stays visible to the designer, while Tables and Relations below are hidden.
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
    ''' Shadows only to hide the collection from designer serialization. It returns the same base
    ''' collection, so additions and removals made here still raise the events SchemaChanged listens
    ''' to.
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
    ''' Like Tables, this is hidden from designer serialization and returns the base collection
    ''' unchanged.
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
    ''' Hook the base DataSet can call to initialize a derived set. It runs the same InitClass path
    ''' as the public constructor, but without attaching the SchemaChanged handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure but no rows. The clone's cached table field must then be
    ''' re-read from the clone's own Tables and its table's column fields refreshed, or the typed
    ''' properties could refer to the wrong objects.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As M097_BLOCK_DataSet = CType(MyBase.Clone,M097_BLOCK_DataSet)
        cln.InitVars
        ' Copied by hand because the mode lives in this class's own field rather than in base
        ' state.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designer serialization from writing out the Tables collection, which
    ''' InitClass recreates anyway.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning false does the same for Relations; this set defines none.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads the set from XML when it is deserialized through IXmlSerializable, for example as a
    ''' web-service parameter or result.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' DetermineSchemaSerializationMode inspects the reader to tell whether the XML carries an
        ' inline schema.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the set's tables and data, so the typed table must be added again
            ' below. Without the re-add the M097_BLOCK property would return Nothing.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Reading into a plain set first yields both schema and rows. The typed wrapper has no
            ' columns until Merge copies them, and the rows come across in the same Merge.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M097_BLOCK")) Is Nothing) Then
                MyBase.Tables.Add(New M097_BLOCKDataTable(ds.Tables("M097_BLOCK")))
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
            ' Without an inline schema the XML is read into the existing typed table built by
            ' InitClass. InitVars then refreshes the cached table and column references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's schema as an XmlSchema object by writing it into memory and parsing it
    ''' back. Both schema-provider functions call this.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' With no encoding given, the writer uses UTF-8.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the position at the end. Rewinding to zero lets the reader parse from
        ' the start instead of seeing an empty stream.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full refresh: the cached table field plus, through the table, every cached column field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table by name. Tables returns Nothing for a missing name, which leaves the
    ''' field Nothing, while a table of that name that is not the typed class makes the CType throw
    ''' InvalidCastException.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM097_BLOCK = CType(MyBase.Tables("M097_BLOCK"),M097_BLOCKDataTable)
        ' False skips the column refresh, for paths where the table has already cached its own
        ' columns.
        If (initTable = true) Then
            If (Not (Me.tableM097_BLOCK) Is Nothing) Then
                Me.tableM097_BLOCK.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set-level identity and creates the one typed table. It is called from the public
    ''' constructor and from InitializeDerivedDataSet, both times between BeginInit and EndInit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M097_BLOCK_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M097_BLOCK_DataSet.xsd"
        ' With EnforceConstraints on, the table's primary-key constraint is checked as rows are
        ' added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM097_BLOCK = New M097_BLOCKDataTable()
        MyBase.Tables.Add(Me.tableM097_BLOCK)
    End Sub
    
    ''' <summary>
    ''' Tells designer serialization not to persist the M097_BLOCK property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM097_BLOCK() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Fires on additions and removals in Tables and Relations, but only a removal triggers
    ''' InitVars. After the table is removed the name lookup fails and the cached field becomes
    ''' Nothing instead of pointing at a detached table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class attribute. It returns a complex type whose content is any
    ''' element from the set's namespace, and makes sure the full set schema is in xs so that
    ''' element can be resolved. For example, if xs already holds a schema for that namespace whose
    ''' serialized bytes equal this one's, the function returns early and xs is unchanged, so
    ''' repeated calls never add a duplicate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A temporary set is created only to read its namespace and schema, both fixed by
        ' InitClass.
        Dim ds As M097_BLOCK_DataSet = New M097_BLOCK_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas with the same target namespace can be duplicates, so the byte comparison
        ' runs only when xs already has one.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The set's schema is serialized once into s1. Each candidate is then written into
                ' s2 and compared against it.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each Write keeps bytes from the previous candidate from
                    ' trailing into the comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different length cannot match, so the byte loop runs only when
                    ' lengths agree.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams while bytes agree, and ReadByte consumes a byte
                        ' even on a mismatch. For example, two 500-byte schemas that first differ
                        ' at the 121st byte leave s1.Position at 121, not 500, so that candidate
                        ' is skipped.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Position at the end means every byte matched, so an identical schema is
                        ' already present and adding it again is skipped.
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
        ' No identical schema was found, or none with that namespace existed, so the set's schema
        ' is added before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events; the argument carries the typed row
    ''' and the action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M097_BLOCKRowChangeEventHandler(ByVal sender As Object, ByVal e As M097_BLOCKRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M097_BLOCKDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached references to the table's sixteen columns. InitClass creates them and InitVars
        ''' re-reads them by name, and every typed row property indexes through these, so they must
        ''' match the current Columns collection.
        ''' </summary>
        Private columnCITY_CD As System.Data.DataColumn
        
        Private columnBLOCK_CD As System.Data.DataColumn
        
        Private columnLANGUAGE_KBN As System.Data.DataColumn
        
        Private columnBLOCK_NM As System.Data.DataColumn
        
        Private columnSTATE_CD As System.Data.DataColumn
        
        Private columnCOUNTRY_CD As System.Data.DataColumn
        
        Private columnAREA_CD As System.Data.DataColumn
        
        Private columnMAP_CD As System.Data.DataColumn
        
        Private columnSORT_NO As System.Data.DataColumn
        
        Private columnGOOGLE_MAP_LAT As System.Data.DataColumn
        
        Private columnGOOGLE_MAP_LONG As System.Data.DataColumn
        
        Private columnGOOGLE_MAP_MESSAGE As System.Data.DataColumn
        
        Private columnGOOGLE_MAP_ZOOM As System.Data.DataColumn
        
        Private columnREMARKS As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty table with the fixed name and full column set. The name is assigned
        ''' before InitClass, so the columns and constraint are built on an already named table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M097_BLOCK"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from an untyped schema, copying its name, prefix and minimum
        ''' capacity. Case sensitivity, locale and namespace are copied only where they differ from
        ''' the source's set; otherwise the typed table inherits them from the set it joins. Columns
        ''' are not copied, since the caller's Merge adds them. The source table must belong to a
        ''' set, because its DataSet is read in each comparison.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names rather than by reference.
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
        ''' Runtime deserialization: the base restores columns and rows, then InitVars points the
        ''' cached fields at the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessor used by the typed row properties. The other fifteen accessors below
        ''' follow the same pattern, each returning its cached field.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CITY_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCITY_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BLOCK_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnBLOCK_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LANGUAGE_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnLANGUAGE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BLOCK_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnBLOCK_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property STATE_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSTATE_CD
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
        Public ReadOnly Property AREA_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnAREA_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnMAP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SORT_NOColumn() As System.Data.DataColumn
            Get
                Return Me.columnSORT_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOOGLE_MAP_LATColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOOGLE_MAP_LAT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOOGLE_MAP_LONGColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOOGLE_MAP_LONG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOOGLE_MAP_MESSAGEColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOOGLE_MAP_MESSAGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOOGLE_MAP_ZOOMColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOOGLE_MAP_ZOOM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REMARKSColumn() As System.Data.DataColumn
            Get
                Return Me.columnREMARKS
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
        ''' Same as Rows.Count, so it includes rows in the Deleted state that have not yet been
        ''' accepted.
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
        ''' Casts the base row at the index. The cast holds because the table creates its rows
        ''' through NewRowFromBuilder, and an index outside the range fails in Rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M097_BLOCKRow
            Get
                Return CType(Me.Rows(index),M097_BLOCKRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed versions of the base row events, raised by the OnRow overrides after the base
        ''' handlers run. Changing and Deleting fire before the change is applied, Changed and
        ''' Deleted after it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M097_BLOCKRowChanging As M097_BLOCKRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M097_BLOCKRowChanged As M097_BLOCKRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M097_BLOCKRowDeleting As M097_BLOCKRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M097_BLOCKRowDeleted As M097_BLOCKRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row prepared with NewM097_BLOCKRow. The add fails if the row already belongs to a
        ''' table, if its CITY_CD, BLOCK_CD and LANGUAGE_KBN duplicate an existing row's, or if a
        ''' key column is null, since those columns disallow DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM097_BLOCKRow(ByVal row As M097_BLOCKRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row from one value per column, and the array order must match the
        ''' column order from InitClass, since ItemArray assigns by position. SORT_NO and EDIT_TIME
        ''' are value types here, so this overload cannot leave them DBNull; call SetSORT_NONull or
        ''' SetEDIT_TIMENull afterwards if needed. A string over its column's MaxLength, such as a
        ''' 21-character BLOCK_CD against the cap of 20, is rejected when the values are assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM097_BLOCKRow(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String, ByVal BLOCK_NM As String, ByVal STATE_CD As String, ByVal COUNTRY_CD As String, ByVal AREA_CD As String, ByVal MAP_CD As String, ByVal SORT_NO As Integer, ByVal GOOGLE_MAP_LAT As String, ByVal GOOGLE_MAP_LONG As String, ByVal GOOGLE_MAP_MESSAGE As String, ByVal GOOGLE_MAP_ZOOM As String, ByVal REMARKS As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M097_BLOCKRow
            Dim rowM097_BLOCKRow As M097_BLOCKRow = CType(Me.NewRow,M097_BLOCKRow)
            Dim columnValuesArray() As Object = New Object() {CITY_CD, BLOCK_CD, LANGUAGE_KBN, BLOCK_NM, STATE_CD, COUNTRY_CD, AREA_CD, MAP_CD, SORT_NO, GOOGLE_MAP_LAT, GOOGLE_MAP_LONG, GOOGLE_MAP_MESSAGE, GOOGLE_MAP_ZOOM, REMARKS, EDIT_TIME, EDIT_MGR_CD}
            rowM097_BLOCKRow.ItemArray = columnValuesArray
            ' The row joins the table only here, where the primary-key constraint is checked. On
            ' failure the exception propagates and nothing is returned.
            Me.Rows.Add(rowM097_BLOCKRow)
            Return rowM097_BLOCKRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by primary key, with values given in the key's column order: CITY_CD,
        ''' then BLOCK_CD, then LANGUAGE_KBN. The result is Nothing when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCITY_CDBLOCK_CDLANGUAGE_KBN(ByVal CITY_CD As String, ByVal BLOCK_CD As String, ByVal LANGUAGE_KBN As String) As M097_BLOCKRow
            Return CType(Me.Rows.Find(New Object() {CITY_CD, BLOCK_CD, LANGUAGE_KBN}),M097_BLOCKRow)
        End Function
        
        ''' <summary>
        ''' Yields the rows as typed row objects so For Each can walk the table directly. It
        ''' enumerates the same collection as Rows, deleted rows included.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the structure into a new instance from CreateInstance. InitVars
        ''' then re-reads the columns by name from the clone, so its cached fields refer to the
        ''' clone's own columns and not the source's.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As M097_BLOCKDataTable = CType(MyBase.Clone,M097_BLOCKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed class whenever the base needs a fresh empty instance of this table,
        ''' as in Clone.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M097_BLOCKDataTable()
        End Function
        
        ''' <summary>
        ''' Re-binds every cached column field by name. A name missing from Columns yields Nothing,
        ''' and later typed access to that column then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCITY_CD = MyBase.Columns("CITY_CD")
            Me.columnBLOCK_CD = MyBase.Columns("BLOCK_CD")
            Me.columnLANGUAGE_KBN = MyBase.Columns("LANGUAGE_KBN")
            Me.columnBLOCK_NM = MyBase.Columns("BLOCK_NM")
            Me.columnSTATE_CD = MyBase.Columns("STATE_CD")
            Me.columnCOUNTRY_CD = MyBase.Columns("COUNTRY_CD")
            Me.columnAREA_CD = MyBase.Columns("AREA_CD")
            Me.columnMAP_CD = MyBase.Columns("MAP_CD")
            Me.columnSORT_NO = MyBase.Columns("SORT_NO")
            Me.columnGOOGLE_MAP_LAT = MyBase.Columns("GOOGLE_MAP_LAT")
            Me.columnGOOGLE_MAP_LONG = MyBase.Columns("GOOGLE_MAP_LONG")
            Me.columnGOOGLE_MAP_MESSAGE = MyBase.Columns("GOOGLE_MAP_MESSAGE")
            Me.columnGOOGLE_MAP_ZOOM = MyBase.Columns("GOOGLE_MAP_ZOOM")
            Me.columnREMARKS = MyBase.Columns("REMARKS")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        ''' <summary>
        ''' Creates the columns in the order that ItemArray and the value-list AddM097_BLOCKRow rely
        ''' on, then adds the primary key and per-column limits. Only the three key columns disallow
        ''' DBNull; the other thirteen allow it, which is why their row getters trap the null case
        ''' and have IsNull and SetNull helpers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCITY_CD = New System.Data.DataColumn("CITY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY_CD)
            Me.columnBLOCK_CD = New System.Data.DataColumn("BLOCK_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLOCK_CD)
            Me.columnLANGUAGE_KBN = New System.Data.DataColumn("LANGUAGE_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANGUAGE_KBN)
            Me.columnBLOCK_NM = New System.Data.DataColumn("BLOCK_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLOCK_NM)
            Me.columnSTATE_CD = New System.Data.DataColumn("STATE_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSTATE_CD)
            Me.columnCOUNTRY_CD = New System.Data.DataColumn("COUNTRY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_CD)
            Me.columnAREA_CD = New System.Data.DataColumn("AREA_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_CD)
            Me.columnMAP_CD = New System.Data.DataColumn("MAP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAP_CD)
            ' SORT_NO is the one Integer column and EDIT_TIME the one Date column; the rest hold
            ' strings.
            Me.columnSORT_NO = New System.Data.DataColumn("SORT_NO", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORT_NO)
            Me.columnGOOGLE_MAP_LAT = New System.Data.DataColumn("GOOGLE_MAP_LAT", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOOGLE_MAP_LAT)
            Me.columnGOOGLE_MAP_LONG = New System.Data.DataColumn("GOOGLE_MAP_LONG", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOOGLE_MAP_LONG)
            Me.columnGOOGLE_MAP_MESSAGE = New System.Data.DataColumn("GOOGLE_MAP_MESSAGE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOOGLE_MAP_MESSAGE)
            Me.columnGOOGLE_MAP_ZOOM = New System.Data.DataColumn("GOOGLE_MAP_ZOOM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOOGLE_MAP_ZOOM)
            Me.columnREMARKS = New System.Data.DataColumn("REMARKS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREMARKS)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The True argument makes this unique constraint the table's primary key, which is
            ' what Rows.Find in FindByCITY_CDBLOCK_CDLANGUAGE_KBN needs. Two rows with the same
            ' three values cannot coexist.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCITY_CD, Me.columnBLOCK_CD, Me.columnLANGUAGE_KBN}, true))
            Me.columnCITY_CD.AllowDBNull = false
            ' MaxLength applies only to the string columns, and assigning a longer string throws.
            ' For example, a CITY_CD must be at most 10 characters and a LANGUAGE_KBN at most 2.
            Me.columnCITY_CD.MaxLength = 10
            Me.columnBLOCK_CD.AllowDBNull = false
            Me.columnBLOCK_CD.MaxLength = 20
            Me.columnLANGUAGE_KBN.AllowDBNull = false
            Me.columnLANGUAGE_KBN.MaxLength = 2
            Me.columnBLOCK_NM.MaxLength = 200
            Me.columnSTATE_CD.MaxLength = 3
            Me.columnCOUNTRY_CD.MaxLength = 3
            Me.columnAREA_CD.MaxLength = 3
            Me.columnMAP_CD.MaxLength = 10
            Me.columnGOOGLE_MAP_LAT.MaxLength = 100
            Me.columnGOOGLE_MAP_LONG.MaxLength = 100
            ' GOOGLE_MAP_MESSAGE and REMARKS get a far larger cap than the other text columns.
            Me.columnGOOGLE_MAP_MESSAGE.MaxLength = 1073741823
            Me.columnGOOGLE_MAP_ZOOM.MaxLength = 20
            Me.columnREMARKS.MaxLength = 1073741823
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's schema. Fill its key columns and pass it
        ''' to AddM097_BLOCKRow, since it is not in Rows until then.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM097_BLOCKRow() As M097_BLOCKRow
            Return CType(Me.NewRow,M097_BLOCKRow)
        End Function
        
        ''' <summary>
        ''' The base calls this for every row it creates, which makes each row in the table an
        ''' M097_BLOCKRow and lets the casts elsewhere succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New M097_BLOCKRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the row class to the base table, matching what NewRowFromBuilder creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M097_BLOCKRow)
        End Function
        
        ''' <summary>
        ''' Runs the base first, so untyped RowChanged handlers see the change before typed ones.
        ''' The backing delegate is checked so the typed argument object is built only when someone
        ''' is subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M097_BLOCKRowChangedEvent) Is Nothing) Then
                RaiseEvent M097_BLOCKRowChanged(Me, New M097_BLOCKRowChangeEvent(CType(e.Row,M097_BLOCKRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern for the event raised before a row change is applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M097_BLOCKRowChangingEvent) Is Nothing) Then
                RaiseEvent M097_BLOCKRowChanging(Me, New M097_BLOCKRowChangeEvent(CType(e.Row,M097_BLOCKRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern after a row is deleted. The row in the argument is then in the Deleted
        ''' state, so reading its current values fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M097_BLOCKRowDeletedEvent) Is Nothing) Then
                RaiseEvent M097_BLOCKRowDeleted(Me, New M097_BLOCKRowChangeEvent(CType(e.Row,M097_BLOCKRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern before a row is deleted, while its values are still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M097_BLOCKRowDeletingEvent) Is Nothing) Then
                RaiseEvent M097_BLOCKRowDeleting(Me, New M097_BLOCKRowChangeEvent(CType(e.Row,M097_BLOCKRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so no
        ''' pending deletion is left for change tracking.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM097_BLOCKRow(ByVal row As M097_BLOCKRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table when it is serialized on its own. The type is a sequence
        ''' of any number of elements from the XML Schema namespace followed by one element from the
        ''' diffgram namespace, both processed laxly, with fixed namespace and tableTypeName
        ''' attributes naming the set's namespace and the table class. The full set schema is then
        ''' added to xs with the same byte-for-byte duplicate check as GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A temporary set supplies the namespace for the fixed attribute and the schema to
            ' register.
            Dim ds As M097_BLOCK_DataSet = New M097_BLOCK_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum occurrence count.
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
            attribute2.FixedValue = "M097_BLOCKDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The early Return happens only when an existing schema for the namespace matches this
            ' one byte for byte.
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
                            
                            ' For example, two equal 300-byte streams leave s1.Position at 300
                            ' after the loop, which the check below treats as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Closes both streams on every exit path, including the early Return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Added only when no identical schema was already in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M097_BLOCKRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table, cached at construction. Every property reaches its column through this
        ''' table's accessors, so the row assumes its table is the typed class.
        ''' </summary>
        Private tableM097_BLOCK As M097_BLOCKDataTable
        
        ''' <summary>
        ''' Called through the table's NewRowFromBuilder, so the cast to the typed table holds for
        ''' the table the builder ties the row to.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM097_BLOCK = CType(Me.Table,M097_BLOCKDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column, so there is no DBNull handling. On a new row whose CITY_CD has not been set,
        ''' the value is DBNull and the CType throws InvalidCastException directly.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CITY_CD() As String
            Get
                Return CType(Me(Me.tableM097_BLOCK.CITY_CDColumn),String)
            End Get
            Set
                ' Writes straight to the column, so MaxLength (10 here) and, once the row is in
                ' the table, the primary key are checked on assignment.
                Me(Me.tableM097_BLOCK.CITY_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Key column like CITY_CD: no DBNull handling, and the setter enforces a MaxLength of 20.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLOCK_CD() As String
            Get
                Return CType(Me(Me.tableM097_BLOCK.BLOCK_CDColumn),String)
            End Get
            Set
                Me(Me.tableM097_BLOCK.BLOCK_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Key column like CITY_CD; values longer than 2 characters are rejected by the setter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LANGUAGE_KBN() As String
            Get
                Return CType(Me(Me.tableM097_BLOCK.LANGUAGE_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM097_BLOCK.LANGUAGE_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column: a DBNull value makes the CType throw InvalidCastException, which is
        ''' rethrown as StrongTypingException carrying the original as its inner exception. Check
        ''' IsBLOCK_NMNull before reading. The remaining nullable getters work the same way.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLOCK_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.BLOCK_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'BLOCK_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.BLOCK_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as BLOCK_NM; the setter accepts at most 3 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STATE_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.STATE_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'STATE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.STATE_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.COUNTRY_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'COUNTRY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.COUNTRY_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.AREA_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'AREA_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.AREA_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.MAP_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'MAP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.MAP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot be returned as an Integer, so a null SORT_NO surfaces only as
        ''' StrongTypingException. Test IsSORT_NONull first, and use SetSORT_NONull to store a null,
        ''' since this setter takes only numbers.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SORT_NO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.SORT_NOColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'SORT_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.SORT_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOOGLE_MAP_LAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.GOOGLE_MAP_LATColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'GOOGLE_MAP_LAT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.GOOGLE_MAP_LATColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOOGLE_MAP_LONG() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.GOOGLE_MAP_LONGColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'GOOGLE_MAP_LONG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.GOOGLE_MAP_LONGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule; this column carries the large cap set in InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOOGLE_MAP_MESSAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.GOOGLE_MAP_MESSAGEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'GOOGLE_MAP_MESSAGE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.GOOGLE_MAP_MESSAGEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOOGLE_MAP_ZOOM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.GOOGLE_MAP_ZOOMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'GOOGLE_MAP_ZOOM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.GOOGLE_MAP_ZOOMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REMARKS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.REMARKSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'REMARKS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.REMARKSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same as SORT_NO for the Date column EDIT_TIME: the setter cannot store DBNull, so only
        ''' SetEDIT_TIMENull can.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM097_BLOCK.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M097_BLOCK' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM097_BLOCK.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when BLOCK_NM holds DBNull; this is the check to make before reading the property,
        ''' whose getter throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBLOCK_NMNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.BLOCK_NMColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in BLOCK_NM, after which IsBLOCK_NMNull returns True and the property
        ''' getter throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBLOCK_NMNull()
            Me(Me.tableM097_BLOCK.BLOCK_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSTATE_CDNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.STATE_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSTATE_CDNull()
            Me(Me.tableM097_BLOCK.STATE_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.COUNTRY_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_CDNull()
            Me(Me.tableM097_BLOCK.COUNTRY_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_CDNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.AREA_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_CDNull()
            Me(Me.tableM097_BLOCK.AREA_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMAP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.MAP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMAP_CDNull()
            Me(Me.tableM097_BLOCK.MAP_CDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to tell a null SORT_NO apart without catching an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSORT_NONull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.SORT_NOColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in SORT_NO, which the Integer setter cannot do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSORT_NONull()
            Me(Me.tableM097_BLOCK.SORT_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOOGLE_MAP_LATNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.GOOGLE_MAP_LATColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOOGLE_MAP_LATNull()
            Me(Me.tableM097_BLOCK.GOOGLE_MAP_LATColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOOGLE_MAP_LONGNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.GOOGLE_MAP_LONGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOOGLE_MAP_LONGNull()
            Me(Me.tableM097_BLOCK.GOOGLE_MAP_LONGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOOGLE_MAP_MESSAGENull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.GOOGLE_MAP_MESSAGEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOOGLE_MAP_MESSAGENull()
            Me(Me.tableM097_BLOCK.GOOGLE_MAP_MESSAGEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOOGLE_MAP_ZOOMNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.GOOGLE_MAP_ZOOMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOOGLE_MAP_ZOOMNull()
            Me(Me.tableM097_BLOCK.GOOGLE_MAP_ZOOMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREMARKSNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.REMARKSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREMARKSNull()
            Me(Me.tableM097_BLOCK.REMARKSColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to tell a null EDIT_TIME apart without catching an exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EDIT_TIME, which the Date setter cannot do.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM097_BLOCK.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM097_BLOCK.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM097_BLOCK.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M097_BLOCKRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed at construction and exposed read-only, so handlers cannot
        ''' swap them.
        ''' </summary>
        Private eventRow As M097_BLOCKRow
        
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's OnRow overrides from the base event arguments, with the base row
        ''' cast to the typed class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M097_BLOCKRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event concerns; after a delete it is in the Deleted state and its
        ''' current values cannot be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M097_BLOCKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction from the base event, such as Add, Change or Delete, telling handlers
        ''' what happened to the row.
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
