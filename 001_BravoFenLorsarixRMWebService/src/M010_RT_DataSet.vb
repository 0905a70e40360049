Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Typed DataSet holding the M010_RT table. Each row is one client record keyed by RT_CD. The
''' class can rebuild itself from XML that carries its own schema and from binary serialization,
''' so the typed table field must be rebound after every path that replaces the Tables
''' collection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M010_RT_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M010_RT_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference into MyBase.Tables. It goes stale whenever the collection is
    ''' rebuilt, and InitVars is what brings it back in line.
    ''' </summary>
    Private tableM010_RT As M010_RTDataTable
    
    ''' <summary>
    ''' IncludeSchema by default, so every XML or binary copy carries the schema and a reader
    ''' can rebuild the table without knowing the typed class in advance.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Default constructor. Callers get an empty M010_RT table here. GetTypedDataSetSchema and
    ''' GetTypedTableSchema also call it, only to read the schema and namespace. The field
    ''' initializer and InitClass both leave SchemaSerializationMode at IncludeSchema, and InitClass
    ''' turns EnforceConstraints on, so a new instance rejects a duplicate or missing RT_CD as soon
    ''' as a row is added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Builds the empty schema: one M010_RT table with 60 columns and a primary key on
        ' RT_CD.
        MyBase.New
        ' BeginInit puts the DataSet into its initializing state, and the matching EndInit is the
        ' last statement of this constructor.
        Me.BeginInit
        ' InitClass sits inside BeginInit/EndInit, so the table and its constraint are added
        ' as one initialization step rather than one change at a time.
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. It reacts to
        ' removals only, so the initial Add would not have triggered it anyway.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' One delegate instance is attached to both collections, so the same SchemaChanged method
        ' sees removals from Tables and from Relations.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' InitClass defines no relations, so this subscription only matters if a caller or a Merge
        ' adds a relation and later removes it.
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' EndInit completes the initialization started above. Before that point the DataSet is
        ' not fully usable.
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Deserialization constructor. It rebuilds schema and data from a SerializationInfo
    ''' written by either binary or XML-style serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base class from building the schema itself. Each branch
        ' below builds it, and InitClass is never called here.
        MyBase.New(info, context, false)
        ' In binary form the base constructor has already restored tables and rows. All that
        ' is left is to point the typed field at the restored table.
        If (Me.IsBinarySerialized(info, context) = true) Then
            ' False skips the table's own InitVars, because the table's deserialization
            ' constructor has already bound its column fields.
            Me.InitVars(false)
            ' This branch returns early, so it needs its own copy of the handler wiring that the
            ' XML path performs at the end of the constructor.
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            ' The handler is attached after InitVars has bound the restored table, so the typed
            ' field and the subscription start out consistent.
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Early return. The XmlSchema and GetSerializationData steps below would load the
            ' schema and rows a second time.
            Return
        End If
        ' The schema arrives as XML text under the key "XmlSchema". The rows are read later by
        ' GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' With IncludeSchema the table layout is taken from the received schema, not from
        ' InitClass. Columns, lengths and keys are whatever that schema declares.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' The schema is parsed into a plain DataSet first, so its table can be copied into
            ' a typed M010_RTDataTable instead of a plain DataTable.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' A malformed schema string throws here, while only the scratch DataSet has been
            ' touched. This instance still has no tables at that point, because the base
            ' constructor was told not to build a schema.
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the received schema has no M010_RT table, nothing typed is added and the
            ' M010_RT property ends up returning Nothing.
            If (Not (ds.Tables("M010_RT")) Is Nothing) Then
                ' The typed table has to be in place before Merge. Otherwise Merge would add
                ' the incoming table as a plain DataTable, and the cast in InitVars would
                ' fail.
                MyBase.Tables.Add(New M010_RTDataTable(ds.Tables("M010_RT")))
            End If
            ' DataSet-level settings are copied before Merge, so the merge runs under the
            ' incoming CaseSensitive, Locale and EnforceConstraints values.
            Me.DataSetName = ds.DataSetName
            ' Prefix and Namespace decide the element names that later WriteXml calls produce, so
            ' copying them keeps a round trip under the sender's names.
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            ' Locale governs culture-sensitive string comparison in this DataSet, and that
            ' includes the comparison of RT_CD values when keys are checked.
            Me.Locale = ds.Locale
            ' CaseSensitive decides whether two RT_CD values that differ only in letter case count
            ' as the same key. The incoming value is in force before any row arrives.
            Me.CaseSensitive = ds.CaseSensitive
            ' When the incoming value is False, the rows merged below are not checked against the
            ' RT_CD key or the not-null rule until constraints are switched on again.
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add fills in the columns that the copy constructor left out.
            ' The typed table therefore ends up with the incoming column set and order.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Rebinds the typed table and every column field after Merge has created the
            ' columns. Any column missing from the incoming schema leaves its field Nothing.
            Me.InitVars
        Else
            ' Without IncludeSchema the schema text is read straight into this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists. Reversing these steps would leave
        ' nowhere to put the data.
        Me.GetSerializationData(info, context)
        ' The handler is attached last, so the table setup above cannot trigger SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' From this point on, a removal from either collection makes SchemaChanged rebind the
        ' typed field.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed entry point to the client table. It is Nothing after the table is removed, or when
    ''' a deserialized schema lacked it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M010_RT() As M010_RTDataTable
        Get
            ' The cached field is returned, not a fresh lookup in Tables, so the result is only as
            ' current as the last InitVars call. Right after a Reset, for example, it still points
            ' at the discarded table until InitVars runs.
            Return Me.tableM010_RT
        End Get
    End Property
    
    ''' <summary>
    ''' Kept in a local field, not in the base class, so Clone copies it over explicitly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            ' The base class reads this overridable property when it serializes, so the value held
            ' here decides whether a copy carries the schema.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any SchemaSerializationMode value is accepted. A copy serialized under ExcludeSchema
            ' is read back through the Else branch of the deserialization constructor, which reads
            ' the schema text straight into the instance.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadowed only to hide Tables from designer serialization. It returns the same collection
    ''' as MyBase.Tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' This is the base collection, so adding or removing through this property still
            ' raises the CollectionChanged event that SchemaChanged listens to.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed for the same reason as Tables. This DataSet defines no relations.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            ' InitClass adds nothing here, so the collection is empty unless a caller or a Merge
            ' adds relations.
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Called by the base class when it needs the typed schema built in place. It repeats the
    ''' default constructor's setup but attaches no SchemaChanged handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' BeginInit and EndInit bracket the table creation the same way as in the default
        ' constructor.
        Me.BeginInit
        ' InitClass creates a fresh M010_RTDataTable and stores it in tableM010_RT, so the typed
        ' field is bound again without a separate InitVars call.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema only, without rows. The typed field and the locally stored
    ''' serialization mode have to be restored on the copy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' MyBase.Clone copies the schema of every table into a new instance of this same class,
        ' which is why the CType to M010_RT_DataSet holds.
        Dim cln As M010_RT_DataSet = CType(MyBase.Clone,M010_RT_DataSet)
        ' The base Clone does not set the typed table field, so without this line the clone's
        ' M010_RT property would stay Nothing.
        cln.InitVars
        ' The base class does not know about the field behind this property, so the mode would
        ' otherwise fall back to the default.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        ' The clone owns separate table objects, so rows added to it do not show up in this
        ' instance.
        Return cln
    End Function
    
    ''' <summary>
    ''' Tables and relations are rebuilt by InitClass on construction, so the designer must not
    ''' persist them as well.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same designer rule as ShouldSerializeTables, applied to Relations, which InitClass leaves
    ''' empty.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this DataSet from XML, as happens when the web service response is deserialized
    ''' into this type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' The reader is checked for an inline schema. With one, the layout is rebuilt from
        ' that schema, the same way as in the deserialization constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the current tables and rows, so reading twice into the same instance
            ' does not mix old and new data. The typed field is stale from here until
            ' InitVars.
            Me.Reset
            ' A plain DataSet lets ReadXml create whatever tables the inline schema declares
            ' without running into the typed table's fixed layout.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Reads the inline schema and the data into a scratch DataSet, then copies them
            ' into the typed table below.
            ds.ReadXml(reader)
            ' When the XML has no M010_RT table, nothing typed is added and the M010_RT
            ' property returns Nothing afterwards.
            If (Not (ds.Tables("M010_RT")) Is Nothing) Then
                ' The typed copy goes in before Merge, so Merge fills this M010_RTDataTable with
                ' the incoming columns and rows instead of adding a plain DataTable.
                MyBase.Tables.Add(New M010_RTDataTable(ds.Tables("M010_RT")))
            End If
            ' These six settings are copied before Merge, in the same order as in the
            ' deserialization constructor, so the merged rows are compared under the incoming case
            ' and locale rules.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Rows arrive through Merge with preserveChanges false, so the incoming values and
            ' row states win.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Reset left the field pointing at a discarded table. This call binds it to the table
            ' just merged and rebinds every column field.
            Me.InitVars
        Else
            ' Without an inline schema the XML is read against the schema InitClass already
            ' built, and the typed field is then refreshed.
            Me.ReadXml(reader)
            ' Unlike the branch above, this one does not Reset first. Rows read here are added to
            ' any rows already present, and an RT_CD that already exists raises a constraint error
            ' while constraints are enforced.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's schema as an XmlSchema object for the XML type-provider methods
    ''' below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' WriteXmlSchema writes the schema as XML text into this stream, and XmlSchema.Read then
        ' parses it back into an object model.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' A Nothing encoding lets XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound after writing. Otherwise XmlSchema.Read would start at the end
        ' and find no content.
        stream.Position = 0
        ' With no validation handler passed, XmlSchema.Read throws on a schema error instead of
        ' reporting it to a callback.
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind: the typed table field plus every column field of the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Passing True also rebinds the table's column fields, which every typed row property
        ' reads through.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False only the table field is rebound. That is used when the table's
    ''' column fields are already bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The cast assumes any table named "M010_RT" is the typed class. When no such table
        ' exists the field becomes Nothing.
        Me.tableM010_RT = CType(MyBase.Tables("M010_RT"),M010_RTDataTable)
        ' In this class, False is passed only by the binary branch of the deserialization
        ' constructor. Every other caller uses the argument-less overload and so passes True.
        If (initTable = true) Then
            If (Not (Me.tableM010_RT) Is Nothing) Then
                ' The table's InitVars looks every column up by name, so the fields follow
                ' whatever columns the table holds at this moment.
                Me.tableM010_RT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Declares the fixed layout: names, namespace and the single client table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' This name is also the root element that WriteXml writes, matching the XmlRoot attribute
        ' on the class.
        Me.DataSetName = "M010_RT_DataSet"
        ' An empty Prefix means elements are written without a namespace prefix.
        Me.Prefix = ""
        ' The namespace becomes the schema's target namespace. Changing it changes the XML
        ' namespace this type reads and writes, and the type-provider methods look up schemas
        ' by it.
        Me.Namespace = "http://tempuri.org/M010_RT_DataSet.xsd"
        ' With constraints enforced, a second row with an existing RT_CD is rejected as soon
        ' as it is added.
        Me.EnforceConstraints = true
        ' The assignment goes through the overridden property, so the local field, not the base
        ' class, holds IncludeSchema.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor builds all 60 columns and the RT_CD key before the
        ' table joins the DataSet.
        Me.tableM010_RT = New M010_RTDataTable()
        ' The table's own Namespace is not set, so once it is added it follows the DataSet
        ' namespace assigned above.
        MyBase.Tables.Add(Me.tableM010_RT)
    End Sub
    
    ''' <summary>
    ''' Keeps the designer from persisting the M010_RT property, since InitClass recreates the
    ''' table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM010_RT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps the typed field valid after a table is removed from Tables or Relations.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. A table added later under the name "M010_RT" is not
        ' picked up until InitVars runs some other way.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            ' The argument-less overload is used here. After a relation is removed the column
            ' fields are rebound as well, and after the M010_RT table itself is removed the field
            ' becomes Nothing.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSchemaProvider hook for XML serialization of the whole DataSet. It registers the
    ''' DataSet schema in xs and returns a complex type that accepts any element from that
    ''' namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A complete instance, with its table and 60 columns, is built each time a serializer asks
        ' for this schema.
        Dim ds As M010_RT_DataSet = New M010_RT_DataSet()
        ' This complex type is what the XML serializer uses for the DataSet element. The same
        ' object is returned on both exit paths.
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The returned type accepts any content in the DataSet namespace. The element-level
        ' detail lives in dsSchema, which is added to xs below.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        ' Limiting the wildcard to the DataSet namespace keeps elements from other namespaces from
        ' matching it.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence with its single wildcard becomes the whole content model of the type.
        type.Particle = sequence
        ' Builds a throwaway instance just to get its schema. No data is involved.
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Several types can register schemas for the same namespace. The comparison below
        ' avoids adding a second copy of an identical schema.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds dsSchema once, while s2 is refilled for each candidate already registered
            ' in xs.
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' Both sides are written to byte streams so they can be compared by content,
                ' not by object identity.
                dsSchema.Write(s1)
                ' Each schema already in xs under the same target namespace is a candidate for
                ' a match.
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                ' Each pass writes one registered schema to s2 and compares it with s1. The first
                ' match ends the method.
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate so leftover bytes from a longer
                    ' earlier schema cannot affect the comparison.
                    s2.SetLength(0)
                    ' Both sides are produced by XmlSchema.Write, so they are compared in the same
                    ' textual form.
                    schema.Write(s2)
                    ' Streams of different lengths are treated as different schemas without
                    ' comparing bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        ' Example: two 12-byte streams that differ at the third byte end the loop
                        ' with s1.Position at 3, not 12. That candidate is skipped and the next
                        ' one is tried.
                        s2.Position = 0
                        
                        ' Compares byte by byte and stops at the first pair that differs or
                        ' when s1 is exhausted.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, and the existing schema is
                        ' reused instead of adding dsSchema.
                        If (s1.Position = s1.Length) Then
                            ' Returning here skips xs.Add, and the Finally block still closes both
                            ' streams.
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The memory streams are closed even when Write or the comparison throws.
                If (Not (s1) Is Nothing) Then
                    ' Closing releases the memory buffers on every exit path, including the early
                    ' Return above.
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace or no candidate matched.
        xs.Add(dsSchema)
        ' The same type object is returned whether dsSchema was added or an identical copy was
        ' found.
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The event args carry the row already cast
    ''' to M010_RTRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M010_RTRowChangeEventHandler(ByVal sender As Object, ByVal e As M010_RTRowChangeEvent)
    
    ''' <summary>
    ''' Typed table of client records. Column fields are cached for fast access and must be
    ''' rebound by InitVars whenever the underlying columns are replaced.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M010_RTDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column field references stay Nothing until InitClass or InitVars runs. A typed
        ''' property used before then has no column to index.
        ''' </summary>
        Private columnRT_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' Like the other column fields, this one is assigned by InitClass in the parameterless
        ''' constructor, and by InitVars after Clone, after binary deserialization and after a
        ''' DataSet-level rebind.
        ''' </summary>
        Private columnPARENT_RT_CD As System.Data.DataColumn
        
        Private columnRT_NM_JP As System.Data.DataColumn
        
        Private columnRT_NM_KANA As System.Data.DataColumn
        
        Private columnRT_NM_E As System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to ZIPCODE, a String column that InitClass caps at 7 characters.
        ''' </summary>
        Private columnZIPCODE As System.Data.DataColumn
        
        Private columnPREFECTURE As System.Data.DataColumn
        
        Private columnADDRESS1 As System.Data.DataColumn
        
        Private columnADDRESS2 As System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to LOSE_FLG, the only column among the first ten that is not a String.
        ''' </summary>
        Private columnLOSE_FLG As System.Data.DataColumn
        
        Private columnCLOSE_MONTH As System.Data.DataColumn
        
        Private columnTRVL_REG_NO As System.Data.DataColumn
        
        Private columnWEB_COLOR As System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to a String column capped at 20 characters, the same limit as RT_CD.
        ''' </summary>
        Private columnWEB_SERVICE_PASSWORD As System.Data.DataColumn
        
        Private columnDB_HOST As System.Data.DataColumn
        
        Private columnDB_INSTANCE As System.Data.DataColumn
        
        Private columnDB_ID As System.Data.DataColumn
        
        Private columnDB_PASSWORD As System.Data.DataColumn
        
        ''' <summary>
        ''' One of eight Boolean columns: LOSE_FLG, TICKET_FLG, HOTEL_FLG, LAND_FLG, OPERATOR_FLG,
        ''' OPTION_FLG, PORTAL_FLG and TOUR_FLG.
        ''' </summary>
        Private columnTICKET_FLG As System.Data.DataColumn
        
        Private columnHOTEL_FLG As System.Data.DataColumn
        
        Private columnLAND_FLG As System.Data.DataColumn
        
        Private columnOPERATOR_FLG As System.Data.DataColumn
        
        Private columnOPTION_FLG As System.Data.DataColumn
        
        ''' <summary>
        ''' The first of the seven Int32 columns. The others are TICKET_LIMIT_NUM, the three
        ''' GOODS_LIMIT columns, CHARGE_PRICE and DISCOUNT_PRICE.
        ''' </summary>
        Private columnUSER_LIMIT As System.Data.DataColumn
        
        Private columnUSER_KBN As System.Data.DataColumn
        
        Private columnTICKET_LIMIT_NUM As System.Data.DataColumn
        
        Private columnSMTP_SERVER As System.Data.DataColumn
        
        ''' <summary>
        ''' SMTP_PORT is a String column, not an Int32, so its limit is a character count set in
        ''' InitClass.
        ''' </summary>
        Private columnSMTP_PORT As System.Data.DataColumn
        
        Private columnSMTP_USER As System.Data.DataColumn
        
        Private columnSMTP_PASSWORD As System.Data.DataColumn
        
        Private columnLOGO_URL As System.Data.DataColumn
        
        Private columnHP_URL As System.Data.DataColumn
        
        Private columnPORTAL_FLG As System.Data.DataColumn
        
        Private columnSMART_PHONE_COLOR As System.Data.DataColumn
        
        Private columnBFM_PCC As System.Data.DataColumn
        
        Private columnAGGREGATE_DAY_KBN As System.Data.DataColumn
        
        Private columnTOUR_FLG As System.Data.DataColumn
        
        Private columnTOUR_GOODS_LIMIT As System.Data.DataColumn
        
        Private columnHOTEL_GOODS_LIMIT As System.Data.DataColumn
        
        Private columnOPTION_GOODS_LIMIT As System.Data.DataColumn
        
        Private columnGROUP_CD As System.Data.DataColumn
        
        Private columnSALES_CHARGE As System.Data.DataColumn
        
        Private columnSALES_CHARGE_MAIL As System.Data.DataColumn
        
        Private columnACCOUNT_CHARGE As System.Data.DataColumn
        
        Private columnACCOUNT_CHARGE_MAIL As System.Data.DataColumn
        
        Private columnSYS_CHARGE As System.Data.DataColumn
        
        Private columnSYS_CHARGE_MAIL As System.Data.DataColumn
        
        ''' <summary>
        ''' Int32 column. Its values are independent of DISCOUNT_PRICE, since nothing in the schema
        ''' relates the two.
        ''' </summary>
        Private columnCHARGE_PRICE As System.Data.DataColumn
        
        Private columnINV_REMARKS As System.Data.DataColumn
        
        Private columnDISCOUNT_ITEM As System.Data.DataColumn
        
        Private columnDISCOUNT_PRICE As System.Data.DataColumn
        
        Private columnINVOICE_COMMENT As System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to EDIT_TIME, the only DateTime column.
        ''' </summary>
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' Bound to TRVL_ADD_NO_2, the one String column that InitClass gives no MaxLength.
        ''' </summary>
        Private columnTRVL_ADD_NO_2 As System.Data.DataColumn
        
        Private columnDB_HOST_AIR As System.Data.DataColumn
        
        Private columnDB_INSTANCE_AIR As System.Data.DataColumn
        
        Private columnDB_ID_AIR As System.Data.DataColumn
        
        Private columnDB_PASSWORD_AIR As System.Data.DataColumn
        
        ''' <summary>
        ''' The last field. Its column is the 60th, at index 59.
        ''' </summary>
        Private columnBUSINESS_CATEGORY_KBN As System.Data.DataColumn
        
        ''' <summary>
        ''' Standalone constructor. It builds all 60 columns and the RT_CD primary key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The DataSet's InitVars finds the table by this exact name, so a different name would
            ' leave the M010_RT property Nothing.
            Me.TableName = "M010_RT"
            Me.BeginInit
            ' InitClass sits inside BeginInit/EndInit so the columns and constraint are set up
            ' as one initialization step.
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copy constructor used when a schema is read. It copies only table-level settings. No
        ''' columns are created here: Merge adds them afterwards. Precondition: table must
        ''' belong to a DataSet.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            ' Callers pass a table they found under the name M010_RT, so the DataSet's later
            ' InitVars lookup finds this copy.
            Me.TableName = table.TableName
            ' A setting is copied only where the source table differs from its DataSet.
            ' Otherwise the value keeps following the owning DataSet.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                ' Set only when it differs, so an unset value keeps following the owning DataSet's
                ' CaseSensitive.
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by name, so two CultureInfo objects for the same culture
            ' count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                ' Same pattern as CaseSensitive, with the comparison made on culture names.
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                ' An unset Namespace inherits the DataSet's namespace once this table is added.
                Me.Namespace = table.Namespace
            End If
            ' Unlike the three settings above, Prefix is copied without a comparison.
            Me.Prefix = table.Prefix
            ' Carries over the preallocated row capacity of the source table.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor. The base class restores columns and rows, and
        ''' InitVars then binds the cached fields to those restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' InitClass does not run on this path, so without this call every column field would
            ' stay Nothing.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached DataColumn, which is Nothing if the column
        ''' was missing from a deserialized schema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARENT_RT_CDColumn() As System.Data.DataColumn
            Get
                ' Exposing the DataColumn lets callers read row(table.PARENT_RT_CDColumn)
                ' directly. That returns DBNull as an Object instead of throwing the way the typed
                ' property does.
                Return Me.columnPARENT_RT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_NM_JPColumn() As System.Data.DataColumn
            Get
                Return Me.columnRT_NM_JP
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_NM_KANAColumn() As System.Data.DataColumn
            Get
                Return Me.columnRT_NM_KANA
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_NM_EColumn() As System.Data.DataColumn
            Get
                Return Me.columnRT_NM_E
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZIPCODEColumn() As System.Data.DataColumn
            Get
                Return Me.columnZIPCODE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PREFECTUREColumn() As System.Data.DataColumn
            Get
                Return Me.columnPREFECTURE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS1Column() As System.Data.DataColumn
            Get
                Return Me.columnADDRESS1
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS2Column() As System.Data.DataColumn
            Get
                Return Me.columnADDRESS2
            End Get
        End Property
        
        ''' <summary>
        ''' The column holds Boolean values or DBNull. Through this accessor, a DataView or Select
        ''' filter can test it without the typed getter's exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOSE_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnLOSE_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLOSE_MONTHColumn() As System.Data.DataColumn
            Get
                Return Me.columnCLOSE_MONTH
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRVL_REG_NOColumn() As System.Data.DataColumn
            Get
                Return Me.columnTRVL_REG_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_COLORColumn() As System.Data.DataColumn
            Get
                Return Me.columnWEB_COLOR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WEB_SERVICE_PASSWORDColumn() As System.Data.DataColumn
            Get
                Return Me.columnWEB_SERVICE_PASSWORD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_HOSTColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_HOST
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_INSTANCEColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_INSTANCE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_PASSWORDColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_PASSWORD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TICKET_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnTICKET_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HOTEL_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnHOTEL_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAND_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnLAND_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OPERATOR_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnOPERATOR_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OPTION_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnOPTION_FLG
            End Get
        End Property
        
        ''' <summary>
        ''' With the column object, Compute or a filter expression can work on the Int32 values
        ''' directly, and DBNull rows are treated by those expression rules rather than by the typed
        ''' getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USER_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnUSER_LIMIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USER_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnUSER_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TICKET_LIMIT_NUMColumn() As System.Data.DataColumn
            Get
                Return Me.columnTICKET_LIMIT_NUM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMTP_SERVERColumn() As System.Data.DataColumn
            Get
                Return Me.columnSMTP_SERVER
            End Get
        End Property
        
        ''' <summary>
        ''' This is a String column, so filter expressions on it compare text. For example, "80"
        ''' sorts after "443" because '8' comes after '4'.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMTP_PORTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSMTP_PORT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMTP_USERColumn() As System.Data.DataColumn
            Get
                Return Me.columnSMTP_USER
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMTP_PASSWORDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSMTP_PASSWORD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LOGO_URLColumn() As System.Data.DataColumn
            Get
                Return Me.columnLOGO_URL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HP_URLColumn() As System.Data.DataColumn
            Get
                Return Me.columnHP_URL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PORTAL_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnPORTAL_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMART_PHONE_COLORColumn() As System.Data.DataColumn
            Get
                Return Me.columnSMART_PHONE_COLOR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BFM_PCCColumn() As System.Data.DataColumn
            Get
                Return Me.columnBFM_PCC
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AGGREGATE_DAY_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnAGGREGATE_DAY_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOUR_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnTOUR_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOUR_GOODS_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnTOUR_GOODS_LIMIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HOTEL_GOODS_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnHOTEL_GOODS_LIMIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OPTION_GOODS_LIMITColumn() As System.Data.DataColumn
            Get
                Return Me.columnOPTION_GOODS_LIMIT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GROUP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnGROUP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_CHARGEColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALES_CHARGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_CHARGE_MAILColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALES_CHARGE_MAIL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_CHARGEColumn() As System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_CHARGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_CHARGE_MAILColumn() As System.Data.DataColumn
            Get
                Return Me.columnACCOUNT_CHARGE_MAIL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SYS_CHARGEColumn() As System.Data.DataColumn
            Get
                Return Me.columnSYS_CHARGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SYS_CHARGE_MAILColumn() As System.Data.DataColumn
            Get
                Return Me.columnSYS_CHARGE_MAIL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CHARGE_PRICEColumn() As System.Data.DataColumn
            Get
                Return Me.columnCHARGE_PRICE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INV_REMARKSColumn() As System.Data.DataColumn
            Get
                Return Me.columnINV_REMARKS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_ITEMColumn() As System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_ITEM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISCOUNT_PRICEColumn() As System.Data.DataColumn
            Get
                Return Me.columnDISCOUNT_PRICE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_COMMENTColumn() As System.Data.DataColumn
            Get
                Return Me.columnINVOICE_COMMENT
            End Get
        End Property
        
        ''' <summary>
        ''' row(EDIT_TIMEColumn) returns a boxed Date or DBNull, which avoids the typed getter's
        ''' exception for unset values.
        ''' </summary>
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
        ''' The returned column keeps MaxLength at its default of -1, because InitClass sets no
        ''' limit for it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRVL_ADD_NO_2Column() As System.Data.DataColumn
            Get
                Return Me.columnTRVL_ADD_NO_2
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_HOST_AIRColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_HOST_AIR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_INSTANCE_AIRColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_INSTANCE_AIR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_ID_AIRColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_ID_AIR
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DB_PASSWORD_AIRColumn() As System.Data.DataColumn
            Get
                Return Me.columnDB_PASSWORD_AIR
            End Get
        End Property
        
        ''' <summary>
        ''' The last of the 60 accessors. Like the others, it returns Nothing when a received schema
        ''' lacked this column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BUSINESS_CATEGORY_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnBUSINESS_CATEGORY_KBN
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every row in Rows, including rows marked Deleted that have not yet been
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
        ''' Positional access. An index outside 0 to Count - 1 throws IndexOutOfRangeException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M010_RTRow
            Get
                ' The index is a position in Rows. It shifts when rows are removed with
                ' RemoveM010_RTRow, while rows marked Deleted keep their positions until
                ' AcceptChanges.
                Return CType(Me.Rows(index),M010_RTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event. In ADO.NET an exception thrown from a
        ''' RowChanging handler aborts the pending change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M010_RTRowChanging As M010_RTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the base RowChanged event for every DataRowAction the base class reports,
        ''' such as Add, Change or Commit. The Action property tells them apart.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M010_RTRowChanged As M010_RTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised before a row is marked Deleted. The row's values can still be read at this
        ''' point.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M010_RTRowDeleting As M010_RTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the base RowDeleted event. For a row that existed at the last
        ''' AcceptChanges, handlers can still read values through DataRowVersion.Original.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M010_RTRowDeleted As M010_RTRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row created by NewM010_RTRow. A row that already belongs to a table, or an
        ''' RT_CD that is Nothing or already present, is rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM010_RTRow(ByVal row As M010_RTRow)
            ' Rows.Add runs the key, not-null and length checks and raises RowChanging and
            ' RowChanged with Action Add. When a check fails, the row stays detached.
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Convenience overload that builds and adds a row in one call. Boolean, Integer and
        ''' Date parameters cannot carry DBNull, so to add a row with null flags or numbers use
        ''' NewM010_RTRow and the Set...Null methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM010_RTRow( _
                    ByVal RT_CD As String,  _
                    ByVal PARENT_RT_CD As String,  _
                    ByVal RT_NM_JP As String,  _
                    ByVal RT_NM_KANA As String,  _
                    ByVal RT_NM_E As String,  _
                    ByVal ZIPCODE As String,  _
                    ByVal PREFECTURE As String,  _
                    ByVal ADDRESS1 As String,  _
                    ByVal ADDRESS2 As String,  _
                    ByVal LOSE_FLG As Boolean,  _
                    ByVal CLOSE_MONTH As String,  _
                    ByVal TRVL_REG_NO As String,  _
                    ByVal WEB_COLOR As String,  _
                    ByVal WEB_SERVICE_PASSWORD As String,  _
                    ByVal DB_HOST As String,  _
                    ByVal DB_INSTANCE As String,  _
                    ByVal DB_ID As String,  _
                    ByVal DB_PASSWORD As String,  _
                    ByVal TICKET_FLG As Boolean,  _
                    ByVal HOTEL_FLG As Boolean,  _
                    ByVal LAND_FLG As Boolean,  _
                    ByVal OPERATOR_FLG As Boolean,  _
                    ByVal OPTION_FLG As Boolean,  _
                    ByVal USER_LIMIT As Integer,  _
                    ByVal USER_KBN As String,  _
                    ByVal TICKET_LIMIT_NUM As Integer,  _
                    ByVal SMTP_SERVER As String,  _
                    ByVal SMTP_PORT As String,  _
                    ByVal SMTP_USER As String,  _
                    ByVal SMTP_PASSWORD As String,  _
                    ByVal LOGO_URL As String,  _
                    ByVal HP_URL As String,  _
                    ByVal PORTAL_FLG As Boolean,  _
                    ByVal SMART_PHONE_COLOR As String,  _
                    ByVal BFM_PCC As String,  _
                    ByVal AGGREGATE_DAY_KBN As String,  _
                    ByVal TOUR_FLG As Boolean,  _
                    ByVal TOUR_GOODS_LIMIT As Integer,  _
                    ByVal HOTEL_GOODS_LIMIT As Integer,  _
                    ByVal OPTION_GOODS_LIMIT As Integer,  _
                    ByVal GROUP_CD As String,  _
                    ByVal SALES_CHARGE As String,  _
                    ByVal SALES_CHARGE_MAIL As String,  _
                    ByVal ACCOUNT_CHARGE As String,  _
                    ByVal ACCOUNT_CHARGE_MAIL As String,  _
                    ByVal SYS_CHARGE As String,  _
                    ByVal SYS_CHARGE_MAIL As String,  _
                    ByVal CHARGE_PRICE As Integer,  _
                    ByVal INV_REMARKS As String,  _
                    ByVal DISCOUNT_ITEM As String,  _
                    ByVal DISCOUNT_PRICE As Integer,  _
                    ByVal INVOICE_COMMENT As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_MGR_CD As String,  _
                    ByVal TRVL_ADD_NO_2 As String,  _
                    ByVal DB_HOST_AIR As String,  _
                    ByVal DB_INSTANCE_AIR As String,  _
                    ByVal DB_ID_AIR As String,  _
                    ByVal DB_PASSWORD_AIR As String,  _
                    ByVal BUSINESS_CATEGORY_KBN As String) As M010_RTRow
            ' NewRow goes through NewRowFromBuilder, so the cast to M010_RTRow holds.
            Dim rowM010_RTRow As M010_RTRow = CType(Me.NewRow,M010_RTRow)
            ' The positions must match the column order of InitClass: index 0 is RT_CD, 9 is
            ' LOSE_FLG and 59 is BUSINESS_CATEGORY_KBN, 60 values in all. A table whose
            ' columns came from a received schema may be ordered differently.
            Dim columnValuesArray() As Object = New Object() {RT_CD, PARENT_RT_CD, RT_NM_JP, RT_NM_KANA, RT_NM_E, ZIPCODE, PREFECTURE, ADDRESS1, ADDRESS2, LOSE_FLG, CLOSE_MONTH, TRVL_REG_NO, WEB_COLOR, WEB_SERVICE_PASSWORD, DB_HOST, DB_INSTANCE, DB_ID, DB_PASSWORD, TICKET_FLG, HOTEL_FLG, LAND_FLG, OPERATOR_FLG, OPTION_FLG, USER_LIMIT, USER_KBN, TICKET_LIMIT_NUM, SMTP_SERVER, SMTP_PORT, SMTP_USER, SMTP_PASSWORD, LOGO_URL, HP_URL, PORTAL_FLG, SMART_PHONE_COLOR, BFM_PCC, AGGREGATE_DAY_KBN, TOUR_FLG, TOUR_GOODS_LIMIT, HOTEL_GOODS_LIMIT, OPTION_GOODS_LIMIT, GROUP_CD, SALES_CHARGE, SALES_CHARGE_MAIL, ACCOUNT_CHARGE, ACCOUNT_CHARGE_MAIL, SYS_CHARGE, SYS_CHARGE_MAIL, CHARGE_PRICE, INV_REMARKS, DISCOUNT_ITEM, DISCOUNT_PRICE, INVOICE_COMMENT, EDIT_TIME, EDIT_MGR_CD, TRVL_ADD_NO_2, DB_HOST_AIR, DB_INSTANCE_AIR, DB_ID_AIR, DB_PASSWORD_AIR, BUSINESS_CATEGORY_KBN}
            ' ItemArray fills the columns by position. An array longer than the column count
            ' throws ArgumentException.
            rowM010_RTRow.ItemArray = columnValuesArray
            ' The primary key, not-null and MaxLength rules are all checked here. A duplicate
            ' RT_CD throws ConstraintException and the row is not added.
            Me.Rows.Add(rowM010_RTRow)
            ' The returned row is already attached to this table, with RowState Added until
            ' AcceptChanges.
            Return rowM010_RTRow
        End Function
        
        ''' <summary>
        ''' Looks up a client by its primary key. It returns Nothing when no row has that RT_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CD(ByVal RT_CD As String) As M010_RTRow
            ' Rows.Find depends on the primary key that InitClass declares on RT_CD. A table
            ' without a primary key throws MissingPrimaryKeyException here.
            Return CType(Me.Rows.Find(New Object() {RT_CD}),M010_RTRow)
        End Function
        
        ''' <summary>
        ''' Enumerates untyped DataRow objects, including Deleted rows. Reading a typed property
        ''' of a Deleted row throws DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies the schema without the rows. The copy's column fields have to be rebound
        ''' before its typed properties work.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone creates the copy through CreateInstance below, so it is an
            ' M010_RTDataTable and the cast holds.
            Dim cln As M010_RTDataTable = CType(MyBase.Clone,M010_RTDataTable)
            ' Points the cached column fields at the clone's own columns, not at the columns
            ' of this table.
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base-class operations such as Clone create M010_RTDataTable instances instead
        ''' of plain DataTable instances.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The parameterless constructor gives the new instance the name M010_RT, the 60
            ' columns and the RT_CD key from the start.
            Return New M010_RTDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds every cached column field by name. A name absent from Columns leaves that
        ''' field Nothing instead of throwing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so the bindings survive a received schema that orders
            ' the columns differently.
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnPARENT_RT_CD = MyBase.Columns("PARENT_RT_CD")
            Me.columnRT_NM_JP = MyBase.Columns("RT_NM_JP")
            Me.columnRT_NM_KANA = MyBase.Columns("RT_NM_KANA")
            Me.columnRT_NM_E = MyBase.Columns("RT_NM_E")
            Me.columnZIPCODE = MyBase.Columns("ZIPCODE")
            Me.columnPREFECTURE = MyBase.Columns("PREFECTURE")
            Me.columnADDRESS1 = MyBase.Columns("ADDRESS1")
            Me.columnADDRESS2 = MyBase.Columns("ADDRESS2")
            ' LOSE_FLG is bound exactly like the String columns. Every field here is typed
            ' DataColumn, and the data type lives on the column object itself.
            Me.columnLOSE_FLG = MyBase.Columns("LOSE_FLG")
            Me.columnCLOSE_MONTH = MyBase.Columns("CLOSE_MONTH")
            Me.columnTRVL_REG_NO = MyBase.Columns("TRVL_REG_NO")
            Me.columnWEB_COLOR = MyBase.Columns("WEB_COLOR")
            Me.columnWEB_SERVICE_PASSWORD = MyBase.Columns("WEB_SERVICE_PASSWORD")
            Me.columnDB_HOST = MyBase.Columns("DB_HOST")
            Me.columnDB_INSTANCE = MyBase.Columns("DB_INSTANCE")
            Me.columnDB_ID = MyBase.Columns("DB_ID")
            Me.columnDB_PASSWORD = MyBase.Columns("DB_PASSWORD")
            Me.columnTICKET_FLG = MyBase.Columns("TICKET_FLG")
            Me.columnHOTEL_FLG = MyBase.Columns("HOTEL_FLG")
            Me.columnLAND_FLG = MyBase.Columns("LAND_FLG")
            Me.columnOPERATOR_FLG = MyBase.Columns("OPERATOR_FLG")
            Me.columnOPTION_FLG = MyBase.Columns("OPTION_FLG")
            ' If a received schema declared USER_LIMIT with another data type, the field still
            ' binds, because the lookup checks only the name.
            Me.columnUSER_LIMIT = MyBase.Columns("USER_LIMIT")
            Me.columnUSER_KBN = MyBase.Columns("USER_KBN")
            Me.columnTICKET_LIMIT_NUM = MyBase.Columns("TICKET_LIMIT_NUM")
            Me.columnSMTP_SERVER = MyBase.Columns("SMTP_SERVER")
            Me.columnSMTP_PORT = MyBase.Columns("SMTP_PORT")
            Me.columnSMTP_USER = MyBase.Columns("SMTP_USER")
            Me.columnSMTP_PASSWORD = MyBase.Columns("SMTP_PASSWORD")
            Me.columnLOGO_URL = MyBase.Columns("LOGO_URL")
            Me.columnHP_URL = MyBase.Columns("HP_URL")
            Me.columnPORTAL_FLG = MyBase.Columns("PORTAL_FLG")
            Me.columnSMART_PHONE_COLOR = MyBase.Columns("SMART_PHONE_COLOR")
            Me.columnBFM_PCC = MyBase.Columns("BFM_PCC")
            Me.columnAGGREGATE_DAY_KBN = MyBase.Columns("AGGREGATE_DAY_KBN")
            Me.columnTOUR_FLG = MyBase.Columns("TOUR_FLG")
            Me.columnTOUR_GOODS_LIMIT = MyBase.Columns("TOUR_GOODS_LIMIT")
            Me.columnHOTEL_GOODS_LIMIT = MyBase.Columns("HOTEL_GOODS_LIMIT")
            Me.columnOPTION_GOODS_LIMIT = MyBase.Columns("OPTION_GOODS_LIMIT")
            Me.columnGROUP_CD = MyBase.Columns("GROUP_CD")
            Me.columnSALES_CHARGE = MyBase.Columns("SALES_CHARGE")
            Me.columnSALES_CHARGE_MAIL = MyBase.Columns("SALES_CHARGE_MAIL")
            Me.columnACCOUNT_CHARGE = MyBase.Columns("ACCOUNT_CHARGE")
            Me.columnACCOUNT_CHARGE_MAIL = MyBase.Columns("ACCOUNT_CHARGE_MAIL")
            Me.columnSYS_CHARGE = MyBase.Columns("SYS_CHARGE")
            Me.columnSYS_CHARGE_MAIL = MyBase.Columns("SYS_CHARGE_MAIL")
            Me.columnCHARGE_PRICE = MyBase.Columns("CHARGE_PRICE")
            Me.columnINV_REMARKS = MyBase.Columns("INV_REMARKS")
            Me.columnDISCOUNT_ITEM = MyBase.Columns("DISCOUNT_ITEM")
            Me.columnDISCOUNT_PRICE = MyBase.Columns("DISCOUNT_PRICE")
            Me.columnINVOICE_COMMENT = MyBase.Columns("INVOICE_COMMENT")
            ' If a received schema lacks EDIT_TIME, this field stays Nothing, and both EDIT_TIME
            ' and IsEDIT_TIMENull then throw when they index the row.
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
            ' TRVL_ADD_NO_2 is bound like the rest even though InitClass gives it no MaxLength,
            ' because the lookup ignores column settings.
            Me.columnTRVL_ADD_NO_2 = MyBase.Columns("TRVL_ADD_NO_2")
            Me.columnDB_HOST_AIR = MyBase.Columns("DB_HOST_AIR")
            Me.columnDB_INSTANCE_AIR = MyBase.Columns("DB_INSTANCE_AIR")
            Me.columnDB_ID_AIR = MyBase.Columns("DB_ID_AIR")
            Me.columnDB_PASSWORD_AIR = MyBase.Columns("DB_PASSWORD_AIR")
            ' The last of the 60 lookups. The order of these lines does not matter, since each one
            ' is by name.
            Me.columnBUSINESS_CATEGORY_KBN = MyBase.Columns("BUSINESS_CATEGORY_KBN")
        End Sub
        
        ''' <summary>
        ''' Declares the 60 columns and their rules. The column order here is the order
        ''' AddM010_RTRow relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' String columns take .NET String values. Null is allowed except where AllowDBNull
            ' is set to false below.
            Me.columnRT_CD = New System.Data.DataColumn("RT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' RT_CD is added first, so it sits at index 0 of ItemArray and of the long
            ' AddM010_RTRow overload.
            MyBase.Columns.Add(Me.columnRT_CD)
            ' The Nothing expression makes each column a stored column rather than a computed one,
            ' and MappingType.Element writes it as a child element in XML.
            Me.columnPARENT_RT_CD = New System.Data.DataColumn("PARENT_RT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' PARENT_RT_CD is index 1. No relation ties it to RT_CD in this schema, so any text up
            ' to 20 characters is accepted, whether or not a row has that code.
            MyBase.Columns.Add(Me.columnPARENT_RT_CD)
            Me.columnRT_NM_JP = New System.Data.DataColumn("RT_NM_JP", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_NM_JP)
            Me.columnRT_NM_KANA = New System.Data.DataColumn("RT_NM_KANA", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_NM_KANA)
            Me.columnRT_NM_E = New System.Data.DataColumn("RT_NM_E", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_NM_E)
            Me.columnZIPCODE = New System.Data.DataColumn("ZIPCODE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ZIPCODE is index 5.
            MyBase.Columns.Add(Me.columnZIPCODE)
            Me.columnPREFECTURE = New System.Data.DataColumn("PREFECTURE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFECTURE)
            Me.columnADDRESS1 = New System.Data.DataColumn("ADDRESS1", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS1)
            Me.columnADDRESS2 = New System.Data.DataColumn("ADDRESS2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' ADDRESS2 is index 8, directly before LOSE_FLG at index 9.
            MyBase.Columns.Add(Me.columnADDRESS2)
            ' Boolean column. It can hold DBNull, but the typed LOSE_FLG property cannot
            ' return it and throws instead.
            Me.columnLOSE_FLG = New System.Data.DataColumn("LOSE_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOSE_FLG)
            Me.columnCLOSE_MONTH = New System.Data.DataColumn("CLOSE_MONTH", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOSE_MONTH)
            Me.columnTRVL_REG_NO = New System.Data.DataColumn("TRVL_REG_NO", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRVL_REG_NO)
            Me.columnWEB_COLOR = New System.Data.DataColumn("WEB_COLOR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWEB_COLOR)
            Me.columnWEB_SERVICE_PASSWORD = New System.Data.DataColumn("WEB_SERVICE_PASSWORD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' WEB_SERVICE_PASSWORD is index 13, followed by DB_HOST, DB_INSTANCE, DB_ID and
            ' DB_PASSWORD at 14 to 17.
            MyBase.Columns.Add(Me.columnWEB_SERVICE_PASSWORD)
            Me.columnDB_HOST = New System.Data.DataColumn("DB_HOST", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_HOST)
            Me.columnDB_INSTANCE = New System.Data.DataColumn("DB_INSTANCE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_INSTANCE)
            Me.columnDB_ID = New System.Data.DataColumn("DB_ID", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_ID)
            Me.columnDB_PASSWORD = New System.Data.DataColumn("DB_PASSWORD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_PASSWORD)
            Me.columnTICKET_FLG = New System.Data.DataColumn("TICKET_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' TICKET_FLG is index 18, the first of five consecutive Boolean columns that end with
            ' OPTION_FLG at index 22.
            MyBase.Columns.Add(Me.columnTICKET_FLG)
            Me.columnHOTEL_FLG = New System.Data.DataColumn("HOTEL_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOTEL_FLG)
            Me.columnLAND_FLG = New System.Data.DataColumn("LAND_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAND_FLG)
            Me.columnOPERATOR_FLG = New System.Data.DataColumn("OPERATOR_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERATOR_FLG)
            Me.columnOPTION_FLG = New System.Data.DataColumn("OPTION_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' OPTION_FLG is index 22, so USER_LIMIT follows at 23.
            MyBase.Columns.Add(Me.columnOPTION_FLG)
            ' Int32 column. Values outside -2147483648 to 2147483647 cannot be stored, and
            ' DBNull has to be tested with IsUSER_LIMITNull before the value is read.
            Me.columnUSER_LIMIT = New System.Data.DataColumn("USER_LIMIT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' USER_LIMIT is index 23 in ItemArray.
            MyBase.Columns.Add(Me.columnUSER_LIMIT)
            Me.columnUSER_KBN = New System.Data.DataColumn("USER_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_KBN)
            Me.columnTICKET_LIMIT_NUM = New System.Data.DataColumn("TICKET_LIMIT_NUM", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' TICKET_LIMIT_NUM is index 25, with the String USER_KBN at 24 between the two Int32
            ' columns.
            MyBase.Columns.Add(Me.columnTICKET_LIMIT_NUM)
            Me.columnSMTP_SERVER = New System.Data.DataColumn("SMTP_SERVER", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTP_SERVER)
            ' The port is held as text, not as a number, so its MaxLength of 5 applies:
            ' "65535" fits exactly.
            Me.columnSMTP_PORT = New System.Data.DataColumn("SMTP_PORT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' SMTP_PORT is index 27, between SMTP_SERVER at 26 and SMTP_USER at 28.
            MyBase.Columns.Add(Me.columnSMTP_PORT)
            Me.columnSMTP_USER = New System.Data.DataColumn("SMTP_USER", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTP_USER)
            Me.columnSMTP_PASSWORD = New System.Data.DataColumn("SMTP_PASSWORD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMTP_PASSWORD)
            Me.columnLOGO_URL = New System.Data.DataColumn("LOGO_URL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLOGO_URL)
            Me.columnHP_URL = New System.Data.DataColumn("HP_URL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHP_URL)
            Me.columnPORTAL_FLG = New System.Data.DataColumn("PORTAL_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' PORTAL_FLG is index 32.
            MyBase.Columns.Add(Me.columnPORTAL_FLG)
            Me.columnSMART_PHONE_COLOR = New System.Data.DataColumn("SMART_PHONE_COLOR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMART_PHONE_COLOR)
            Me.columnBFM_PCC = New System.Data.DataColumn("BFM_PCC", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFM_PCC)
            Me.columnAGGREGATE_DAY_KBN = New System.Data.DataColumn("AGGREGATE_DAY_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGGREGATE_DAY_KBN)
            Me.columnTOUR_FLG = New System.Data.DataColumn("TOUR_FLG", GetType(System.Boolean), Nothing, System.Data.MappingType.Element)
            ' TOUR_FLG is index 36, followed by three Int32 columns at 37, 38 and 39.
            MyBase.Columns.Add(Me.columnTOUR_FLG)
            Me.columnTOUR_GOODS_LIMIT = New System.Data.DataColumn("TOUR_GOODS_LIMIT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOUR_GOODS_LIMIT)
            Me.columnHOTEL_GOODS_LIMIT = New System.Data.DataColumn("HOTEL_GOODS_LIMIT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHOTEL_GOODS_LIMIT)
            Me.columnOPTION_GOODS_LIMIT = New System.Data.DataColumn("OPTION_GOODS_LIMIT", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' OPTION_GOODS_LIMIT is index 39, and GROUP_CD follows at 40.
            MyBase.Columns.Add(Me.columnOPTION_GOODS_LIMIT)
            Me.columnGROUP_CD = New System.Data.DataColumn("GROUP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUP_CD)
            Me.columnSALES_CHARGE = New System.Data.DataColumn("SALES_CHARGE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_CHARGE)
            Me.columnSALES_CHARGE_MAIL = New System.Data.DataColumn("SALES_CHARGE_MAIL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_CHARGE_MAIL)
            Me.columnACCOUNT_CHARGE = New System.Data.DataColumn("ACCOUNT_CHARGE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_CHARGE)
            Me.columnACCOUNT_CHARGE_MAIL = New System.Data.DataColumn("ACCOUNT_CHARGE_MAIL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_CHARGE_MAIL)
            Me.columnSYS_CHARGE = New System.Data.DataColumn("SYS_CHARGE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS_CHARGE)
            Me.columnSYS_CHARGE_MAIL = New System.Data.DataColumn("SYS_CHARGE_MAIL", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSYS_CHARGE_MAIL)
            Me.columnCHARGE_PRICE = New System.Data.DataColumn("CHARGE_PRICE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' CHARGE_PRICE is index 47.
            MyBase.Columns.Add(Me.columnCHARGE_PRICE)
            Me.columnINV_REMARKS = New System.Data.DataColumn("INV_REMARKS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINV_REMARKS)
            Me.columnDISCOUNT_ITEM = New System.Data.DataColumn("DISCOUNT_ITEM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISCOUNT_ITEM)
            Me.columnDISCOUNT_PRICE = New System.Data.DataColumn("DISCOUNT_PRICE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            ' DISCOUNT_PRICE is index 50, three places after CHARGE_PRICE.
            MyBase.Columns.Add(Me.columnDISCOUNT_PRICE)
            Me.columnINVOICE_COMMENT = New System.Data.DataColumn("INVOICE_COMMENT", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_COMMENT)
            ' DateTime column. A DateTime value is stored as given.
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            ' EDIT_TIME is index 52, the only DateTime position in ItemArray.
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            Me.columnTRVL_ADD_NO_2 = New System.Data.DataColumn("TRVL_ADD_NO_2", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' TRVL_ADD_NO_2 is index 54.
            MyBase.Columns.Add(Me.columnTRVL_ADD_NO_2)
            Me.columnDB_HOST_AIR = New System.Data.DataColumn("DB_HOST_AIR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' DB_HOST_AIR is index 55, followed by the other three _AIR columns at 56 to 58.
            MyBase.Columns.Add(Me.columnDB_HOST_AIR)
            Me.columnDB_INSTANCE_AIR = New System.Data.DataColumn("DB_INSTANCE_AIR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_INSTANCE_AIR)
            Me.columnDB_ID_AIR = New System.Data.DataColumn("DB_ID_AIR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_ID_AIR)
            Me.columnDB_PASSWORD_AIR = New System.Data.DataColumn("DB_PASSWORD_AIR", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDB_PASSWORD_AIR)
            Me.columnBUSINESS_CATEGORY_KBN = New System.Data.DataColumn("BUSINESS_CATEGORY_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            ' BUSINESS_CATEGORY_KBN is index 59, so an ItemArray for this table has 60 entries.
            MyBase.Columns.Add(Me.columnBUSINESS_CATEGORY_KBN)
            ' The final true makes this unique constraint the table's primary key, which
            ' FindByRT_CD needs.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnRT_CD}, true))
            ' RT_CD is the only column that forbids null, so every row must carry a key.
            Me.columnRT_CD.AllowDBNull = false
            ' Marks RT_CD unique at column level, matching the primary key constraint above.
            Me.columnRT_CD.Unique = true
            ' Assigning a longer string than MaxLength throws ArgumentException. For RT_CD, 20
            ' characters are accepted and 21 are rejected.
            Me.columnRT_CD.MaxLength = 20
            ' PARENT_RT_CD has the same 20-character limit as RT_CD, so any existing RT_CD
            ' value fits here.
            Me.columnPARENT_RT_CD.MaxLength = 20
            ' MaxLength is compared with the string's Length, which counts UTF-16 code units, so a
            ' character outside the Basic Multilingual Plane uses two of the 200.
            Me.columnRT_NM_JP.MaxLength = 200
            ' Same 200-unit limit as RT_NM_JP.
            Me.columnRT_NM_KANA.MaxLength = 200
            ' Same 200-unit limit again, so all three name columns accept identical lengths.
            Me.columnRT_NM_E.MaxLength = 200
            ' At most 7 characters, so "1234567" fits and an eight-character value such as
            ' "123-4567" is rejected.
            Me.columnZIPCODE.MaxLength = 7
            ' Two characters at most.
            Me.columnPREFECTURE.MaxLength = 2
            ' ADDRESS1 and ADDRESS2 each allow 200 characters.
            Me.columnADDRESS1.MaxLength = 200
            Me.columnADDRESS2.MaxLength = 200
            ' Two characters at most, so "12" fits and "123" does not.
            Me.columnCLOSE_MONTH.MaxLength = 2
            ' Ten characters, so "ABCDEFGHIJ" fits and one character more is rejected.
            Me.columnTRVL_REG_NO.MaxLength = 10
            ' 15 characters at most.
            Me.columnWEB_COLOR.MaxLength = 15
            ' 20 characters, the same as RT_CD.
            Me.columnWEB_SERVICE_PASSWORD.MaxLength = 20
            ' DB_HOST, DB_INSTANCE, DB_ID and DB_PASSWORD all get 50.
            Me.columnDB_HOST.MaxLength = 50
            Me.columnDB_INSTANCE.MaxLength = 50
            Me.columnDB_ID.MaxLength = 50
            Me.columnDB_PASSWORD.MaxLength = 50
            ' Two characters, like PREFECTURE, CLOSE_MONTH, AGGREGATE_DAY_KBN and
            ' BUSINESS_CATEGORY_KBN.
            Me.columnUSER_KBN.MaxLength = 2
            ' SMTP_SERVER, SMTP_USER and SMTP_PASSWORD each get 200.
            Me.columnSMTP_SERVER.MaxLength = 200
            ' Five characters at most. Every port from 0 to 65535 fits as decimal text.
            Me.columnSMTP_PORT.MaxLength = 5
            Me.columnSMTP_USER.MaxLength = 200
            Me.columnSMTP_PASSWORD.MaxLength = 200
            ' LOGO_URL and HP_URL each allow 200 characters.
            Me.columnLOGO_URL.MaxLength = 200
            Me.columnHP_URL.MaxLength = 200
            ' Seven characters at most.
            Me.columnSMART_PHONE_COLOR.MaxLength = 7
            ' Ten characters, the same as TRVL_REG_NO.
            Me.columnBFM_PCC.MaxLength = 10
            Me.columnAGGREGATE_DAY_KBN.MaxLength = 2
            ' 20 characters, so any RT_CD value would also fit in GROUP_CD.
            Me.columnGROUP_CD.MaxLength = 20
            ' The three charge columns get 50 each, and their _MAIL companions 200 each.
            Me.columnSALES_CHARGE.MaxLength = 50
            Me.columnSALES_CHARGE_MAIL.MaxLength = 200
            Me.columnACCOUNT_CHARGE.MaxLength = 50
            Me.columnACCOUNT_CHARGE_MAIL.MaxLength = 200
            Me.columnSYS_CHARGE.MaxLength = 50
            Me.columnSYS_CHARGE_MAIL.MaxLength = 200
            ' 200 characters.
            Me.columnINV_REMARKS.MaxLength = 200
            ' 100 characters, half of most other free-text limits here.
            Me.columnDISCOUNT_ITEM.MaxLength = 100
            ' 1073741823 is 2^30 - 1, so in practice this column accepts text of any realistic
            ' length.
            Me.columnINVOICE_COMMENT.MaxLength = 1073741823
            ' EDIT_MGR_CD gets 20. TRVL_ADD_NO_2, which comes next in column order, gets no
            ' MaxLength in this list and keeps the default of -1, which means no limit.
            Me.columnEDIT_MGR_CD.MaxLength = 20
            ' The _AIR connection fields have the same 50-character limits as DB_HOST,
            ' DB_INSTANCE, DB_ID and DB_PASSWORD.
            Me.columnDB_HOST_AIR.MaxLength = 50
            Me.columnDB_INSTANCE_AIR.MaxLength = 50
            Me.columnDB_ID_AIR.MaxLength = 50
            Me.columnDB_PASSWORD_AIR.MaxLength = 50
            ' The last rule. MaxLength is set only on String columns here, so the Boolean, Int32
            ' and DateTime columns carry no length rule.
            Me.columnBUSINESS_CATEGORY_KBN.MaxLength = 2
        End Sub
        
        ''' <summary>
        ''' Creates a detached row with the table's columns. Every column, including RT_CD,
        ''' holds DBNull until assigned, and the row is not in Rows until it is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM010_RTRow() As M010_RTRow
            ' Values set on this row before it is added are not checked against other rows' RT_CD
            ' values. That check happens when the row is added.
            Return CType(Me.NewRow,M010_RTRow)
        End Function
        
        ''' <summary>
        ''' Base-class hook that makes every new row an M010_RTRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Each call returns a new M010_RTRow, and its constructor caches this table.
            Return New M010_RTRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base class which row type this table creates.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' This must name the same class that NewRowFromBuilder creates.
            Return GetType(M010_RTRow)
        End Function
        
        ''' <summary>
        ''' Runs after a row change is committed. The base event fires first, then the typed
        ''' event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Calling the base method first keeps handlers of the untyped RowChanged event
            ' ahead of the typed one.
            MyBase.OnRowChanged(e)
            ' The cast holds because every row of this table comes from NewRowFromBuilder, and the
            ' typed args carry the same Action as e.
            RaiseEvent M010_RTRowChanged(Me, New M010_RTRowChangeEvent(CType(e.Row,M010_RTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed. An exception from either handler stops the
        ''' change.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base event runs first. If an untyped RowChanging handler throws, the typed event
            ' below is never raised and the change does not happen.
            MyBase.OnRowChanging(e)
            RaiseEvent M010_RTRowChanging(Me, New M010_RTRowChangeEvent(CType(e.Row,M010_RTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' By the time this runs the row is in the Deleted state, so its current values can no
        ''' longer be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Base RowDeleted handlers run before the typed ones, the same order as in the other
            ' three overrides.
            MyBase.OnRowDeleted(e)
            RaiseEvent M010_RTRowDeleted(Me, New M010_RTRowChangeEvent(CType(e.Row,M010_RTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Runs while the row is still readable, before it is marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' A handler that throws from RowDeleting stops the deletion, so the row keeps its
            ' current state.
            MyBase.OnRowDeleting(e)
            RaiseEvent M010_RTRowDeleting(Me, New M010_RTRowChangeEvent(CType(e.Row,M010_RTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row at once instead of marking it Deleted, so no deletion for it remains
        ''' to be sent anywhere. The row object becomes detached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM010_RTRow(ByVal row As M010_RTRow)
            ' Delete would keep the row with RowState Deleted until AcceptChanges, whereas Remove
            ' detaches it at once. A row that is not in this table makes Remove throw.
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' XmlSchemaProvider hook for serializing the table by itself. The XML form is a schema
        ''' followed by a diffgram, and the DataSet schema is registered in xs the same way as
        ''' in GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A full DataSet is built to read its Namespace for the attribute below and to produce
            ' its schema.
            Dim ds As M010_RT_DataSet = New M010_RT_DataSet()
            ' First part: an optional inline XML Schema, with unbounded occurrences.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' Restricts the first wildcard to elements in the XML Schema namespace, which is where
            ' an inline schema element lives.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 lets the table be read when the schema part is absent.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how an XmlSchemaParticle expresses an unbounded maximum.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates the content only where a matching schema is available,
            ' and skips it otherwise.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' Second part: the diffgram that carries the rows and their change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard accepts elements from the diffgram namespace only.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 requires the diffgram to be present.
            any2.MinOccurs = New Decimal(1)
            ' Lax processing, as for the schema wildcard.
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed namespace attribute ties the XML to this DataSet's namespace.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The value comes from the DataSet just built, so it always equals the namespace set
            ' in InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed tableTypeName attribute names the typed table class the XML maps to.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' The literal must match the nested class name M010_RTDataTable, so renaming the class
            ' without this string would make the two disagree.
            attribute2.FixedValue = "M010_RTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema of the whole DataSet is registered, not just the table, because the
            ' table element is defined inside it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: a byte-identical schema
            ' already in xs is reused.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 and s2 play the same roles as in GetTypedDataSetSchema: the new schema and
                ' the current candidate.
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
                    ' Runs on both the early Return and a normal loop exit.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no matching schema is registered yet for this namespace.
            xs.Add(dsSchema)
            ' The type is returned on both paths. Only whether xs gained dsSchema differs.
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Event args for the typed row events. They carry the row, already cast, and the
    ''' DataRowAction that caused the event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M010_RTRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns. For a Deleted row, its current values cannot be read.
        ''' </summary>
        Private eventRow As M010_RTRow
        
        ''' <summary>
        ''' The DataRowAction is taken straight from the base event args, so it is one of the values
        ''' the base class reports, such as Add, Change, Delete or Commit.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M010_RTRow, ByVal action As System.Data.DataRowAction)
            ' A plain holder: both values are stored once here and never changed afterwards.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M010_RTRow
            Get
                ' This is the same row object as in the table, not a copy, so changes made through
                ' it affect the table.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' Tells handlers which operation raised the event, for example Add for a new row
                ' or Change for an edit.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' One client record. Value-type properties such as flags, limits, prices and EDIT_TIME
    ''' throw on DBNull, so call the matching Is...Null method before reading them.
    ''' </summary>
    Public Class M010_RTRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Cached owning table, used to reach the typed column fields.
        ''' </summary>
        Private tableM010_RT As M010_RTDataTable
        
        ''' <summary>
        ''' Called only through NewRowFromBuilder. The table is cached once because a row never
        ''' changes tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' The builder comes from the table through NewRowFromBuilder and ties this row to that
            ' table.
            MyBase.New(rb)
            ' The cast holds because only M010_RTDataTable creates this row type. Every property
            ' below reaches its column field through this cached table.
            Me.tableM010_RT = CType(Me.Table,M010_RTDataTable)
        End Sub
        
        ''' <summary>
        ''' Primary key of the record. The column forbids null, so the getter does not wrap the
        ''' cast failure.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                ' A row fresh from NewM010_RTRow still holds DBNull here, and reading it
                ' before assignment throws InvalidCastException.
                Return CType(Me(Me.tableM010_RT.RT_CDColumn),String)
            End Get
            Set
                ' Changing the key of an attached row is checked against the primary key, and
                ' a value already in use throws ConstraintException.
                Me(Me.tableM010_RT.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string. Reading it while it holds DBNull throws StrongTypingException, so
        ''' test IsPARENT_RT_CDNull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARENT_RT_CD() As String
            Get
                ' The indexer reads the row's default version. On a row marked Deleted this throws
                ' DeletedRowInaccessibleException, which the Catch does not handle.
                Try 
                    ' A cast of DBNull to String fails with InvalidCastException, which the
                    ' Catch turns into a StrongTypingException that names the column.
                    Return CType(Me(Me.tableM010_RT.PARENT_RT_CDColumn),String)
                Catch e As System.InvalidCastException
                    ' The message names table M010_RT and column PARENT_RT_CD, and the original
                    ' InvalidCastException is kept as the inner exception.
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'PARENT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assignments longer than 20 characters throw ArgumentException.
                Me(Me.tableM010_RT.PARENT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_NM_JP() As String
            Get
                ' If RT_NM_JPColumn is Nothing because a received schema lacked the column, the
                ' indexer throws before the cast is attempted, and that exception is not converted
                ' either.
                Try 
                    Return CType(Me(Me.tableM010_RT.RT_NM_JPColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'RT_NM_JP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters. On an attached row, this assignment raises RowChanging and
                ' RowChanged with Action Change.
                Me(Me.tableM010_RT.RT_NM_JPColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_NM_KANA() As String
            Get
                Try 
                    ' A DBNull value fails the String conversion with InvalidCastException. That
                    ' is the only exception the Catch turns into StrongTypingException.
                    Return CType(Me(Me.tableM010_RT.RT_NM_KANAColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'RT_NM_KANA' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters. Assigning the current value again still counts as an edit
                ' and marks an unchanged attached row Modified.
                Me(Me.tableM010_RT.RT_NM_KANAColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_NM_E() As String
            Get
                Try 
                    ' An empty string is a real value, not DBNull, and is returned as stored.
                    Return CType(Me(Me.tableM010_RT.RT_NM_EColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'RT_NM_E' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' 200-character limit, as for the other two name columns.
                Me(Me.tableM010_RT.RT_NM_EColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZIPCODE() As String
            Get
                Try 
                    ' A value such as "1234567" is returned exactly as stored, and nothing here
                    ' formats or checks its digits.
                    Return CType(Me(Me.tableM010_RT.ZIPCODEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'ZIPCODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Seven characters at most, so any separator character must also fit within the
                ' seven.
                Me(Me.tableM010_RT.ZIPCODEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PREFECTURE() As String
            Get
                Try 
                    ' Returns the stored text of at most two characters, or throws
                    ' StrongTypingException for DBNull.
                    Return CType(Me(Me.tableM010_RT.PREFECTUREColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'PREFECTURE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Two characters at most, so "13" fits and "013" does not.
                Me(Me.tableM010_RT.PREFECTUREColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS1() As String
            Get
                Try 
                    ' During an edit begun with BeginEdit the proposed value is read. Otherwise
                    ' the current value is read.
                    Return CType(Me(Me.tableM010_RT.ADDRESS1Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'ADDRESS1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' 200-character limit. Inside BeginEdit the value is held as proposed until
                ' EndEdit.
                Me(Me.tableM010_RT.ADDRESS1Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS2() As String
            Get
                Try 
                    ' Same pattern as ADDRESS1: DBNull becomes a StrongTypingException, and any
                    ' string is returned unchanged.
                    Return CType(Me(Me.tableM010_RT.ADDRESS2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'ADDRESS2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Same 200-character limit as ADDRESS1.
                Me(Me.tableM010_RT.ADDRESS2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Never returns a default for DBNull. An unset flag throws StrongTypingException
        ''' instead of reading as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOSE_FLG() As Boolean
            Get
                Try 
                    ' A stored True or False is unboxed directly, and only DBNull reaches the
                    ' Catch.
                    Return CType(Me(Me.tableM010_RT.LOSE_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'LOSE_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning a Boolean can never store DBNull. Use SetLOSE_FLGNull for that.
                Me(Me.tableM010_RT.LOSE_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLOSE_MONTH() As String
            Get
                Try 
                    ' Returned as text, so callers needing a number must parse it, for example
                    ' "12" to 12.
                    Return CType(Me(Me.tableM010_RT.CLOSE_MONTHColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'CLOSE_MONTH' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any text of up to two characters is accepted, including non-digits. Nothing here
                ' checks for a month between 1 and 12.
                Me(Me.tableM010_RT.CLOSE_MONTHColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRVL_REG_NO() As String
            Get
                Try 
                    ' Returns the stored text of up to 10 characters.
                    Return CType(Me(Me.tableM010_RT.TRVL_REG_NOColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'TRVL_REG_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Ten characters at most. The value is not compared with other rows, since only
                ' RT_CD carries a unique rule.
                Me(Me.tableM010_RT.TRVL_REG_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_COLOR() As String
            Get
                Try 
                    ' Returned as stored text, and no color parsing happens here.
                    Return CType(Me(Me.tableM010_RT.WEB_COLORColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'WEB_COLOR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 15 characters.
                Me(Me.tableM010_RT.WEB_COLORColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WEB_SERVICE_PASSWORD() As String
            Get
                Try 
                    ' Returns the stored string as is. This class applies no transformation on
                    ' read.
                    Return CType(Me(Me.tableM010_RT.WEB_SERVICE_PASSWORDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'WEB_SERVICE_PASSWORD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 20 characters, stored as given.
                Me(Me.tableM010_RT.WEB_SERVICE_PASSWORDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_HOST() As String
            Get
                Try 
                    ' An empty string and DBNull are different states here, and only DBNull
                    ' throws.
                    Return CType(Me(Me.tableM010_RT.DB_HOSTColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_HOST' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' 50-character limit, shared with DB_HOST_AIR.
                Me(Me.tableM010_RT.DB_HOSTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_INSTANCE() As String
            Get
                Try 
                    ' Same getter pattern. The column field comes from the table cached when the
                    ' row was created.
                    Return CType(Me(Me.tableM010_RT.DB_INSTANCEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_INSTANCE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.DB_INSTANCEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_ID() As String
            Get
                Try 
                    ' Returns the stored text unchanged, or throws StrongTypingException for
                    ' DBNull.
                    Return CType(Me(Me.tableM010_RT.DB_IDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters, like DB_ID_AIR.
                Me(Me.tableM010_RT.DB_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_PASSWORD() As String
            Get
                Try 
                    ' Returns the stored text unchanged.
                    Return CType(Me(Me.tableM010_RT.DB_PASSWORDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_PASSWORD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters, stored as given, like DB_PASSWORD_AIR.
                Me(Me.tableM010_RT.DB_PASSWORDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull rule as LOSE_FLG. An unset TICKET_FLG throws instead of reading as
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TICKET_FLG() As Boolean
            Get
                Try 
                    ' This is a conversion of the boxed Boolean. A DBNull in the column lands in
                    ' the Catch below.
                    Return CType(Me(Me.tableM010_RT.TICKET_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'TICKET_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores True or False, and afterwards IsTICKET_FLGNull returns False.
                Me(Me.tableM010_RT.TICKET_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Check IsHOTEL_FLGNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HOTEL_FLG() As Boolean
            Get
                Try 
                    ' Returns the stored flag unchanged. No default is substituted when the column
                    ' is unset.
                    Return CType(Me(Me.tableM010_RT.HOTEL_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'HOTEL_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' False is a real stored value, distinct from DBNull. Use SetHOTEL_FLGNull to
                ' clear the column.
                Me(Me.tableM010_RT.HOTEL_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Check IsLAND_FLGNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAND_FLG() As Boolean
            Get
                Try 
                    ' Only a DBNull value takes the Catch path. True and False unbox directly.
                    Return CType(Me(Me.tableM010_RT.LAND_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'LAND_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' On an attached row, this raises the row change events with Action Change.
                Me(Me.tableM010_RT.LAND_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Check IsOPERATOR_FLGNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPERATOR_FLG() As Boolean
            Get
                Try 
                    ' For DBNull, the exception message names OPERATOR_FLG, which tells the eight
                    ' flag columns apart in a stack trace.
                    Return CType(Me(Me.tableM010_RT.OPERATOR_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'OPERATOR_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Boolean as given.
                Me(Me.tableM010_RT.OPERATOR_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Check IsOPTION_FLGNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPTION_FLG() As Boolean
            Get
                Try 
                    ' Same conversion rule as the other seven flags.
                    Return CType(Me(Me.tableM010_RT.OPTION_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'OPTION_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' After this, IsOPTION_FLGNull returns False.
                Me(Me.tableM010_RT.OPTION_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An unset limit throws, not returns 0, so no limit and a limit of 0 stay
        ''' distinguishable through IsUSER_LIMITNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USER_LIMIT() As Integer
            Get
                Try 
                    ' Example: a stored 5 returns 5, a stored 0 returns 0, and DBNull throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableM010_RT.USER_LIMITColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'USER_LIMIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Integer is stored as is. Nothing here rejects 0 or negative numbers.
                Me(Me.tableM010_RT.USER_LIMITColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USER_KBN() As String
            Get
                Try 
                    ' Returns at most two characters of stored text.
                    Return CType(Me(Me.tableM010_RT.USER_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'USER_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Two characters at most.
                Me(Me.tableM010_RT.USER_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as USER_LIMIT: DBNull throws, and 0 is a stored value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TICKET_LIMIT_NUM() As Integer
            Get
                Try 
                    ' Unboxes the stored Int32, and DBNull is the only value that reaches the
                    ' Catch.
                    Return CType(Me(Me.tableM010_RT.TICKET_LIMIT_NUMColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'TICKET_LIMIT_NUM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Accepts any Integer, including negatives.
                Me(Me.tableM010_RT.TICKET_LIMIT_NUMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTP_SERVER() As String
            Get
                Try 
                    ' Returns the stored text of up to 200 characters.
                    Return CType(Me(Me.tableM010_RT.SMTP_SERVERColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SMTP_SERVER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters.
                Me(Me.tableM010_RT.SMTP_SERVERColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as text. Callers that need a number must parse it, and "" or DBNull are
        ''' possible contents.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTP_PORT() As String
            Get
                Try 
                    ' Example: a stored "587" is returned as the string "587". Converting it to a
                    ' number is left to the caller.
                    Return CType(Me(Me.tableM010_RT.SMTP_PORTColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SMTP_PORT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to five characters, so "65535" fits, while a six-character value such as
                ' "065535" is rejected.
                Me(Me.tableM010_RT.SMTP_PORTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTP_USER() As String
            Get
                Try 
                    ' Returns the stored text of up to 200 characters.
                    Return CType(Me(Me.tableM010_RT.SMTP_USERColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SMTP_USER' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters.
                Me(Me.tableM010_RT.SMTP_USERColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMTP_PASSWORD() As String
            Get
                Try 
                    ' Returns the stored string unchanged.
                    Return CType(Me(Me.tableM010_RT.SMTP_PASSWORDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SMTP_PASSWORD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters, stored as given.
                Me(Me.tableM010_RT.SMTP_PASSWORDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LOGO_URL() As String
            Get
                Try 
                    ' Returned as stored text. No URL parsing happens here.
                    Return CType(Me(Me.tableM010_RT.LOGO_URLColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'LOGO_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters, with no format check.
                Me(Me.tableM010_RT.LOGO_URLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HP_URL() As String
            Get
                Try 
                    ' Same as LOGO_URL: stored text, or StrongTypingException for DBNull.
                    Return CType(Me(Me.tableM010_RT.HP_URLColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'HP_URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters.
                Me(Me.tableM010_RT.HP_URLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Check IsPORTAL_FLGNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PORTAL_FLG() As Boolean
            Get
                Try 
                    ' Only DBNull reaches the Catch, and True or False is returned as stored.
                    Return CType(Me(Me.tableM010_RT.PORTAL_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'PORTAL_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the flag, so IsPORTAL_FLGNull returns False afterwards.
                Me(Me.tableM010_RT.PORTAL_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMART_PHONE_COLOR() As String
            Get
                Try 
                    ' Returned as stored text of at most seven characters.
                    Return CType(Me(Me.tableM010_RT.SMART_PHONE_COLORColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SMART_PHONE_COLOR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Seven characters at most, compared with the 15 allowed for WEB_COLOR.
                Me(Me.tableM010_RT.SMART_PHONE_COLORColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BFM_PCC() As String
            Get
                Try 
                    ' Returns the stored text of up to 10 characters.
                    Return CType(Me(Me.tableM010_RT.BFM_PCCColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'BFM_PCC' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Ten characters at most.
                Me(Me.tableM010_RT.BFM_PCCColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AGGREGATE_DAY_KBN() As String
            Get
                Try 
                    ' Returns at most two characters of stored text.
                    Return CType(Me(Me.tableM010_RT.AGGREGATE_DAY_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'AGGREGATE_DAY_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Two characters at most.
                Me(Me.tableM010_RT.AGGREGATE_DAY_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Throws StrongTypingException on DBNull. Check IsTOUR_FLGNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOUR_FLG() As Boolean
            Get
                Try 
                    ' Same flag rule: only DBNull throws.
                    Return CType(Me(Me.tableM010_RT.TOUR_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'TOUR_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores True or False. It cannot store DBNull; SetTOUR_FLGNull does that.
                Me(Me.tableM010_RT.TOUR_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull throws StrongTypingException. A stored 0 is returned as 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOUR_GOODS_LIMIT() As Integer
            Get
                Try 
                    ' Unboxes the stored Int32, so a stored 0 comes back as 0.
                    Return CType(Me(Me.tableM010_RT.TOUR_GOODS_LIMITColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'TOUR_GOODS_LIMIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Integer is stored unchanged.
                Me(Me.tableM010_RT.TOUR_GOODS_LIMITColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull throws StrongTypingException. A stored 0 is returned as 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HOTEL_GOODS_LIMIT() As Integer
            Get
                Try 
                    ' Same pattern as TOUR_GOODS_LIMIT.
                    Return CType(Me(Me.tableM010_RT.HOTEL_GOODS_LIMITColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'HOTEL_GOODS_LIMIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Integer is stored unchanged, including negative values.
                Me(Me.tableM010_RT.HOTEL_GOODS_LIMITColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull throws StrongTypingException. A stored 0 is returned as 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPTION_GOODS_LIMIT() As Integer
            Get
                Try 
                    ' Same pattern as the other two GOODS_LIMIT columns.
                    Return CType(Me(Me.tableM010_RT.OPTION_GOODS_LIMITColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'OPTION_GOODS_LIMIT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Integer is stored unchanged.
                Me(Me.tableM010_RT.OPTION_GOODS_LIMITColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GROUP_CD() As String
            Get
                Try 
                    ' Returns the stored text of up to 20 characters.
                    Return CType(Me(Me.tableM010_RT.GROUP_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'GROUP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 20 characters. No rule in this schema ties the value to an RT_CD.
                Me(Me.tableM010_RT.GROUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_CHARGE() As String
            Get
                Try 
                    ' Returns the stored text of up to 50 characters.
                    Return CType(Me(Me.tableM010_RT.SALES_CHARGEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SALES_CHARGE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.SALES_CHARGEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_CHARGE_MAIL() As String
            Get
                Try 
                    ' Returns the stored text as is.
                    Return CType(Me(Me.tableM010_RT.SALES_CHARGE_MAILColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SALES_CHARGE_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters. No address format is checked here.
                Me(Me.tableM010_RT.SALES_CHARGE_MAILColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_CHARGE() As String
            Get
                Try 
                    ' Same pattern as SALES_CHARGE.
                    Return CType(Me(Me.tableM010_RT.ACCOUNT_CHARGEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'ACCOUNT_CHARGE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.ACCOUNT_CHARGEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_CHARGE_MAIL() As String
            Get
                Try 
                    ' Returns the stored text as is.
                    Return CType(Me(Me.tableM010_RT.ACCOUNT_CHARGE_MAILColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'ACCOUNT_CHARGE_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters, with no format check.
                Me(Me.tableM010_RT.ACCOUNT_CHARGE_MAILColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SYS_CHARGE() As String
            Get
                Try 
                    ' Same pattern as the other charge columns.
                    Return CType(Me(Me.tableM010_RT.SYS_CHARGEColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SYS_CHARGE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.SYS_CHARGEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SYS_CHARGE_MAIL() As String
            Get
                Try 
                    ' Returns the stored text as is.
                    Return CType(Me(Me.tableM010_RT.SYS_CHARGE_MAILColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'SYS_CHARGE_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters, with no format check.
                Me(Me.tableM010_RT.SYS_CHARGE_MAILColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Int32 amount. DBNull throws, so an unset price is not the same as a price of 0.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CHARGE_PRICE() As Integer
            Get
                Try 
                    ' Unboxes the stored Int32. A stored 0 is returned, while DBNull throws.
                    Return CType(Me(Me.tableM010_RT.CHARGE_PRICEColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'CHARGE_PRICE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Integer from -2147483648 to 2147483647 is stored unchanged.
                Me(Me.tableM010_RT.CHARGE_PRICEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INV_REMARKS() As String
            Get
                Try 
                    ' Returns the stored text of up to 200 characters.
                    Return CType(Me(Me.tableM010_RT.INV_REMARKSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'INV_REMARKS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 200 characters.
                Me(Me.tableM010_RT.INV_REMARKSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_ITEM() As String
            Get
                Try 
                    ' Returns the stored text of up to 100 characters.
                    Return CType(Me(Me.tableM010_RT.DISCOUNT_ITEMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DISCOUNT_ITEM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 100 characters.
                Me(Me.tableM010_RT.DISCOUNT_ITEMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Int32 amount. DBNull throws, so test IsDISCOUNT_PRICENull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISCOUNT_PRICE() As Integer
            Get
                Try 
                    ' Same Int32 pattern as CHARGE_PRICE.
                    Return CType(Me(Me.tableM010_RT.DISCOUNT_PRICEColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DISCOUNT_PRICE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stored independently of CHARGE_PRICE. Nothing here checks one against the other.
                Me(Me.tableM010_RT.DISCOUNT_PRICEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_COMMENT() As String
            Get
                Try 
                    ' Returns the stored text as is, line breaks included.
                    Return CType(Me(Me.tableM010_RT.INVOICE_COMMENTColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'INVOICE_COMMENT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Unlike most other text columns here, this one has no practical length rule, so
                ' long multi-line text is stored as given.
                Me(Me.tableM010_RT.INVOICE_COMMENTColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull throws StrongTypingException, not Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' Example: a stored date comes back with the same value. DBNull throws
                    ' StrongTypingException instead of yielding a default.
                    Return CType(Me(Me.tableM010_RT.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Any Date is accepted, including Date.MinValue, which is then a stored value
                ' rather than a null.
                Me(Me.tableM010_RT.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' Returns the stored text of up to 20 characters.
                    Return CType(Me(Me.tableM010_RT.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 20 characters.
                Me(Me.tableM010_RT.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRVL_ADD_NO_2() As String
            Get
                Try 
                    ' Returns the stored text, whatever its length.
                    Return CType(Me(Me.tableM010_RT.TRVL_ADD_NO_2Column),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'TRVL_ADD_NO_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' No MaxLength was set for this column, so strings of any length are stored.
                Me(Me.tableM010_RT.TRVL_ADD_NO_2Column) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_HOST_AIR() As String
            Get
                Try 
                    ' Same pattern as DB_HOST.
                    Return CType(Me(Me.tableM010_RT.DB_HOST_AIRColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_HOST_AIR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.DB_HOST_AIRColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_INSTANCE_AIR() As String
            Get
                Try 
                    ' Same pattern as DB_INSTANCE.
                    Return CType(Me(Me.tableM010_RT.DB_INSTANCE_AIRColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_INSTANCE_AIR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.DB_INSTANCE_AIRColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_ID_AIR() As String
            Get
                Try 
                    ' Same pattern as DB_ID.
                    Return CType(Me(Me.tableM010_RT.DB_ID_AIRColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_ID_AIR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters.
                Me(Me.tableM010_RT.DB_ID_AIRColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DB_PASSWORD_AIR() As String
            Get
                Try 
                    ' Returns the stored string unchanged.
                    Return CType(Me(Me.tableM010_RT.DB_PASSWORD_AIRColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'DB_PASSWORD_AIR' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Up to 50 characters, stored as given.
                Me(Me.tableM010_RT.DB_PASSWORD_AIRColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUSINESS_CATEGORY_KBN() As String
            Get
                Try 
                    ' Returns at most two characters of stored text.
                    Return CType(Me(Me.tableM010_RT.BUSINESS_CATEGORY_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M010_RT' にある列 'BUSINESS_CATEGORY_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Two characters at most, the last of the 60 setters.
                Me(Me.tableM010_RT.BUSINESS_CATEGORY_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True for DBNull. Use it before reading PARENT_RT_CD to avoid
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARENT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM010_RT.PARENT_RT_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, the only way to clear the column through the typed API, since
        ''' assigning Nothing to the String property is not the same call.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARENT_RT_CDNull()
            Me(Me.tableM010_RT.PARENT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRT_NM_JPNull() As Boolean
            ' DataRow.IsNull reads the default version, so during BeginEdit it reports on the
            ' proposed value. On a Deleted row it throws.
            Return Me.IsNull(Me.tableM010_RT.RT_NM_JPColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRT_NM_JPNull()
            ' Clears RT_NM_JP to DBNull. On an attached row this raises RowChanging and RowChanged
            ' with Action Change.
            Me(Me.tableM010_RT.RT_NM_JPColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRT_NM_KANANull() As Boolean
            ' True for DBNull only. An empty string returns False.
            Return Me.IsNull(Me.tableM010_RT.RT_NM_KANAColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRT_NM_KANANull()
            ' On a detached row fresh from NewM010_RTRow, the column already holds DBNull, so this
            ' changes nothing visible.
            Me(Me.tableM010_RT.RT_NM_KANAColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRT_NM_ENull() As Boolean
            ' Same test as for the other two name columns.
            Return Me.IsNull(Me.tableM010_RT.RT_NM_EColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRT_NM_ENull()
            ' Clears RT_NM_E. RT_CD has no such method, because its column forbids DBNull.
            Me(Me.tableM010_RT.RT_NM_EColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZIPCODENull() As Boolean
            ' Returns True until a ZIPCODE has been stored in the row.
            Return Me.IsNull(Me.tableM010_RT.ZIPCODEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZIPCODENull()
            ' Stores DBNull, after which the ZIPCODE getter throws until a new value is set.
            Me(Me.tableM010_RT.ZIPCODEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPREFECTURENull() As Boolean
            ' True for DBNull, False for any stored text, including "".
            Return Me.IsNull(Me.tableM010_RT.PREFECTUREColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPREFECTURENull()
            ' Clears PREFECTURE to DBNull.
            Me(Me.tableM010_RT.PREFECTUREColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS1Null() As Boolean
            ' Checks ADDRESS1 without the getter's exception.
            Return Me.IsNull(Me.tableM010_RT.ADDRESS1Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS1Null()
            ' Clears ADDRESS1.
            Me(Me.tableM010_RT.ADDRESS1Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS2Null() As Boolean
            ' Checks ADDRESS2 without the getter's exception.
            Return Me.IsNull(Me.tableM010_RT.ADDRESS2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS2Null()
            ' Clears ADDRESS2.
            Me(Me.tableM010_RT.ADDRESS2Column) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading LOSE_FLG, because the Boolean getter cannot represent
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOSE_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM010_RT.LOSE_FLGColumn)
        End Function
        
        ''' <summary>
        ''' Clears the flag to DBNull, a state the Boolean setter cannot produce.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOSE_FLGNull()
            Me(Me.tableM010_RT.LOSE_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCLOSE_MONTHNull() As Boolean
            ' Check this before reading CLOSE_MONTH to avoid StrongTypingException.
            Return Me.IsNull(Me.tableM010_RT.CLOSE_MONTHColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCLOSE_MONTHNull()
            ' Clears CLOSE_MONTH to DBNull.
            Me(Me.tableM010_RT.CLOSE_MONTHColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTRVL_REG_NONull() As Boolean
            ' Check this before reading TRVL_REG_NO.
            Return Me.IsNull(Me.tableM010_RT.TRVL_REG_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTRVL_REG_NONull()
            ' Clears TRVL_REG_NO.
            Me(Me.tableM010_RT.TRVL_REG_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_COLORNull() As Boolean
            ' Check this before reading WEB_COLOR.
            Return Me.IsNull(Me.tableM010_RT.WEB_COLORColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_COLORNull()
            ' Clears WEB_COLOR.
            Me(Me.tableM010_RT.WEB_COLORColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWEB_SERVICE_PASSWORDNull() As Boolean
            ' True when WEB_SERVICE_PASSWORD holds DBNull. An empty string counts as a value.
            Return Me.IsNull(Me.tableM010_RT.WEB_SERVICE_PASSWORDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWEB_SERVICE_PASSWORDNull()
            ' Clears WEB_SERVICE_PASSWORD to DBNull.
            Me(Me.tableM010_RT.WEB_SERVICE_PASSWORDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_HOSTNull() As Boolean
            ' True when DB_HOST holds DBNull.
            Return Me.IsNull(Me.tableM010_RT.DB_HOSTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_HOSTNull()
            ' Clears DB_HOST.
            Me(Me.tableM010_RT.DB_HOSTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_INSTANCENull() As Boolean
            ' True when DB_INSTANCE holds DBNull.
            Return Me.IsNull(Me.tableM010_RT.DB_INSTANCEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_INSTANCENull()
            ' Clears DB_INSTANCE.
            Me(Me.tableM010_RT.DB_INSTANCEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_IDNull() As Boolean
            ' True when DB_ID holds DBNull.
            Return Me.IsNull(Me.tableM010_RT.DB_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_IDNull()
            ' Clears DB_ID.
            Me(Me.tableM010_RT.DB_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_PASSWORDNull() As Boolean
            ' True when DB_PASSWORD holds DBNull.
            Return Me.IsNull(Me.tableM010_RT.DB_PASSWORDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_PASSWORDNull()
            ' Clears DB_PASSWORD.
            Me(Me.tableM010_RT.DB_PASSWORDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTICKET_FLGNull() As Boolean
            ' The only way to tell an unset TICKET_FLG from a stored value without catching an
            ' exception.
            Return Me.IsNull(Me.tableM010_RT.TICKET_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTICKET_FLGNull()
            ' Clears the flag to DBNull, a state the Boolean setter cannot produce.
            Me(Me.tableM010_RT.TICKET_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHOTEL_FLGNull() As Boolean
            ' Check this before reading HOTEL_FLG.
            Return Me.IsNull(Me.tableM010_RT.HOTEL_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHOTEL_FLGNull()
            ' Clears HOTEL_FLG to DBNull.
            Me(Me.tableM010_RT.HOTEL_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAND_FLGNull() As Boolean
            ' Check this before reading LAND_FLG.
            Return Me.IsNull(Me.tableM010_RT.LAND_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAND_FLGNull()
            ' Clears LAND_FLG to DBNull.
            Me(Me.tableM010_RT.LAND_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOPERATOR_FLGNull() As Boolean
            ' Check this before reading OPERATOR_FLG.
            Return Me.IsNull(Me.tableM010_RT.OPERATOR_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOPERATOR_FLGNull()
            ' Clears OPERATOR_FLG to DBNull.
            Me(Me.tableM010_RT.OPERATOR_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOPTION_FLGNull() As Boolean
            ' Check this before reading OPTION_FLG.
            Return Me.IsNull(Me.tableM010_RT.OPTION_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOPTION_FLGNull()
            ' Clears OPTION_FLG to DBNull.
            Me(Me.tableM010_RT.OPTION_FLGColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading USER_LIMIT. It is the only way to tell an unset limit from
        ''' a stored one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSER_LIMITNull() As Boolean
            Return Me.IsNull(Me.tableM010_RT.USER_LIMITColumn)
        End Function
        
        ''' <summary>
        ''' Clears the limit to DBNull, a state the Integer setter cannot produce.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSER_LIMITNull()
            Me(Me.tableM010_RT.USER_LIMITColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSER_KBNNull() As Boolean
            ' Check this before reading USER_KBN.
            Return Me.IsNull(Me.tableM010_RT.USER_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSER_KBNNull()
            ' Clears USER_KBN.
            Me(Me.tableM010_RT.USER_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTICKET_LIMIT_NUMNull() As Boolean
            ' Tells an unset TICKET_LIMIT_NUM from a stored 0.
            Return Me.IsNull(Me.tableM010_RT.TICKET_LIMIT_NUMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTICKET_LIMIT_NUMNull()
            ' Clears the limit to DBNull, which the Integer setter cannot do.
            Me(Me.tableM010_RT.TICKET_LIMIT_NUMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTP_SERVERNull() As Boolean
            ' Check this before reading SMTP_SERVER.
            Return Me.IsNull(Me.tableM010_RT.SMTP_SERVERColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTP_SERVERNull()
            ' Clears SMTP_SERVER.
            Me(Me.tableM010_RT.SMTP_SERVERColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTP_PORTNull() As Boolean
            ' Check this before reading SMTP_PORT. An empty string is not DBNull.
            Return Me.IsNull(Me.tableM010_RT.SMTP_PORTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTP_PORTNull()
            ' Clears SMTP_PORT to DBNull.
            Me(Me.tableM010_RT.SMTP_PORTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTP_USERNull() As Boolean
            ' Check this before reading SMTP_USER.
            Return Me.IsNull(Me.tableM010_RT.SMTP_USERColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTP_USERNull()
            ' Clears SMTP_USER.
            Me(Me.tableM010_RT.SMTP_USERColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMTP_PASSWORDNull() As Boolean
            ' Check this before reading SMTP_PASSWORD.
            Return Me.IsNull(Me.tableM010_RT.SMTP_PASSWORDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMTP_PASSWORDNull()
            ' Clears SMTP_PASSWORD.
            Me(Me.tableM010_RT.SMTP_PASSWORDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLOGO_URLNull() As Boolean
            ' Check this before reading LOGO_URL.
            Return Me.IsNull(Me.tableM010_RT.LOGO_URLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLOGO_URLNull()
            ' Clears LOGO_URL.
            Me(Me.tableM010_RT.LOGO_URLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHP_URLNull() As Boolean
            ' Check this before reading HP_URL.
            Return Me.IsNull(Me.tableM010_RT.HP_URLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHP_URLNull()
            ' Clears HP_URL.
            Me(Me.tableM010_RT.HP_URLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPORTAL_FLGNull() As Boolean
            ' Check this before reading PORTAL_FLG.
            Return Me.IsNull(Me.tableM010_RT.PORTAL_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPORTAL_FLGNull()
            ' Clears PORTAL_FLG to DBNull.
            Me(Me.tableM010_RT.PORTAL_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSMART_PHONE_COLORNull() As Boolean
            ' Check this before reading SMART_PHONE_COLOR.
            Return Me.IsNull(Me.tableM010_RT.SMART_PHONE_COLORColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSMART_PHONE_COLORNull()
            ' Clears SMART_PHONE_COLOR.
            Me(Me.tableM010_RT.SMART_PHONE_COLORColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBFM_PCCNull() As Boolean
            ' Check this before reading BFM_PCC.
            Return Me.IsNull(Me.tableM010_RT.BFM_PCCColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBFM_PCCNull()
            ' Clears BFM_PCC.
            Me(Me.tableM010_RT.BFM_PCCColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAGGREGATE_DAY_KBNNull() As Boolean
            ' Check this before reading AGGREGATE_DAY_KBN.
            Return Me.IsNull(Me.tableM010_RT.AGGREGATE_DAY_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAGGREGATE_DAY_KBNNull()
            ' Clears AGGREGATE_DAY_KBN.
            Me(Me.tableM010_RT.AGGREGATE_DAY_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOUR_FLGNull() As Boolean
            ' Check this before reading TOUR_FLG.
            Return Me.IsNull(Me.tableM010_RT.TOUR_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOUR_FLGNull()
            ' Clears TOUR_FLG to DBNull.
            Me(Me.tableM010_RT.TOUR_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOUR_GOODS_LIMITNull() As Boolean
            ' Tells an unset TOUR_GOODS_LIMIT from a stored 0.
            Return Me.IsNull(Me.tableM010_RT.TOUR_GOODS_LIMITColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOUR_GOODS_LIMITNull()
            ' Clears the limit to DBNull.
            Me(Me.tableM010_RT.TOUR_GOODS_LIMITColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHOTEL_GOODS_LIMITNull() As Boolean
            ' Tells an unset HOTEL_GOODS_LIMIT from a stored 0.
            Return Me.IsNull(Me.tableM010_RT.HOTEL_GOODS_LIMITColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHOTEL_GOODS_LIMITNull()
            ' Clears the limit to DBNull.
            Me(Me.tableM010_RT.HOTEL_GOODS_LIMITColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOPTION_GOODS_LIMITNull() As Boolean
            ' Tells an unset OPTION_GOODS_LIMIT from a stored 0.
            Return Me.IsNull(Me.tableM010_RT.OPTION_GOODS_LIMITColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOPTION_GOODS_LIMITNull()
            ' Clears the limit to DBNull.
            Me(Me.tableM010_RT.OPTION_GOODS_LIMITColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGROUP_CDNull() As Boolean
            ' Check this before reading GROUP_CD.
            Return Me.IsNull(Me.tableM010_RT.GROUP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGROUP_CDNull()
            ' Clears GROUP_CD.
            Me(Me.tableM010_RT.GROUP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_CHARGENull() As Boolean
            ' Check this before reading SALES_CHARGE.
            Return Me.IsNull(Me.tableM010_RT.SALES_CHARGEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_CHARGENull()
            ' Clears SALES_CHARGE.
            Me(Me.tableM010_RT.SALES_CHARGEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_CHARGE_MAILNull() As Boolean
            ' Check this before reading SALES_CHARGE_MAIL.
            Return Me.IsNull(Me.tableM010_RT.SALES_CHARGE_MAILColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_CHARGE_MAILNull()
            ' Clears SALES_CHARGE_MAIL.
            Me(Me.tableM010_RT.SALES_CHARGE_MAILColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_CHARGENull() As Boolean
            ' Check this before reading ACCOUNT_CHARGE.
            Return Me.IsNull(Me.tableM010_RT.ACCOUNT_CHARGEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_CHARGENull()
            ' Clears ACCOUNT_CHARGE.
            Me(Me.tableM010_RT.ACCOUNT_CHARGEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_CHARGE_MAILNull() As Boolean
            ' Check this before reading ACCOUNT_CHARGE_MAIL.
            Return Me.IsNull(Me.tableM010_RT.ACCOUNT_CHARGE_MAILColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_CHARGE_MAILNull()
            ' Clears ACCOUNT_CHARGE_MAIL.
            Me(Me.tableM010_RT.ACCOUNT_CHARGE_MAILColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSYS_CHARGENull() As Boolean
            ' Check this before reading SYS_CHARGE.
            Return Me.IsNull(Me.tableM010_RT.SYS_CHARGEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSYS_CHARGENull()
            ' Clears SYS_CHARGE.
            Me(Me.tableM010_RT.SYS_CHARGEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSYS_CHARGE_MAILNull() As Boolean
            ' Check this before reading SYS_CHARGE_MAIL.
            Return Me.IsNull(Me.tableM010_RT.SYS_CHARGE_MAILColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSYS_CHARGE_MAILNull()
            ' Clears SYS_CHARGE_MAIL.
            Me(Me.tableM010_RT.SYS_CHARGE_MAILColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading CHARGE_PRICE, whose getter throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCHARGE_PRICENull() As Boolean
            Return Me.IsNull(Me.tableM010_RT.CHARGE_PRICEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCHARGE_PRICENull()
            ' Clears CHARGE_PRICE to DBNull, which differs from storing 0.
            Me(Me.tableM010_RT.CHARGE_PRICEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINV_REMARKSNull() As Boolean
            ' Check this before reading INV_REMARKS.
            Return Me.IsNull(Me.tableM010_RT.INV_REMARKSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINV_REMARKSNull()
            ' Clears INV_REMARKS.
            Me(Me.tableM010_RT.INV_REMARKSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_ITEMNull() As Boolean
            ' Check this before reading DISCOUNT_ITEM.
            Return Me.IsNull(Me.tableM010_RT.DISCOUNT_ITEMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_ITEMNull()
            ' Clears DISCOUNT_ITEM.
            Me(Me.tableM010_RT.DISCOUNT_ITEMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISCOUNT_PRICENull() As Boolean
            ' Tells an unset DISCOUNT_PRICE from a stored 0.
            Return Me.IsNull(Me.tableM010_RT.DISCOUNT_PRICEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISCOUNT_PRICENull()
            ' Clears DISCOUNT_PRICE to DBNull, which the Integer setter cannot do.
            Me(Me.tableM010_RT.DISCOUNT_PRICEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_COMMENTNull() As Boolean
            ' Check this before reading INVOICE_COMMENT.
            Return Me.IsNull(Me.tableM010_RT.INVOICE_COMMENTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_COMMENTNull()
            ' Clears INVOICE_COMMENT.
            Me(Me.tableM010_RT.INVOICE_COMMENTColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Check this before reading EDIT_TIME, whose getter throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM010_RT.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Clears EDIT_TIME to DBNull, a state the Date setter cannot produce.
            Me(Me.tableM010_RT.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            ' Check this before reading EDIT_MGR_CD.
            Return Me.IsNull(Me.tableM010_RT.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            ' Clears EDIT_MGR_CD.
            Me(Me.tableM010_RT.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTRVL_ADD_NO_2Null() As Boolean
            ' Check this before reading TRVL_ADD_NO_2.
            Return Me.IsNull(Me.tableM010_RT.TRVL_ADD_NO_2Column)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTRVL_ADD_NO_2Null()
            ' Clears TRVL_ADD_NO_2.
            Me(Me.tableM010_RT.TRVL_ADD_NO_2Column) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_HOST_AIRNull() As Boolean
            ' Check this before reading DB_HOST_AIR.
            Return Me.IsNull(Me.tableM010_RT.DB_HOST_AIRColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_HOST_AIRNull()
            ' Clears DB_HOST_AIR.
            Me(Me.tableM010_RT.DB_HOST_AIRColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_INSTANCE_AIRNull() As Boolean
            ' Check this before reading DB_INSTANCE_AIR.
            Return Me.IsNull(Me.tableM010_RT.DB_INSTANCE_AIRColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_INSTANCE_AIRNull()
            ' Clears DB_INSTANCE_AIR.
            Me(Me.tableM010_RT.DB_INSTANCE_AIRColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_ID_AIRNull() As Boolean
            ' Check this before reading DB_ID_AIR.
            Return Me.IsNull(Me.tableM010_RT.DB_ID_AIRColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_ID_AIRNull()
            ' Clears DB_ID_AIR.
            Me(Me.tableM010_RT.DB_ID_AIRColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDB_PASSWORD_AIRNull() As Boolean
            ' Check this before reading DB_PASSWORD_AIR.
            Return Me.IsNull(Me.tableM010_RT.DB_PASSWORD_AIRColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDB_PASSWORD_AIRNull()
            ' Clears DB_PASSWORD_AIR.
            Me(Me.tableM010_RT.DB_PASSWORD_AIRColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBUSINESS_CATEGORY_KBNNull() As Boolean
            ' Check this before reading BUSINESS_CATEGORY_KBN.
            Return Me.IsNull(Me.tableM010_RT.BUSINESS_CATEGORY_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBUSINESS_CATEGORY_KBNNull()
            ' Clears BUSINESS_CATEGORY_KBN, the last of the 59 nullable columns; only RT_CD lacks
            ' a Set...Null method.
            Me(Me.tableM010_RT.BUSINESS_CATEGORY_KBNColumn) = System.Convert.DBNull
        End Sub
    End Class
    
End Class
