' Defines a strongly typed DataSet with one table, T011_RT_SYS_LOG, and typed table, row and
' row-change event classes nested inside it. The table has nine columns and a primary key on RT_CD
' plus SEQ. InitClass builds the schema and caches the typed table and its column objects in
' fields, and InitVars re-reads those fields by name after deserialization, cloning, XML reading
' or table removal. Rows the table creates come from NewRowFromBuilder, so they are
' T011_RT_SYS_LOGRow instances whose properties read and write through the cached columns. Two
' shared schema-provider methods publish the schema to XML serialization and add it only once to a
' shared schema set.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProvider names GetTypedDataSetSchema, so XML serialization asks that shared method for
''' this type's schema instead of reflecting over public members. XmlRoot fixes the root element
''' name to the same DataSet name that InitClass assigns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("T011_RT_SYS_LOG_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class T011_RT_SYS_LOG_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed table. InitVars refreshes it from the Tables collection by name, so it is
    ''' Nothing whenever no table with that name is present.
    ''' </summary>
    Private tableT011_RT_SYS_LOG As T011_RT_SYS_LOGDataTable
    
    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override, starting at IncludeSchema. The
    ''' deserialization constructor and ReadXmlSerializable branch on the mode found in the incoming
    ''' data, not on this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the schema between BeginInit and EndInit and then subscribes SchemaChanged to both
    ''' collections. Subscribing after InitClass means adding the table there never reaches the
    ''' handler, which acts only on removals anyway.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance serves both subscriptions, so a table or relation removal runs the
        ' same InitVars refresh.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor with three routes: binary data, XML with an embedded schema, and
    ''' XML whose schema is read as is. Each route ends with the cached references pointing at the
    ''' live table, and then the schema-change handlers are attached.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument keeps the base constructor from building the schema itself, so this
        ' constructor chooses how the schema is restored.
        MyBase.New(info, context, false)
        ' On the binary route only the DataSet-level table reference is re-read. InitVars(False)
        ' skips the column refresh because the typed table's own deserialization constructor
        ' already runs InitVars. The early Return skips all the XML schema handling below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema arrives as a string under the key XmlSchema. Both branches below parse it, so
        ' it is read before branching.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the schema is parsed into a scratch DataSet first, so the table
        ' can be rebuilt as the typed class instead of arriving as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the schema has no table by this name, no typed table is created. The Merge below
            ' still brings in whatever tables the schema defines, as plain tables.
            If (Not (ds.Tables("T011_RT_SYS_LOG")) Is Nothing) Then
                ' The typed table's copy constructor takes only the name, casing, locale,
                ' namespace, prefix and capacity, not the columns. The columns arrive through the
                ' Merge below.
                MyBase.Tables.Add(New T011_RT_SYS_LOGDataTable(ds.Tables("T011_RT_SYS_LOG")))
            End If
            ' This route skips InitClass, so the DataSet-level settings are copied from the parsed
            ' schema to match the sender's rather than staying at the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add copies the columns, constraints and any other
            ' tables from the scratch DataSet into this one. It must come before InitVars, which
            ' looks the columns up by name and would cache Nothing for each column without it.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Re-reads the table reference and, through InitVars(True), every column reference now
            ' that Merge has added the columns.
            Me.InitVars
        Else
            ' In the other mode the schema string is read straight into this DataSet, without
            ' rebuilding the typed table.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only once the schema is in place. The handlers are attached last,
        ' after both schema and data.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T011_RT_SYS_LOG() As T011_RT_SYS_LOGDataTable
        Get
            Return Me.tableT011_RT_SYS_LOG
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base property only to hide it from designer serialization. It returns the same
    ''' base collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization like Tables. InitClass defines no relations, so it starts
    ''' empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Rebuilds the schema with the same BeginInit, InitClass, EndInit sequence as the public
    ''' constructor, but unlike that constructor it attaches no schema-change handlers.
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
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The cast assumes the base Clone returns an instance of this class with the schema
        ' copied. InitVars then points the cached table and column fields at the clone's own
        ' objects.
        Dim cln As T011_RT_SYS_LOG_DataSet = CType(MyBase.Clone,T011_RT_SYS_LOG_DataSet)
        cln.InitVars
        ' The mode is held in this class's private field, so it is carried over by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer's code serializer from writing out the Tables collection.
    ''' InitClass recreates the table itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for relations.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this DataSet from an XmlReader during XML serialization. It follows the same two
    ''' routes as the deserialization constructor, but it reads data and schema together from one
    ''' document.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' The mode is detected from the reader's content, so a document written with or without an
        ' inline schema is handled either way.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset discards the existing tables, including the typed table from InitClass. The
            ' incoming document then rebuilds everything, and a second read does not collide with
            ' the first.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch DataSet reads both the inline schema and the rows, so the
            ' Merge below carries the data as well as the columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("T011_RT_SYS_LOG")) Is Nothing) Then
                ' The typed table starts without columns, and its columns and rows both come from
                ' the Merge below.
                MyBase.Tables.Add(New T011_RT_SYS_LOGDataTable(ds.Tables("T011_RT_SYS_LOG")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge has to precede InitVars so that the column lookups by name find the merged
            ' columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the data is read into the current schema, and InitVars then
            ' refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object. It writes the schema to an in-memory
    ''' stream and parses it back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required. The writer leaves the stream at its end, and reading from there
        ' would find no schema.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Casts the named table to the typed class. A missing table gives Nothing, and a plain
    ''' DataTable stored under that name would make the cast throw.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT011_RT_SYS_LOG = CType(MyBase.Tables("T011_RT_SYS_LOG"),T011_RT_SYS_LOGDataTable)
        ' Only the binary deserialization route passes False, because there the table has already
        ' refreshed its own columns.
        If (initTable = true) Then
            ' Guards against a missing table, for example after a removal, so the column refresh
            ' is skipped instead of failing.
            If (Not (Me.tableT011_RT_SYS_LOG) Is Nothing) Then
                Me.tableT011_RT_SYS_LOG.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the DataSet-level settings first and creates the table last, so the table is added
    ''' to a DataSet that already has its name and namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "T011_RT_SYS_LOG_DataSet"
        Me.Prefix = ""
        ' This namespace becomes the schema target namespace and the namespace of the wildcard
        ' that GetTypedDataSetSchema builds.
        Me.Namespace = "http://tempuri.org/T011_RT_SYS_LOG_DataSet.xsd"
        ' With constraints enforced, the primary key on RT_CD and SEQ is checked as rows are added
        ' or edited.
        Me.EnforceConstraints = true
        ' Goes through the override, so it writes the private mode field.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' The table builds its columns and key in its own constructor before it is added here.
        Me.tableT011_RT_SYS_LOG = New T011_RT_SYS_LOGDataTable()
        MyBase.Tables.Add(Me.tableT011_RT_SYS_LOG)
    End Sub
    
    ''' <summary>
    ''' Designer serialization finds ShouldSerialize methods by the property name, and returning
    ''' False keeps the T011_RT_SYS_LOG property out of generated designer code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT011_RT_SYS_LOG() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to Remove actions from the table or relation collections. After a removal the
    ''' cached table becomes Nothing. A later Add does not trigger a refresh, so the property stays
    ''' Nothing until InitVars runs by another route.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for the DataSet type. It returns a complex type made of one wildcard element
    ''' in the DataSet's namespace and makes sure the schema set holds this DataSet's schema, adding
    ''' it unless a byte-equal copy is found.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance, built only to read its namespace and serialized schema.
        Dim ds As T011_RT_SYS_LOG_DataSet = New T011_RT_SYS_LOG_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A byte comparison is needed only when the set already holds schemas for this target
        ' namespace. Otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is serialized once into s1. Each existing schema reuses s2,
                ' which SetLength(0) empties before each write.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first, so an existing schema of a different size is
                    ' skipped without reading any bytes. For example, 812 candidate bytes against
                    ' 790 existing bytes moves straight to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per comparison, and the loop stops at the
                        ' end of s1 or at the first unequal pair.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The type is returned without
                        ' adding the schema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' above.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no existing schema matched, or when the namespace was absent from the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T011_RT_SYS_LOGRowChangeEventHandler(ByVal sender As Object, ByVal e As T011_RT_SYS_LOGRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class T011_RT_SYS_LOGDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references that InitClass sets on creation and InitVars re-reads by name. The
        ''' typed Column properties and every row accessor go through them, so each name string in
        ''' InitClass must match the one in InitVars.
        ''' </summary>
        Private columnRT_CD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' An Integer column. Together with RT_CD it forms the primary key that FindByRT_CDSEQ
        ''' relies on.
        ''' </summary>
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnAPP_KBN As Global.System.Data.DataColumn
        
        Private columnSHORI_KBN As Global.System.Data.DataColumn
        
        Private columnRES_NO As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' REQUEST and RESPONSE are strings with no practical length limit, unlike the 20-character
        ''' and 2-character columns.
        ''' </summary>
        Private columnREQUEST As Global.System.Data.DataColumn
        
        Private columnRESPONSE As Global.System.Data.DataColumn
        
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Sets the table name before InitClass, so the columns and constraint are built on a table
        ''' that already has its name. BeginInit and EndInit bracket the schema work.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T011_RT_SYS_LOG"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table parsed from a schema by copying only its naming and configuration, never
        ''' its columns or rows. It expects the table to belong to a DataSet, because it compares
        ''' against that DataSet's settings. A setting is copied only when it differs from the
        ''' DataSet's, so values the table shares with the DataSet stay shared.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name. For example, an en-US table in an en-US DataSet skips
            ' the assignment, and only a differing name sets the table's own locale.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and minimum capacity are copied unconditionally, without the comparison used
            ' for the other settings.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the columns and rows. InitVars then re-caches the column
        ''' fields, which is why the DataSet's binary route can pass False to its own InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APP_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPP_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SHORI_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSHORI_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRES_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REQUESTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREQUEST
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RESPONSEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESPONSE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_MGR_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        ''' <summary>
        ''' The number of rows in the Rows collection, including rows marked Deleted but not yet
        ''' accepted. Hidden from the property grid.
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
        ''' Default indexer over Rows for positions 0 to Count minus 1. An index outside that range
        ''' throws from the underlying row collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T011_RT_SYS_LOGRow
            Get
                Return CType(Me.Rows(index),T011_RT_SYS_LOGRow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event and the three below are raised by the On* overrides, after the matching
        ''' untyped base events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T011_RT_SYS_LOGRowChanging As T011_RT_SYS_LOGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T011_RT_SYS_LOGRowChanged As T011_RT_SYS_LOGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T011_RT_SYS_LOGRowDeleting As T011_RT_SYS_LOGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T011_RT_SYS_LOGRowDeleted As T011_RT_SYS_LOGRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, for example by NewT011_RT_SYS_LOGRow. A
        ''' row that already belongs to a table cannot be added again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT011_RT_SYS_LOGRow(ByVal row As T011_RT_SYS_LOGRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates a row, fills it through ItemArray and adds it in one step. The array order must
        ''' match the column order in InitClass. Adding ("R1", 1, ...) twice fails on the second
        ''' call because of the primary key on RT_CD and SEQ. A string longer than its column's
        ''' MaxLength is also rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT011_RT_SYS_LOGRow(ByVal RT_CD As String, ByVal SEQ As Integer, ByVal APP_KBN As String, ByVal SHORI_KBN As String, ByVal RES_NO As String, ByVal REQUEST As String, ByVal RESPONSE As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As T011_RT_SYS_LOGRow
            Dim rowT011_RT_SYS_LOGRow As T011_RT_SYS_LOGRow = CType(Me.NewRow,T011_RT_SYS_LOGRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, SEQ, APP_KBN, SHORI_KBN, RES_NO, REQUEST, RESPONSE, EDIT_TIME, EDIT_MGR_CD}
            rowT011_RT_SYS_LOGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT011_RT_SYS_LOGRow)
            Return rowT011_RT_SYS_LOGRow
        End Function
        
        ''' <summary>
        ''' Looks up by the primary key declared in InitClass, with the key values in the order
        ''' RT_CD, then SEQ. For example, FindByRT_CDSEQ("R1", 3) searches for {"R1", 3}, and it
        ''' returns Nothing when no row has that key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDSEQ(ByVal RT_CD As String, ByVal SEQ As Integer) As T011_RT_SYS_LOGRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, SEQ}),T011_RT_SYS_LOGRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped Rows collection, so callers get DataRow objects to cast. Rows
        ''' marked Deleted are included, and reading their current values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds its copy through CreateInstance. InitVars then points the copy's
        ''' cached column fields at its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As T011_RT_SYS_LOGDataTable = CType(MyBase.Clone,T011_RT_SYS_LOGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone produce the typed table class instead of a plain
        ''' DataTable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New T011_RT_SYS_LOGDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A column missing from the collection leaves its field
        ''' Nothing, and any accessor using that field then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnAPP_KBN = MyBase.Columns("APP_KBN")
            Me.columnSHORI_KBN = MyBase.Columns("SHORI_KBN")
            Me.columnRES_NO = MyBase.Columns("RES_NO")
            Me.columnREQUEST = MyBase.Columns("REQUEST")
            Me.columnRESPONSE = MyBase.Columns("RESPONSE")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        ''' <summary>
        ''' The order in which the columns are added here sets the ItemArray order that
        ''' AddT011_RT_SYS_LOGRow relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New Global.System.Data.DataColumn("RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnAPP_KBN = New Global.System.Data.DataColumn("APP_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPP_KBN)
            Me.columnSHORI_KBN = New Global.System.Data.DataColumn("SHORI_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSHORI_KBN)
            Me.columnRES_NO = New Global.System.Data.DataColumn("RES_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_NO)
            Me.columnREQUEST = New Global.System.Data.DataColumn("REQUEST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREQUEST)
            Me.columnRESPONSE = New Global.System.Data.DataColumn("RESPONSE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESPONSE)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New Global.System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' in FindByRT_CDSEQ requires.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRT_CD, Me.columnSEQ}, true))
            ' Only RT_CD and SEQ are declared non-nullable, which is why only their row getters
            ' lack the DBNull translation.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength counts characters, so assigning a 21-character RT_CD is rejected.
            Me.columnRT_CD.MaxLength = 20
            Me.columnSEQ.AllowDBNull = false
            Me.columnAPP_KBN.MaxLength = 2
            Me.columnSHORI_KBN.MaxLength = 20
            Me.columnRES_NO.MaxLength = 20
            ' 2147483647 is Integer.MaxValue, so REQUEST and RESPONSE have no effective length
            ' limit.
            Me.columnREQUEST.MaxLength = 2147483647
            Me.columnRESPONSE.MaxLength = 2147483647
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row. It joins the table only through AddT011_RT_SYS_LOGRow or
        ''' Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT011_RT_SYS_LOGRow() As T011_RT_SYS_LOGRow
            Return CType(Me.NewRow,T011_RT_SYS_LOGRow)
        End Function
        
        ''' <summary>
        ''' Every row this table creates comes from here, which is what makes the casts to
        ''' T011_RT_SYS_LOGRow in the indexer, finders and events hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New T011_RT_SYS_LOGRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table so that it allocates typed rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(T011_RT_SYS_LOGRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers hear about a change
        ''' before typed ones. The cast holds because NewRowFromBuilder creates every row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent T011_RT_SYS_LOGRowChanged(Me, New T011_RT_SYS_LOGRowChangeEvent(CType(e.Row,T011_RT_SYS_LOGRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The same base-first order as OnRowChanged, for the event raised before a change is
        ''' committed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent T011_RT_SYS_LOGRowChanging(Me, New T011_RT_SYS_LOGRowChangeEvent(CType(e.Row,T011_RT_SYS_LOGRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after a row is marked deleted. The row object still exists, but its current
        ''' values can no longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent T011_RT_SYS_LOGRowDeleted(Me, New T011_RT_SYS_LOGRowChangeEvent(CType(e.Row,T011_RT_SYS_LOGRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, while the row's values are still readable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent T011_RT_SYS_LOGRowDeleting(Me, New T011_RT_SYS_LOGRowChangeEvent(CType(e.Row,T011_RT_SYS_LOGRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once rather than marking it Deleted as
        ''' DataRow.Delete does, so no pending deletion remains for a later update.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT011_RT_SYS_LOGRow(ByVal row As T011_RT_SYS_LOGRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. It describes the table as a wildcard sequence
        ''' carrying an inline schema and a diffgram, adds attributes that name the table's
        ''' namespace and type, and adds the DataSet's schema to the set the same way
        ''' GetTypedDataSetSchema does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As T011_RT_SYS_LOG_DataSet = New T011_RT_SYS_LOG_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows zero or more lax-validated elements from the XML Schema
            ' namespace, where an inline schema appears.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' holds the row data.
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed attribute values record the DataSet namespace and the typed table class
            ' name alongside the wildcard content.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "T011_RT_SYS_LOGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Uses the DataSet's schema, not a table-only schema, so this is the same schema
            ' GetTypedDataSetSchema checks for.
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
                        ' Same length-first check as in GetTypedDataSetSchema: schemas of
                        ' different sizes are skipped before any byte is read.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of the candidate stream counts as a match, and the
                            ' type is returned without adding the schema again.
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
            ' Reached only when no existing schema for this namespace matched, or when the
            ' namespace was absent.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class T011_RT_SYS_LOGRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once when the row is built. Every property reads its
        ''' column object from here.
        ''' </summary>
        Private tableT011_RT_SYS_LOG As T011_RT_SYS_LOGDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT011_RT_SYS_LOG = CType(Me.Table,T011_RT_SYS_LOGDataTable)
        End Sub
        
        ''' <summary>
        ''' RT_CD is declared non-nullable, so no DBNull translation is attempted here. A DBNull
        ''' value, as in a new row whose RT_CD has not been set, surfaces as a raw
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableT011_RT_SYS_LOG.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same as RT_CD. SEQ is non-nullable, so a DBNull value is not translated.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEQ() As Integer
            Get
                Return CType(Me(Me.tableT011_RT_SYS_LOG.SEQColumn),Integer)
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.SEQColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value cannot be cast to String. The resulting InvalidCastException is rethrown
        ''' as a StrongTypingException whose message names the table and column as holding DBNull,
        ''' with the original exception as the inner exception. Call IsAPP_KBNNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APP_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.APP_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'APP_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.APP_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same DBNull translation as APP_KBN. Check IsSHORI_KBNNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SHORI_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.SHORI_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'SHORI_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.SHORI_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same DBNull translation. Check IsRES_NONull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.RES_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'RES_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.RES_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same DBNull translation. The column has no practical length limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REQUEST() As String
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.REQUESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'REQUEST' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.REQUESTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same DBNull translation as REQUEST.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RESPONSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.RESPONSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'RESPONSE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.RESPONSEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot become a Date either, so reading an unset EDIT_TIME throws the
        ''' StrongTypingException. Check IsEDIT_TIMENull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same DBNull translation. Values are limited to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableT011_RT_SYS_LOG.EDIT_MGR_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'T011_RT_SYS_LOG' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT011_RT_SYS_LOG.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' True when the column holds DBNull. This is the check that keeps the APP_KBN getter from
        ''' throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPP_KBNNull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.APP_KBNColumn)
        End Function
        
        ''' <summary>
        ''' The typed way to store DBNull in APP_KBN. The String setter would store a string value
        ''' instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPP_KBNNull()
            Me(Me.tableT011_RT_SYS_LOG.APP_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the SHORI_KBN getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSHORI_KBNNull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.SHORI_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSHORI_KBNNull()
            Me(Me.tableT011_RT_SYS_LOG.SHORI_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the RES_NO getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRES_NONull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.RES_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRES_NONull()
            Me(Me.tableT011_RT_SYS_LOG.RES_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the REQUEST getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREQUESTNull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.REQUESTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREQUESTNull()
            Me(Me.tableT011_RT_SYS_LOG.REQUESTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the RESPONSE getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRESPONSENull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.RESPONSEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRESPONSENull()
            Me(Me.tableT011_RT_SYS_LOG.RESPONSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the EDIT_TIME getter, since a Date property has no value that stands for
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which a Date value cannot express.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableT011_RT_SYS_LOG.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The guard for the EDIT_MGR_CD getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableT011_RT_SYS_LOG.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableT011_RT_SYS_LOG.EDIT_MGR_CDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T011_RT_SYS_LOGRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, as passed by the table's On* overrides.
        ''' </summary>
        Private eventRow As T011_RT_SYS_LOGRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T011_RT_SYS_LOGRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T011_RT_SYS_LOGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
