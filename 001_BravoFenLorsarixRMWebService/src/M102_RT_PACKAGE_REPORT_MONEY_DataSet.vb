'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("M102_RT_PACKAGE_REPORT_MONEY_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0")>  _
Public Class M102_RT_PACKAGE_REPORT_MONEY_DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableM102_RT_PACKAGE_REPORT_MONEY As M102_RT_PACKAGE_REPORT_MONEYDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty instance holding one typed table. InitClass runs between BeginInit and
    ''' EndInit so the table and its 22 columns exist before anyone can reach the instance. The
    ''' SchemaChanged handler is attached only after InitClass, so adding the table during setup
    ''' never reaches it. Afterwards it keeps the cached table field in step with later removals
    ''' from Tables or Relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup so the DataSet treats the whole InitClass
        ' sequence as one initialization, not as a run of separate live edits.
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the Tables and the Relations collections. SchemaChanged
        ' only reacts to removals, so sharing it costs nothing on adds.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor with two routes. If the payload is binary, the base class has
    ''' already rebuilt tables and rows, so only the cached field and the handlers are wired up.
    ''' Otherwise the schema comes out of the "XmlSchema" entry and is applied according to the
    ''' stored SchemaSerializationMode. Only after that are the row data restored and the handlers
    ''' attached.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The third argument is false, so the base constructor does not build the schema itself.
        ' That leaves the choice between the binary, IncludeSchema and ExcludeSchema routes below
        ' to this constructor.
        MyBase.New(info, context, false)
        ' On the binary route InitVars(false) only picks up the table reference. The table's own
        ' deserialization constructor has already bound its column fields through its InitVars, so
        ' those are not bound a second time here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a plain XSD string in the serialization info. Both of the
        ' following branches parse it from memory through a StringReader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema route: the XSD is read into a scratch DataSet first. Its table is then
        ' recreated here as the typed table, and the remaining schema is merged in.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' When the incoming schema has no table with this exact name, no typed table is
            ' created. After InitVars, the M102_RT_PACKAGE_REPORT_MONEY property then returns
            ' Nothing.
            If (Not (ds.Tables("M102_RT_PACKAGE_REPORT_MONEY")) Is Nothing) Then
                ' The Friend table constructor copies only the name, case sensitivity, locale,
                ' namespace, prefix and capacity, and adds no columns. Those columns arrive
                ' through the Merge below, which runs with MissingSchemaAction.Add.
                MyBase.Tables.Add(New M102_RT_PACKAGE_REPORT_MONEYDataTable(ds.Tables("M102_RT_PACKAGE_REPORT_MONEY")))
            End If
            ' The DataSet-level settings are taken from the incoming schema rather than from
            ' InitClass. A payload with EnforceConstraints False therefore keeps that setting
            ' after deserialization.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' preserveChanges is False. MissingSchemaAction.Add copies every column, table and
            ' relation that exists in the scratch DataSet but not here, which is how the empty
            ' typed table gets its columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless InitVars passes True, so both the table field and all 22 column
            ' fields are bound to the objects that the Merge just created.
            Me.InitVars
        Else
            ' ExcludeSchema route: the XSD is read directly into this instance instead of going
            ' through a scratch DataSet and a merge.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data can only be loaded once the schema is in place, because the rows need the
        ' columns. That is why this call follows both schema branches and does not come before
        ' them.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table adds and schema reads above never trigger
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached typed table. The field is updated only by InitClass and InitVars, so the
    ''' value can be Nothing after a deserialization whose schema lacked the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M102_RT_PACKAGE_REPORT_MONEY() As M102_RT_PACKAGE_REPORT_MONEYDataTable
        Get
            Return Me.tableM102_RT_PACKAGE_REPORT_MONEY
        End Get
    End Property
    
    ''' <summary>
    ''' Backed by a private field that InitClass sets to IncludeSchema and Clone copies across.
    ''' Serialization reads this value to decide whether the XSD is written along with the data.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base Tables only to mark it Hidden for designer serialization. The collection
    ''' returned is the same base collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base DataSet calls this override when it needs the typed schema rebuilt. It repeats the
    ''' public constructor's BeginInit, InitClass and EndInit sequence but attaches no SchemaChanged
    ''' handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema, not the rows, into a new instance of this type. InitVars
    ''' then binds the clone's cached table and column fields to the clone's own objects, so its
    ''' typed accessors read the clone and not this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As M102_RT_PACKAGE_REPORT_MONEY_DataSet = CType(MyBase.Clone,M102_RT_PACKAGE_REPORT_MONEY_DataSet)
        cln.InitVars
        ' SchemaSerializationMode lives in a private field, so it is copied explicitly to keep the
        ' clone serializing the same way.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returns False so designers do not write out the Tables collection. InitClass recreates it on
    ''' every construction.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returns False for the same reason as ShouldSerializeTables: InitClass defines the relations,
    ''' so designer output must not duplicate them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' XML-serialization entry point, with the same two-way choice as the deserialization
    ''' constructor. IncludeSchema resets the instance and rebuilds the typed table from a scratch
    ''' DataSet read with schema and data together. Otherwise the XML is read straight into the
    ''' existing typed schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table that InitClass created. The Remove event reaches
            ' SchemaChanged, which runs InitVars, so the cached field is Nothing until the table
            ' is re-added below.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on the scratch DataSet takes in the inline schema and the rows in one pass.
            ' The rows reach this instance only through the Merge further down.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M102_RT_PACKAGE_REPORT_MONEY")) Is Nothing) Then
                MyBase.Tables.Add(New M102_RT_PACKAGE_REPORT_MONEYDataTable(ds.Tables("M102_RT_PACKAGE_REPORT_MONEY")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The Merge supplies both the missing columns and the rows read above. The following
            ' InitVars binds the column fields afterwards, which would not be possible before the
            ' columns exist.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ExcludeSchema route: rows are read into the existing typed table. InitVars then
            ' re-binds the fields in case reading changed the table objects.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces an XmlSchema object by writing this instance's XSD into memory and parsing it back.
    ''' Both schema-provider methods below use it to compare against, or add to, an XmlSchemaSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The writer leaves the stream positioned at its end. Without rewinding to 0, the reader
        ' would start at the end and find no schema to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand for InitVars(True): refresh the table reference and its column fields too.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table from Tables by its fixed name and casts it to the typed class. A missing
    ''' table gives Nothing, and a table of a different type under that name makes the cast throw.
    ''' With initTable True, a table that is present also re-binds its column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM102_RT_PACKAGE_REPORT_MONEY = CType(MyBase.Tables("M102_RT_PACKAGE_REPORT_MONEY"),M102_RT_PACKAGE_REPORT_MONEYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM102_RT_PACKAGE_REPORT_MONEY) Is Nothing) Then
                Me.tableM102_RT_PACKAGE_REPORT_MONEY.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the DataSet name, namespace and constraint enforcement, then creates the typed
    ''' table. The table's parameterless constructor creates the columns, so adding it here is the
    ''' whole schema setup.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M102_RT_PACKAGE_REPORT_MONEY_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M102_RT_PACKAGE_REPORT_MONEY_DataSet.xsd"
        ' With EnforceConstraints True, the RT_CD plus SEQ primary key and the not-null rules are
        ' checked as each row is added or changed, not deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM102_RT_PACKAGE_REPORT_MONEY = New M102_RT_PACKAGE_REPORT_MONEYDataTable()
        MyBase.Tables.Add(Me.tableM102_RT_PACKAGE_REPORT_MONEY)
    End Sub
    
    ''' <summary>
    ''' Returns False so designer serialization skips the table property as well. The table comes
    ''' from InitClass, not from designer output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM102_RT_PACKAGE_REPORT_MONEY() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handles both collections. Only removals trigger a refresh, because each code path that adds
    ''' the table calls InitVars itself. A removal leaves the cached field pointing at a detached
    ''' table until InitVars runs.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProviderAttribute. It returns a complex type
    ''' whose sequence holds a single any element in this DataSet's namespace. It also makes sure
    ''' the set holds the full XSD for that namespace, adding it unless a byte-identical copy is
    ''' already there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance is built only to read its namespace and produce its XSD. InitClass
        ' fixes both, so every instance gives the same result.
        Dim ds As M102_RT_PACKAGE_REPORT_MONEY_DataSet = New M102_RT_PACKAGE_REPORT_MONEY_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If schemas for the target namespace already exist, each one is compared byte by byte
        ' with the freshly written XSD, so the same schema is not added to the set twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The new schema is written to s1 once. Each candidate is then written to s2 and
                ' compared against it.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written. Otherwise bytes
                    ' left from a longer earlier candidate would remain behind the new ones.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rules a candidate out without reading any bytes. Only
                    ' streams of equal length are rewound and scanned.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' ReadByte advances both streams together, and the loop continues while
                        ' the bytes agree. Example: two identical 3-byte streams compare equal
                        ' three times, and Position ends at 3, which is the Length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match. The type is returned without
                        ' adding anything, so the set keeps its existing copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on every exit, including the early Return inside the loop, so both memory
                ' streams are closed.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace had no schemas or none matched. The freshly written XSD is
        ' added so the returned type's any element has a schema to resolve against.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Typed signature for the four row events on the table class. Handlers receive the row already
    ''' cast to the typed row class, together with its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M102_RT_PACKAGE_REPORT_MONEYRowChangeEventHandler(ByVal sender As Object, ByVal e As M102_RT_PACKAGE_REPORT_MONEYRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M102_RT_PACKAGE_REPORT_MONEYDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields cache the DataColumn objects. InitClass creates them on construction,
        ''' and InitVars looks them up again by name after cloning, deserialization or merging.
        ''' Every typed row property reads and writes through these fields, so a stale or Nothing
        ''' field breaks the matching row property.
        ''' </summary>
        Private columnRT_CD As Global.System.Data.DataColumn
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnSITE_CD As Global.System.Data.DataColumn
        
        Private columnDEP_FROM As Global.System.Data.DataColumn
        
        Private columnDEP_TO As Global.System.Data.DataColumn
        
        Private columnPRICE_FROM As Global.System.Data.DataColumn
        
        Private columnPRICE_TO As Global.System.Data.DataColumn
        
        Private columnOF_DAY_FROM As Global.System.Data.DataColumn
        
        Private columnOF_DAY_TO As Global.System.Data.DataColumn
        
        Private columnFARE_KBN As Global.System.Data.DataColumn
        
        Private columnKBN As Global.System.Data.DataColumn
        
        Private columnCOMMENT As Global.System.Data.DataColumn
        
        Private columnRATE_PRICE_KBN As Global.System.Data.DataColumn
        
        Private columnRATE_PRICE As Global.System.Data.DataColumn
        
        Private columnDEPOSIT_LIMIT_KBN As Global.System.Data.DataColumn
        
        Private columnREPORT_MONEY_LIMIT_DATE As Global.System.Data.DataColumn
        
        Private columnRECEIPT_LIMIT_KBN As Global.System.Data.DataColumn
        
        Private columnRECEIPT_LIMIT_DATE As Global.System.Data.DataColumn
        
        Private columnPRIORITY_RANK As Global.System.Data.DataColumn
        
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_RT_CD As Global.System.Data.DataColumn
        
        Private columnEDIT_EMP_CD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The table name is set before InitClass. It must stay exactly
        ''' "M102_RT_PACKAGE_REPORT_MONEY", because the DataSet's InitVars and both XML read paths
        ''' look the table up by that literal.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M102_RT_PACKAGE_REPORT_MONEY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used when rebuilding from a schema-only source. It creates no columns, so the caller has
        ''' to merge columns in and then call InitVars. It dereferences table.DataSet, so the source
        ''' table must belong to a DataSet.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value. Otherwise the new table keeps inheriting the setting
            ' from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString culture names rather than as objects. Two
            ' CultureInfo instances for the same culture therefore count as equal.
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
        ''' The base constructor restores the columns and rows from the serialization info. InitVars
        ''' then binds the cached column fields to those restored columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each of the 22 column properties returns its cached field. They serve the typed row
        ''' properties and callers that need the DataColumn itself, for example to build a filter or
        ''' check MaxLength.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SITE_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRICE_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRICE_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OF_DAY_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOF_DAY_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OF_DAY_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOF_DAY_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FARE_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFARE_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RATE_PRICE_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE_PRICE_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RATE_PRICEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRATE_PRICE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPOSIT_LIMIT_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPOSIT_LIMIT_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REPORT_MONEY_LIMIT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPORT_MONEY_LIMIT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECEIPT_LIMIT_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECEIPT_LIMIT_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECEIPT_LIMIT_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECEIPT_LIMIT_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PRIORITY_RANKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPRIORITY_RANK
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
        Public ReadOnly Property EDIT_RT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_RT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_EMP_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_EMP_CD
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the same number as Rows.Count. That count includes rows marked Deleted that have
        ''' not yet been accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Indexes into Rows and casts the result to the typed row. An index outside 0 to Count-1
        ''' makes the Rows indexer throw, not return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M102_RT_PACKAGE_REPORT_MONEYRow
            Get
                Return CType(Me.Rows(index),M102_RT_PACKAGE_REPORT_MONEYRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On overrides below, always after the base
        ''' DataTable has raised its untyped counterpart.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M102_RT_PACKAGE_REPORT_MONEYRowChanging As M102_RT_PACKAGE_REPORT_MONEYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M102_RT_PACKAGE_REPORT_MONEYRowChanged As M102_RT_PACKAGE_REPORT_MONEYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M102_RT_PACKAGE_REPORT_MONEYRowDeleting As M102_RT_PACKAGE_REPORT_MONEYRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M102_RT_PACKAGE_REPORT_MONEYRowDeleted As M102_RT_PACKAGE_REPORT_MONEYRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row the caller has already filled. The row should come from
        ''' NewM102_RT_PACKAGE_REPORT_MONEYRow. Rows.Add checks the key constraint and the MaxLength
        ''' limits, and throws instead of adding on a violation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM102_RT_PACKAGE_REPORT_MONEYRow(ByVal row As M102_RT_PACKAGE_REPORT_MONEYRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds, fills and adds a row in one call. Every parameter is required, and the
        ''' value-type parameters cannot carry DBNull. Rows that need null dates, prices or ranks
        ''' must instead be built with NewM102_RT_PACKAGE_REPORT_MONEYRow, filled, and passed to the
        ''' other overload.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM102_RT_PACKAGE_REPORT_MONEYRow(ByVal RT_CD As String, ByVal SEQ As Integer, ByVal SITE_CD As String, ByVal DEP_FROM As Date, ByVal DEP_TO As Date, ByVal PRICE_FROM As Integer, ByVal PRICE_TO As Integer, ByVal OF_DAY_FROM As Integer, ByVal OF_DAY_TO As Integer, ByVal FARE_KBN As String, ByVal KBN As String, ByVal COMMENT As String, ByVal RATE_PRICE_KBN As String, ByVal RATE_PRICE As Decimal, ByVal DEPOSIT_LIMIT_KBN As String, ByVal REPORT_MONEY_LIMIT_DATE As Integer, ByVal RECEIPT_LIMIT_KBN As String, ByVal RECEIPT_LIMIT_DATE As Integer, ByVal PRIORITY_RANK As Integer, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String) As M102_RT_PACKAGE_REPORT_MONEYRow
            Dim rowM102_RT_PACKAGE_REPORT_MONEYRow As M102_RT_PACKAGE_REPORT_MONEYRow = CType(Me.NewRow,M102_RT_PACKAGE_REPORT_MONEYRow)
            ' ItemArray assigns by position, so this array must follow the column order in
            ' InitClass. For example, SEQ is the second entry and lands in column index 1.
            ' Reordering the columns without changing this array would put values into the wrong
            ' columns.
            Dim columnValuesArray() As Object = New Object() {RT_CD, SEQ, SITE_CD, DEP_FROM, DEP_TO, PRICE_FROM, PRICE_TO, OF_DAY_FROM, OF_DAY_TO, FARE_KBN, KBN, COMMENT, RATE_PRICE_KBN, RATE_PRICE, DEPOSIT_LIMIT_KBN, REPORT_MONEY_LIMIT_DATE, RECEIPT_LIMIT_KBN, RECEIPT_LIMIT_DATE, PRIORITY_RANK, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
            rowM102_RT_PACKAGE_REPORT_MONEYRow.ItemArray = columnValuesArray
            ' Constraint checks happen here. A second row with the same RT_CD and SEQ pair, or an
            ' RT_CD longer than 20 characters, makes Rows.Add throw. The row built above is then
            ' not part of the table.
            Me.Rows.Add(rowM102_RT_PACKAGE_REPORT_MONEYRow)
            Return rowM102_RT_PACKAGE_REPORT_MONEYRow
        End Function
        
        ''' <summary>
        ''' Looks a row up by the composite primary key that InitClass defines. The key values must
        ''' come in RT_CD then SEQ order. If no row matches, Nothing is returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDSEQ(ByVal RT_CD As String, ByVal SEQ As Integer) As M102_RT_PACKAGE_REPORT_MONEYRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, SEQ}),M102_RT_PACKAGE_REPORT_MONEYRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the underlying Rows. Items come back as Object, so a For Each with a typed
        ''' row variable relies on every row in this table being the typed row class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' After the base Clone copies the schema into a new typed table, InitVars binds that
        ''' table's column fields to its own columns, not to this table's.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M102_RT_PACKAGE_REPORT_MONEYDataTable = CType(MyBase.Clone,M102_RT_PACKAGE_REPORT_MONEYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base DataTable calls this when cloning or copying. Returning the typed class keeps
        ''' copies typed, so later casts to this table class succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M102_RT_PACKAGE_REPORT_MONEYDataTable()
        End Function
        
        ''' <summary>
        ''' Looks up each column by its literal name. A renamed or missing column leaves its field
        ''' Nothing, and the matching row property and column property then fail or return Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnSITE_CD = MyBase.Columns("SITE_CD")
            Me.columnDEP_FROM = MyBase.Columns("DEP_FROM")
            Me.columnDEP_TO = MyBase.Columns("DEP_TO")
            Me.columnPRICE_FROM = MyBase.Columns("PRICE_FROM")
            Me.columnPRICE_TO = MyBase.Columns("PRICE_TO")
            Me.columnOF_DAY_FROM = MyBase.Columns("OF_DAY_FROM")
            Me.columnOF_DAY_TO = MyBase.Columns("OF_DAY_TO")
            Me.columnFARE_KBN = MyBase.Columns("FARE_KBN")
            Me.columnKBN = MyBase.Columns("KBN")
            Me.columnCOMMENT = MyBase.Columns("COMMENT")
            Me.columnRATE_PRICE_KBN = MyBase.Columns("RATE_PRICE_KBN")
            Me.columnRATE_PRICE = MyBase.Columns("RATE_PRICE")
            Me.columnDEPOSIT_LIMIT_KBN = MyBase.Columns("DEPOSIT_LIMIT_KBN")
            Me.columnREPORT_MONEY_LIMIT_DATE = MyBase.Columns("REPORT_MONEY_LIMIT_DATE")
            Me.columnRECEIPT_LIMIT_KBN = MyBase.Columns("RECEIPT_LIMIT_KBN")
            Me.columnRECEIPT_LIMIT_DATE = MyBase.Columns("RECEIPT_LIMIT_DATE")
            Me.columnPRIORITY_RANK = MyBase.Columns("PRIORITY_RANK")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
        End Sub
        
        ''' <summary>
        ''' Creates the 22 columns in a fixed order. AddM102_RT_PACKAGE_REPORT_MONEYRow relies on
        ''' that order, and the primary key, null rules and string length limits are applied once
        ''' every column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element makes each column serialize as a child element of the row in
            ' XML, not as an attribute.
            Me.columnRT_CD = New Global.System.Data.DataColumn("RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnSITE_CD = New Global.System.Data.DataColumn("SITE_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE_CD)
            Me.columnDEP_FROM = New Global.System.Data.DataColumn("DEP_FROM", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_FROM)
            Me.columnDEP_TO = New Global.System.Data.DataColumn("DEP_TO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_TO)
            Me.columnPRICE_FROM = New Global.System.Data.DataColumn("PRICE_FROM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_FROM)
            Me.columnPRICE_TO = New Global.System.Data.DataColumn("PRICE_TO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRICE_TO)
            Me.columnOF_DAY_FROM = New Global.System.Data.DataColumn("OF_DAY_FROM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOF_DAY_FROM)
            Me.columnOF_DAY_TO = New Global.System.Data.DataColumn("OF_DAY_TO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOF_DAY_TO)
            Me.columnFARE_KBN = New Global.System.Data.DataColumn("FARE_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFARE_KBN)
            Me.columnKBN = New Global.System.Data.DataColumn("KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKBN)
            Me.columnCOMMENT = New Global.System.Data.DataColumn("COMMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMENT)
            Me.columnRATE_PRICE_KBN = New Global.System.Data.DataColumn("RATE_PRICE_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE_PRICE_KBN)
            Me.columnRATE_PRICE = New Global.System.Data.DataColumn("RATE_PRICE", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRATE_PRICE)
            Me.columnDEPOSIT_LIMIT_KBN = New Global.System.Data.DataColumn("DEPOSIT_LIMIT_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPOSIT_LIMIT_KBN)
            Me.columnREPORT_MONEY_LIMIT_DATE = New Global.System.Data.DataColumn("REPORT_MONEY_LIMIT_DATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPORT_MONEY_LIMIT_DATE)
            Me.columnRECEIPT_LIMIT_KBN = New Global.System.Data.DataColumn("RECEIPT_LIMIT_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECEIPT_LIMIT_KBN)
            Me.columnRECEIPT_LIMIT_DATE = New Global.System.Data.DataColumn("RECEIPT_LIMIT_DATE", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECEIPT_LIMIT_DATE)
            Me.columnPRIORITY_RANK = New Global.System.Data.DataColumn("PRIORITY_RANK", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRIORITY_RANK)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New Global.System.Data.DataColumn("EDIT_RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New Global.System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            ' The last argument, True, makes the constraint the table's primary key over RT_CD and
            ' SEQ together. FindByRT_CDSEQ depends on this key. The same RT_CD may repeat as long
            ' as SEQ differs.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRT_CD, Me.columnSEQ}, true))
            ' Only the two key columns reject DBNull. Every other column may hold DBNull, which is
            ' why only the other columns have Is…Null and Set…Null methods on the row class.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength applies to string columns. A 21-character RT_CD is rejected when assigned
            ' or added, while a 20-character one is accepted.
            Me.columnRT_CD.MaxLength = 20
            Me.columnSEQ.AllowDBNull = false
            Me.columnSITE_CD.MaxLength = 20
            Me.columnFARE_KBN.MaxLength = 2
            ' KBN and COMMENT get a limit far larger than the 2- and 20-character limits on the
            ' other string columns, so in practice their length is unconstrained here.
            Me.columnKBN.MaxLength = 1073741823
            Me.columnCOMMENT.MaxLength = 1073741823
            Me.columnRATE_PRICE_KBN.MaxLength = 2
            Me.columnDEPOSIT_LIMIT_KBN.MaxLength = 2
            Me.columnRECEIPT_LIMIT_KBN.MaxLength = 2
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row in which every column starts as DBNull, because no column
        ''' defines a default value. RT_CD and SEQ must be set before adding it, or the not-null
        ''' rule rejects it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM102_RT_PACKAGE_REPORT_MONEYRow() As M102_RT_PACKAGE_REPORT_MONEYRow
            Return CType(Me.NewRow,M102_RT_PACKAGE_REPORT_MONEYRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this factory. Returning the typed row is what lets NewRow results
        ''' and Rows items be cast to M102_RT_PACKAGE_REPORT_MONEYRow throughout this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M102_RT_PACKAGE_REPORT_MONEYRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base table which row class it creates. This keeps internal row handling
        ''' consistent with NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M102_RT_PACKAGE_REPORT_MONEYRow)
        End Function
        
        ''' <summary>
        ''' The base call raises the untyped RowChanged first. The typed event then carries the same
        ''' row, cast to the typed class, together with its action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(  _
                    ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M102_RT_PACKAGE_REPORT_MONEYRowChanged(Me, New M102_RT_PACKAGE_REPORT_MONEYRowChangeEvent(CType(e.Row,M102_RT_PACKAGE_REPORT_MONEYRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowChanging. Its typed handlers run before the change is committed,
        ''' after the base's untyped handlers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(  _
                    ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M102_RT_PACKAGE_REPORT_MONEYRowChanging(Me, New M102_RT_PACKAGE_REPORT_MONEYRowChangeEvent(CType(e.Row,M102_RT_PACKAGE_REPORT_MONEYRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleted. The row passed along is already marked Deleted, so reading
        ''' its current column values through the typed properties fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(  _
                    ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M102_RT_PACKAGE_REPORT_MONEYRowDeleted(Me, New M102_RT_PACKAGE_REPORT_MONEYRowChangeEvent(CType(e.Row,M102_RT_PACKAGE_REPORT_MONEYRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same pattern for RowDeleting. The row's values are still readable here because the
        ''' deletion has not yet taken effect.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(  _
                    ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M102_RT_PACKAGE_REPORT_MONEYRowDeleting(Me, New M102_RT_PACKAGE_REPORT_MONEYRowChangeEvent(CType(e.Row,M102_RT_PACKAGE_REPORT_MONEYRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once and does not leave it in the Deleted
        ''' state. Use row.Delete instead when the deletion has to be seen by later change tracking.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM102_RT_PACKAGE_REPORT_MONEYRow(ByVal row As M102_RT_PACKAGE_REPORT_MONEYRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table class, named in its XmlSchemaProviderAttribute. The
        ''' returned type accepts an optional inline XSD followed by a diffgram, and carries fixed
        ''' attributes that identify the DataSet namespace and the table type. The XSD is added to
        ''' the set with the same duplicate check as GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M102_RT_PACKAGE_REPORT_MONEY_DataSet = New M102_RT_PACKAGE_REPORT_MONEY_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first any element allows zero or more elements from the XSD namespace, which is
            ' where an inline schema would appear. Lax processing validates them only when a
            ' matching declaration is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second any element requires exactly one element from the diffgram namespace,
            ' which carries the row data with its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' Both attributes carry fixed values, so a document describing this table must state
            ' this DataSet's namespace and the literal table type name.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M102_RT_PACKAGE_REPORT_MONEYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The XSD produced is the whole DataSet's schema, since the table is described inside
            ' its DataSet. The comparison that follows avoids adding a byte-identical copy for the
            ' same namespace.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' Written once, then compared against each candidate that is rewritten into
                    ' s2, as in GetTypedDataSetSchema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A candidate of a different length is skipped. Equal-length candidates
                        ' are rewound and scanned byte by byte.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The scan stops at the first differing byte or at the end of s1. Two
                            ' identical 5-byte streams end with Position 5, which equals the
                            ' Length.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' A match returns the type without touching the set, so the existing
                            ' copy stays the only one.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, so both streams are always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No identical schema was found, so this one is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M102_RT_PACKAGE_REPORT_MONEYRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table this row belongs to, captured at construction. Every property reads its
        ''' DataColumn through this reference, so the column fields must already be bound when a row
        ''' is accessed.
        ''' </summary>
        Private tableM102_RT_PACKAGE_REPORT_MONEY As M102_RT_PACKAGE_REPORT_MONEYDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder. By the time the base
        ''' constructor returns, Table is set, and the cast to the typed table class succeeds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM102_RT_PACKAGE_REPORT_MONEY = CType(Me.Table,M102_RT_PACKAGE_REPORT_MONEYDataTable)
        End Sub
        
        ''' <summary>
        ''' RT_CD has no DBNull guard because the column rejects DBNull once the row is in the
        ''' table. On a fresh row from NewM102_RT_PACKAGE_REPORT_MONEYRow that has not been set, the
        ''' cast throws a plain InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SEQ behaves like RT_CD. It is part of the key and has no Null helpers. On an unset
        ''' detached row, reading it throws InvalidCastException instead of returning 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEQ() As Integer
            Get
                Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.SEQColumn),Integer)
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.SEQColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SITE_CD may be DBNull. The getter turns the cast failure into a StrongTypingException
        ''' whose Japanese message says the column's value is DBNull, so callers should check
        ''' IsSITE_CDNull first. Setting it to a string longer than 20 characters is rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SITE_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.SITE_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'SITE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.SITE_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DEP_FROM holds a Date and may be DBNull. Reading it while null raises
        ''' StrongTypingException, not a default date, so test IsDEP_FROMNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_FROM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_FROMColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'DEP_FROM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_FROMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DEP_TO works the same way as DEP_FROM. Nothing here checks that DEP_TO falls on or after
        ''' DEP_FROM, so any such rule must be enforced by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_TO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_TOColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'DEP_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRICE_FROM holds an Integer. A DBNull value surfaces as StrongTypingException on read,
        ''' never as 0, so a missing value and a zero value remain distinguishable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_FROM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_FROMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'PRICE_FROM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_FROMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRICE_TO is stored independently of PRICE_FROM. The table places no ordering rule
        ''' between the two, so a row may hold PRICE_TO below PRICE_FROM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRICE_TO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_TOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'PRICE_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OF_DAY_FROM holds an Integer and follows the same DBNull rule as the other nullable
        ''' properties. The setter boxes the value into the row, where the column's Integer type
        ''' applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OF_DAY_FROM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_FROMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'OF_DAY_FROM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_FROMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' OF_DAY_TO pairs with OF_DAY_FROM but is validated separately. Either one may be null
        ''' while the other is set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OF_DAY_TO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_TOColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'OF_DAY_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' FARE_KBN is limited to 2 characters by its column, so assigning a 3-character string
        ''' throws. Reading a DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARE_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.FARE_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'FARE_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.FARE_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' KBN has a very large MaxLength, so in practice only null values make its getter throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' COMMENT has the same large length limit as KBN. Check IsCOMMENTNull before reading,
        ''' because an empty comment and a missing one are different states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.COMMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'COMMENT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.COMMENTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RATE_PRICE_KBN is a nullable 2-character string column. The getter wraps the DBNull cast
        ''' failure in StrongTypingException, like the other optional columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RATE_PRICE_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICE_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'RATE_PRICE_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICE_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RATE_PRICE is the only Decimal column, so values are kept without the rounding that a
        ''' floating-point type would introduce. Reading a DBNull raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RATE_PRICE() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'RATE_PRICE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DEPOSIT_LIMIT_KBN is a nullable 2-character column. A value that is too long is rejected
        ''' when set, and a null one throws when read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPOSIT_LIMIT_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEPOSIT_LIMIT_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'DEPOSIT_LIMIT_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEPOSIT_LIMIT_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' REPORT_MONEY_LIMIT_DATE is stored as an Integer, not a Date, so no date conversion
        ''' happens here. Reading a null value throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REPORT_MONEY_LIMIT_DATE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.REPORT_MONEY_LIMIT_DATEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'REPORT_MONEY_LIMIT_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.REPORT_MONEY_LIMIT_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RECEIPT_LIMIT_KBN is a nullable 2-character column with the same read and write rules as
        ''' DEPOSIT_LIMIT_KBN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECEIPT_LIMIT_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'RECEIPT_LIMIT_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' RECEIPT_LIMIT_DATE is also stored as an Integer. Callers must check
        ''' IsRECEIPT_LIMIT_DATENull, because reading a null value throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECEIPT_LIMIT_DATE() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_DATEColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'RECEIPT_LIMIT_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PRIORITY_RANK holds an Integer. Nothing in this class sorts or ranks rows by it, and a
        ''' null rank must be detected with IsPRIORITY_RANKNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PRIORITY_RANK() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRIORITY_RANKColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'PRIORITY_RANK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRIORITY_RANKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EDIT_TIME holds a Date. The class never fills it automatically, so it stays DBNull
        ''' unless the caller sets it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EDIT_RT_CD is a separate nullable column limited to 20 characters. It is not tied to the
        ''' RT_CD key, and changing it does not affect lookups.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_RT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EDIT_EMP_CD is a nullable string of at most 20 characters. Like every nullable getter,
        ''' it wraps the DBNull cast failure in StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_EMP_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M102_RT_PACKAGE_REPORT_MONEY' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Is…Null function returns True when the column holds DBNull. It is the check to make
        ''' before calling the matching property getter, which would otherwise throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSITE_CDNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.SITE_CDColumn)
        End Function
        
        ''' <summary>
        ''' Each Set…Null method stores DBNull in its column. Only the nullable columns have one,
        ''' because setting RT_CD or SEQ to DBNull is rejected by AllowDBNull False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSITE_CDNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.SITE_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DEP_FROM is DBNull. Guard reads of the DEP_FROM property with this check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_FROMColumn)
        End Function
        
        ''' <summary>
        ''' Clears DEP_FROM to DBNull. This is the only way to clear a Date value, since the typed
        ''' property cannot accept Nothing as null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_FROMNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DEP_TO is DBNull, so the DEP_TO getter would throw.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_TONull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_TOColumn)
        End Function
        
        ''' <summary>
        ''' Clears DEP_TO. Assigning Nothing to the Date property would store a default date instead
        ''' of DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_TONull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEP_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when PRICE_FROM is DBNull, which is a separate state from a stored value of 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_FROMColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRICE_FROM. Writing 0 through the property would store a value rather than a
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_FROMNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when PRICE_TO is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRICE_TONull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_TOColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in PRICE_TO without touching PRICE_FROM.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRICE_TONull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRICE_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when OF_DAY_FROM is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOF_DAY_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_FROMColumn)
        End Function
        
        ''' <summary>
        ''' Clears OF_DAY_FROM to DBNull. The Integer property has no way to express a missing
        ''' value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOF_DAY_FROMNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_FROMColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when OF_DAY_TO is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOF_DAY_TONull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_TOColumn)
        End Function
        
        ''' <summary>
        ''' Clears OF_DAY_TO to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOF_DAY_TONull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.OF_DAY_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when FARE_KBN is DBNull. An empty string is not DBNull, so this returns False for
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFARE_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.FARE_KBNColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in FARE_KBN, which is distinct from setting it to an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFARE_KBNNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.FARE_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when KBN is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsKBNNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.KBNColumn)
        End Function
        
        ''' <summary>
        ''' Clears KBN to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetKBNNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when COMMENT is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMMENTNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.COMMENTColumn)
        End Function
        
        ''' <summary>
        ''' Clears COMMENT to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMMENTNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.COMMENTColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when RATE_PRICE_KBN is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRATE_PRICE_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICE_KBNColumn)
        End Function
        
        ''' <summary>
        ''' Clears RATE_PRICE_KBN to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRATE_PRICE_KBNNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICE_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when RATE_PRICE is DBNull, which is a separate state from a stored 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRATE_PRICENull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICEColumn)
        End Function
        
        ''' <summary>
        ''' Clears RATE_PRICE. Writing 0 through the Decimal property would record a value, not a
        ''' null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRATE_PRICENull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RATE_PRICEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DEPOSIT_LIMIT_KBN is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPOSIT_LIMIT_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEPOSIT_LIMIT_KBNColumn)
        End Function
        
        ''' <summary>
        ''' Clears DEPOSIT_LIMIT_KBN to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPOSIT_LIMIT_KBNNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.DEPOSIT_LIMIT_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when REPORT_MONEY_LIMIT_DATE is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREPORT_MONEY_LIMIT_DATENull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.REPORT_MONEY_LIMIT_DATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears REPORT_MONEY_LIMIT_DATE to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREPORT_MONEY_LIMIT_DATENull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.REPORT_MONEY_LIMIT_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when RECEIPT_LIMIT_KBN is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECEIPT_LIMIT_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_KBNColumn)
        End Function
        
        ''' <summary>
        ''' Clears RECEIPT_LIMIT_KBN to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECEIPT_LIMIT_KBNNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when RECEIPT_LIMIT_DATE is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECEIPT_LIMIT_DATENull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_DATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears RECEIPT_LIMIT_DATE to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECEIPT_LIMIT_DATENull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.RECEIPT_LIMIT_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when PRIORITY_RANK is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPRIORITY_RANKNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRIORITY_RANKColumn)
        End Function
        
        ''' <summary>
        ''' Clears PRIORITY_RANK to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPRIORITY_RANKNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.PRIORITY_RANKColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when EDIT_TIME is DBNull, which is the state of every new row until EDIT_TIME is
        ''' set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears EDIT_TIME to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when EDIT_RT_CD is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_RT_CDColumn)
        End Function
        
        ''' <summary>
        ''' Clears EDIT_RT_CD to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_RT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when EDIT_EMP_CD is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_EMP_CDColumn)
        End Function
        
        ''' <summary>
        ''' Clears EDIT_EMP_CD to DBNull. It is the last of the Set…Null helpers, one for each of
        ''' the 20 nullable columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM102_RT_PACKAGE_REPORT_MONEY.EDIT_EMP_CDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M102_RT_PACKAGE_REPORT_MONEYRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, already cast to the typed row class by the table's On
        ''' overrides before this object is built.
        ''' </summary>
        Private eventRow As M102_RT_PACKAGE_REPORT_MONEYRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, for example Add, Change or
        ''' Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores the row and action as given. The table's On overrides build a new instance for
        ''' each typed event they raise.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M102_RT_PACKAGE_REPORT_MONEYRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row. For a RowDeleted event the row is already marked Deleted, so its
        ''' current values cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M102_RT_PACKAGE_REPORT_MONEYRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Returns the stored DataRowAction. Handlers can branch on it, since one delegate type
        ''' serves all four row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
