'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("M106_GDS_CITY_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0")>  _
Public Class M106_GDS_CITY_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table held in Tables. The M106_GDS_CITY property
    ''' returns it directly, so every path that rebuilds or replaces tables (the constructors,
    ''' Clone, ReadXmlSerializable, SchemaChanged) re-runs InitVars to keep this field pointing at
    ''' the table the collection actually holds.
    ''' </summary>
    Private tableM106_GDS_CITY As M106_GDS_CITYDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property. It starts as
    ''' IncludeSchema and InitClass assigns the same value again, so a new instance writes its
    ''' schema alongside its data unless a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build so the table and its constraints are set
        ' up as one initialization step. The handlers are attached after InitClass, so only later
        ' changes to Tables or Relations reach SchemaChanged.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. When a table or relation is removed, SchemaChanged
        ' re-runs InitVars so the cached table field is re-read from the collection.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument tells the base DataSet not to rebuild the schema itself; this
        ' constructor decides below how to restore it, depending on the serialization format.
        MyBase.New(info, context, false)
        ' For a binary payload the base constructor has already restored the tables.
        ' InitVars(False) rebinds only the cached table field, not the table's column fields, and
        ' the method returns early without reading any XML schema.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the XML format the schema travels as a string under the "XmlSchema" entry. It must be
        ' applied before GetSerializationData loads the rows.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a plain scratch DataSet. The typed
        ' table is then created from it and everything else is merged in, so this instance ends up
        ' holding the strongly typed table class rather than a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' If the payload schema has no table of this name, no typed table is added, and the
            ' cached field becomes Nothing when InitVars runs.
            If (Not (ds.Tables("M106_GDS_CITY")) Is Nothing) Then
                ' The copy constructor carries over only table-level settings. The columns arrive
                ' through the Merge below, which adds them because MissingSchemaAction.Add is
                ' passed.
                MyBase.Tables.Add(New M106_GDS_CITYDataTable(ds.Tables("M106_GDS_CITY")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add brings over the
            ' columns, constraints and any extra tables defined in the scratch schema. InitVars
            ' then binds the typed table's column fields to the merged columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' For ExcludeSchema, the schema string is read straight into this instance without the
            ' typed-table reconstruction used in the other branch.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data into the schema set up above; before that point there
        ' would be no columns to receive the values.
        Me.GetSerializationData(info, context)
        ' Attached last, as in the public constructor, so SchemaChanged only sees changes made
        ' after deserialization has finished.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M106_GDS_CITY() As M106_GDS_CITYDataTable
        Get
            ' Returns Nothing when the set was restored from a schema lacking this table, and
            ' after the table has been removed from Tables.
            Return Me.tableM106_GDS_CITY
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' The Shadows declaration only adds the Hidden designer-serialization attribute; the
            ' value is the base collection itself.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base relation collection, returned unchanged and hidden from
            ' designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Overrides the base hook for initializing a derived set. It builds the same schema as the
        ' public constructor but attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema, without rows, into a new instance of this same type,
        ' so the cast holds. InitVars then rebinds the clone's cached table and column fields to
        ' the objects the clone actually holds.
        Dim cln As M106_GDS_CITY_DataSet = CType(MyBase.Clone,M106_GDS_CITY_DataSet)
        cln.InitVars
        ' SchemaSerializationMode lives in a field of this class, so it is copied explicitly to
        ' keep the clone serializing the same way.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designer serialization from writing Tables; InitClass recreates
        ' them whenever an instance is constructed.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as ShouldSerializeTables, applied to Relations.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reached when this set is read through XML serialization. The reader is inspected to see
        ' whether it carries an inline schema.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears existing tables and relations first, so the typed table can be re-added
            ' from the incoming schema without a duplicate-name clash.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' The whole document, schema and data, is read into a scratch plain DataSet. As in the
            ' deserialization constructor, only the typed table is re-created and everything else
            ' is merged in with MissingSchemaAction.Add.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M106_GDS_CITY")) Is Nothing) Then
                MyBase.Tables.Add(New M106_GDS_CITYDataTable(ds.Tables("M106_GDS_CITY")))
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
            ' Without an inline schema, the XML is read into the existing typed schema, and
            ' InitVars refreshes the cached fields afterward.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back, because WriteXmlSchema produces text
        ' while callers need an XmlSchema object.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; otherwise the reader would start at the end of the written schema
        ' and find nothing.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form rebinds both the table field and the table's column fields. The
        ' binary deserialization path uses InitVars(False) instead.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. CType yields Nothing when no such table exists, and raises
        ' InvalidCastException if the table of that name is a plain DataTable.
        Me.tableM106_GDS_CITY = CType(MyBase.Tables("M106_GDS_CITY"),M106_GDS_CITYDataTable)
        If (initTable = true) Then
            ' Skips the column refresh when the table is missing, instead of failing on Nothing.
            If (Not (Me.tableM106_GDS_CITY) Is Nothing) Then
                Me.tableM106_GDS_CITY.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the identity used in XML output. The Namespace set here is also what
        ' GetTypedDataSetSchema and GetTypedTableSchema place in the schema types they build.
        Me.DataSetName = "M106_GDS_CITY_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M106_GDS_CITY_DataSet.xsd"
        ' With EnforceConstraints True, the table's unique key is checked as rows are added or
        ' their key values edited.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the one typed table and adds it; from here on the cached field and the Tables
        ' entry are the same object.
        Me.tableM106_GDS_CITY = New M106_GDS_CITYDataTable()
        MyBase.Tables.Add(Me.tableM106_GDS_CITY)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM106_GDS_CITY() As Boolean
        ' Keeps designer serialization from writing the typed table property, for the same reason
        ' as ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a refresh. After the typed table itself is removed, the name
        ' lookup in InitVars finds nothing and the cached field becomes Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to obtain the namespace and serialized schema, so this
        ' shared method does not depend on any existing data.
        Dim ds As M106_GDS_CITY_DataSet = New M106_GDS_CITY_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The returned complex type is a sequence holding one xs:any element restricted to this
        ' set's namespace. The concrete element definitions live in dsSchema, which is added to
        ' the set below.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Before adding, checks whether schemas with the same target namespace are already
        ' registered, so repeated calls for this set do not add an identical schema twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this set's serialized schema and is written once; s2 is cleared and
                ' refilled for each registered candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter. Only candidates of equal byte
                    ' length go on to the byte-by-byte comparison.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams together and stops at the first differing pair of
                        ' bytes or at the end of s1. For example, two 1,500-byte schemas that are
                        ' identical throughout run the loop to position 1,500.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When s1 has been read to its end, the candidate is treated as the same
                        ' schema, and the type is returned without adding dsSchema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both memory streams on every exit, including the early
                ' Return inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was not registered or no candidate matched. The set now holds
        ' this schema, so later calls find it.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table class. Handlers receive the typed
    ''' row and its DataRowAction through M106_GDS_CITYRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M106_GDS_CITYRowChangeEventHandler(ByVal sender As Object, ByVal e As M106_GDS_CITYRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M106_GDS_CITYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set in two ways: InitClass creates them for a new table, and InitVars
        ''' looks them up by name when the columns came from a merge, clone or deserialization. The
        ''' typed row properties read every column through these fields.
        ''' </summary>
        Private columnGDS_KBN As Global.System.Data.DataColumn
        
        Private columnCITY_CD As Global.System.Data.DataColumn
        
        Private columnLANGUAGE_KBN As Global.System.Data.DataColumn
        
        Private columnCITY_NM As Global.System.Data.DataColumn
        
        Private columnAREA_CD As Global.System.Data.DataColumn
        
        Private columnCOUNTRY_CD As Global.System.Data.DataColumn
        
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass so that it matches the name the owning set's
            ' InitVars looks up.
            Me.TableName = "M106_GDS_CITY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Builds an empty typed table carrying the settings of a table read from a schema; no
            ' columns are created here.
            MyBase.New
            Me.TableName = table.TableName
            ' The source table must belong to a DataSet, because its DataSet property is
            ' dereferenced. CaseSensitive, Locale and Namespace are copied only when they differ
            ' from that set's values, so settings the source merely inherited stay inherited here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than as objects.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' MinimumCapacity is copied so the new table preallocates the same number of rows as
            ' the source.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores the serialized columns, so InitVars only binds the
            ' cached fields to them.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GDS_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGDS_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CITY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LANGUAGE_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLANGUAGE_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CITY_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCITY_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AREA_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAREA_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_MGR_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every entry in Rows, including rows marked Deleted that have not yet been
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M106_GDS_CITYRow
            Get
                ' Indexes Rows directly, so a position outside 0 to Count - 1 raises the
                ' collection's out-of-range exception. Rows marked Deleted are returned as well.
                Return CType(Me.Rows(index),M106_GDS_CITYRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Each of the four events is raised by the matching On... override below, after the base
        ''' class has raised its own untyped event.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M106_GDS_CITYRowChanging As M106_GDS_CITYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M106_GDS_CITYRowChanged As M106_GDS_CITYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M106_GDS_CITYRowDeleting As M106_GDS_CITYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M106_GDS_CITYRowDeleted As M106_GDS_CITYRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM106_GDS_CITYRow(ByVal row As M106_GDS_CITYRow)
            ' Rows.Add checks the row against the table's constraints. The row must come from this
            ' table's NewM106_GDS_CITYRow and must not already be in a table.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM106_GDS_CITYRow(ByVal GDS_KBN As String, ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String, ByVal CITY_NM As String, ByVal AREA_CD As String, ByVal COUNTRY_CD As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M106_GDS_CITYRow
            Dim rowM106_GDS_CITYRow As M106_GDS_CITYRow = CType(Me.NewRow,M106_GDS_CITYRow)
            ' Values must follow the column order created in InitClass: GDS_KBN, CITY_CD,
            ' LANGUAGE_KBN, CITY_NM, AREA_CD, COUNTRY_CD, EDIT_TIME, EDIT_MGR_CD. Swapping two
            ' string arguments stores each in the other's column with no error unless a MaxLength
            ' is exceeded.
            Dim columnValuesArray() As Object = New Object() {GDS_KBN, CITY_CD, LANGUAGE_KBN, CITY_NM, AREA_CD, COUNTRY_CD, EDIT_TIME, EDIT_MGR_CD}
            ' Each value is converted to its column's type. For example, a 12-character CITY_CD
            ' exceeds that column's MaxLength of 10 and is rejected rather than stored.
            rowM106_GDS_CITYRow.ItemArray = columnValuesArray
            ' With constraints enforced, a row whose GDS_KBN, CITY_CD and LANGUAGE_KBN all equal
            ' those of an existing row raises a ConstraintException and is not added.
            Me.Rows.Add(rowM106_GDS_CITYRow)
            Return rowM106_GDS_CITYRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByGDS_KBNCITY_CDLANGUAGE_KBN(ByVal GDS_KBN As String, ByVal CITY_CD As String, ByVal LANGUAGE_KBN As String) As M106_GDS_CITYRow
            ' Rows.Find searches the primary key created by Constraint1 in InitClass. The values
            ' must be given in key order, string comparison follows the table's CaseSensitive
            ' setting, and the result is Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {GDS_KBN, CITY_CD, LANGUAGE_KBN}),M106_GDS_CITYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection, so For Each over the table yields each row as
            ' Object, to be cast to M106_GDS_CITYRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone builds its copy through CreateInstance, so the cast holds. InitVars
            ' then rebinds the cached column fields to the columns the clone holds after the base
            ' copy.
            Dim cln As M106_GDS_CITYDataTable = CType(MyBase.Clone,M106_GDS_CITYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base class whenever it needs a new empty instance, as in Clone, so the
            ' result is of this typed class.
            Return New M106_GDS_CITYDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' A lookup by name returns Nothing for a missing column, and the row properties that
            ' use that field would then fail.
            Me.columnGDS_KBN = MyBase.Columns("GDS_KBN")
            Me.columnCITY_CD = MyBase.Columns("CITY_CD")
            Me.columnLANGUAGE_KBN = MyBase.Columns("LANGUAGE_KBN")
            Me.columnCITY_NM = MyBase.Columns("CITY_NM")
            Me.columnAREA_CD = MyBase.Columns("AREA_CD")
            Me.columnCOUNTRY_CD = MyBase.Columns("COUNTRY_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which fixes the ItemArray positions used by the add
            ' method. Each column is a String except EDIT_TIME, which is a Date.
            Me.columnGDS_KBN = New Global.System.Data.DataColumn("GDS_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGDS_KBN)
            Me.columnCITY_CD = New Global.System.Data.DataColumn("CITY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY_CD)
            Me.columnLANGUAGE_KBN = New Global.System.Data.DataColumn("LANGUAGE_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANGUAGE_KBN)
            Me.columnCITY_NM = New Global.System.Data.DataColumn("CITY_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY_NM)
            Me.columnAREA_CD = New Global.System.Data.DataColumn("AREA_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_CD)
            Me.columnCOUNTRY_CD = New Global.System.Data.DataColumn("COUNTRY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_CD)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New Global.System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The True argument makes this three-column unique constraint the table's primary key,
            ' which Find uses. The same three columns are made non-nullable just below.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnGDS_KBN, Me.columnCITY_CD, Me.columnLANGUAGE_KBN}, true))
            Me.columnGDS_KBN.AllowDBNull = false
            ' MaxLength limits are in characters: GDS_KBN and LANGUAGE_KBN take 2; CITY_CD,
            ' AREA_CD and COUNTRY_CD take 10; CITY_NM takes 200; EDIT_MGR_CD takes 20. EDIT_TIME
            ' has no limit because it is not a string.
            Me.columnGDS_KBN.MaxLength = 2
            Me.columnCITY_CD.AllowDBNull = false
            Me.columnCITY_CD.MaxLength = 10
            Me.columnLANGUAGE_KBN.AllowDBNull = false
            Me.columnLANGUAGE_KBN.MaxLength = 2
            ' The five non-key columns keep AllowDBNull at its default, so they may hold DBNull.
            ' Their row properties therefore wrap reads in a Try and come with Is...Null and
            ' Set...Null methods.
            Me.columnCITY_NM.MaxLength = 200
            Me.columnAREA_CD.MaxLength = 10
            Me.columnCOUNTRY_CD.MaxLength = 10
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM106_GDS_CITYRow() As M106_GDS_CITYRow
            ' NewRow goes through NewRowFromBuilder, so the cast succeeds. The row stays detached
            ' until it is passed to AddM106_GDS_CITYRow.
            Return CType(Me.NewRow,M106_GDS_CITYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' This override is what makes NewRow, and rows created during loads and merges,
            ' instances of the typed row class.
            Return New M106_GDS_CITYRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds arrays of rows.
            Return GetType(M106_GDS_CITYRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped RowChanged subscribers see the change before
            ' the typed event. The cast holds because rows of this table are created by
            ' NewRowFromBuilder.
            MyBase.OnRowChanged(e)
            RaiseEvent M106_GDS_CITYRowChanged(Me, New M106_GDS_CITYRowChangeEvent(CType(e.Row,M106_GDS_CITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Raised before the change is kept, so an exception thrown by a handler propagates out
            ' of the add or edit that triggered it.
            MyBase.OnRowChanging(e)
            RaiseEvent M106_GDS_CITYRowChanging(Me, New M106_GDS_CITYRowChangeEvent(CType(e.Row,M106_GDS_CITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M106_GDS_CITYRowDeleted(Me, New M106_GDS_CITYRowChangeEvent(CType(e.Row,M106_GDS_CITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Same ordering as the other three overrides: the base event first, then the typed one
            ' carrying the row and its DataRowAction.
            MyBase.OnRowDeleting(e)
            RaiseEvent M106_GDS_CITYRowDeleting(Me, New M106_GDS_CITYRowChangeEvent(CType(e.Row,M106_GDS_CITYRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM106_GDS_CITYRow(ByVal row As M106_GDS_CITYRow)
            ' Rows.Remove takes the row out of the table outright instead of marking it Deleted,
            ' so no pending deletion is kept for it.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type used when this table is serialized on its own: an optional,
            ' repeatable inline-schema section followed by a required diffgram section, both
            ' processed laxly.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M106_GDS_CITY_DataSet = New M106_GDS_CITY_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue make the schema section optional and
            ' unbounded. any2 sets MinOccurs 1 and keeps the default MaxOccurs, so exactly one
            ' diffgram element is expected.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace and tableTypeName attributes record which set namespace and
            ' which typed table class this element belongs to.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M106_GDS_CITYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on the method uses the same de-duplication as GetTypedDataSetSchema. The
            ' whole set's schema is compared against those already registered under its namespace
            ' and added only when none matches.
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
                            ' As in the set-level method, reading s1 to its end counts as a match
                            ' and returns without adding the schema.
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
    Public Class M106_GDS_CITYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor from the builder's table, so every property accessor goes
        ''' through this typed reference instead of casting Table each time.
        ''' </summary>
        Private tableM106_GDS_CITY As M106_GDS_CITYDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Only this table's NewRowFromBuilder creates these rows, so the builder's table is an
            ' M106_GDS_CITYDataTable and the cast holds.
            Me.tableM106_GDS_CITY = CType(Me.Table,M106_GDS_CITYDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GDS_KBN() As String
            Get
                ' There is no Try around this cast: GDS_KBN, CITY_CD and LANGUAGE_KBN are declared
                ' non-nullable key columns, unlike the five columns further down.
                Return CType(Me(Me.tableM106_GDS_CITY.GDS_KBNColumn),String)
            End Get
            Set
                ' Changing a key column on a row already in the table is checked against the
                ' primary key. With constraints enforced, giving it the same three key values as
                ' another row raises a ConstraintException.
                Me(Me.tableM106_GDS_CITY.GDS_KBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CITY_CD() As String
            Get
                Return CType(Me(Me.tableM106_GDS_CITY.CITY_CDColumn),String)
            End Get
            Set
                Me(Me.tableM106_GDS_CITY.CITY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LANGUAGE_KBN() As String
            Get
                Return CType(Me(Me.tableM106_GDS_CITY.LANGUAGE_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM106_GDS_CITY.LANGUAGE_KBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CITY_NM() As String
            Get
                Try 
                    ' A DBNull value cannot be cast to String. The InvalidCastException is
                    ' rethrown as a StrongTypingException whose message says CITY_NM in
                    ' M106_GDS_CITY is DBNull; callers check IsCITY_NMNull first to avoid it.
                    Return CType(Me(Me.tableM106_GDS_CITY.CITY_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M106_GDS_CITY' にある列 'CITY_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' An empty string is stored as an empty string. It is distinct from the DBNull
                ' written by SetCITY_NMNull, and IsCITY_NMNull reports only the latter.
                Me(Me.tableM106_GDS_CITY.CITY_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_CD() As String
            Get
                Try 
                    ' Same pattern as CITY_NM: a DBNull AREA_CD surfaces as a
                    ' StrongTypingException, so check IsAREA_CDNull first.
                    Return CType(Me(Me.tableM106_GDS_CITY.AREA_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M106_GDS_CITY' にある列 'AREA_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM106_GDS_CITY.AREA_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CD() As String
            Get
                Try 
                    ' A DBNull COUNTRY_CD surfaces as a StrongTypingException; IsCOUNTRY_CDNull
                    ' tells the two cases apart beforehand.
                    Return CType(Me(Me.tableM106_GDS_CITY.COUNTRY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M106_GDS_CITY' にある列 'COUNTRY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM106_GDS_CITY.COUNTRY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' EDIT_TIME is a value type, so there is no Nothing to return for a missing
                    ' value. A DBNull raises a StrongTypingException, and IsEDIT_TIMENull must be
                    ' checked first.
                    Return CType(Me(Me.tableM106_GDS_CITY.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M106_GDS_CITY' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM106_GDS_CITY.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' A DBNull EDIT_MGR_CD surfaces as a StrongTypingException; check
                    ' IsEDIT_MGR_CDNull first.
                    Return CType(Me(Me.tableM106_GDS_CITY.EDIT_MGR_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M106_GDS_CITY' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM106_GDS_CITY.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCITY_NMNull() As Boolean
            ' IsNull reads the column's current value and returns True only for DBNull. It lets
            ' callers avoid the exception thrown by the CITY_NM getter.
            Return Me.IsNull(Me.tableM106_GDS_CITY.CITY_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCITY_NMNull()
            ' Writes DBNull, which this column accepts because its AllowDBNull was left at the
            ' default.
            Me(Me.tableM106_GDS_CITY.CITY_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_CDNull() As Boolean
            Return Me.IsNull(Me.tableM106_GDS_CITY.AREA_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_CDNull()
            Me(Me.tableM106_GDS_CITY.AREA_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM106_GDS_CITY.COUNTRY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_CDNull()
            Me(Me.tableM106_GDS_CITY.COUNTRY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' For EDIT_TIME this is the only way to detect a missing timestamp without catching an
            ' exception.
            Return Me.IsNull(Me.tableM106_GDS_CITY.EDIT_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' The add method takes a Date, not a nullable Date. A row without EDIT_TIME is
            ' therefore made with NewM106_GDS_CITYRow, passed through this method, then added with
            ' the row overload.
            Me(Me.tableM106_GDS_CITY.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM106_GDS_CITY.EDIT_MGR_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM106_GDS_CITY.EDIT_MGR_CDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M106_GDS_CITYRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Both fields are set once in the constructor and only exposed read-only, so a handler
        ''' cannot change the row or action the event reports.
        ''' </summary>
        Private eventRow As M106_GDS_CITYRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M106_GDS_CITYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M106_GDS_CITYRow
            Get
                ' Returns the same row object held in the table, so changes a handler makes
                ' through it affect the table's data.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The DataRowAction passed on from the base event, for example Add when a row
                ' enters the table or Delete when it is marked deleted.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
