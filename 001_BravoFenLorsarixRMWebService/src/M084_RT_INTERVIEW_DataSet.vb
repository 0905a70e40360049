' Defines a typed DataSet holding one table, M084_RT_INTERVIEW, with ten typed columns and a
' unique primary key made of RT_CD and DISP_RANK together. The outer class builds the table in
' InitClass and keeps a reference to it in a field. InitVars re-binds that field whenever the
' schema is rebuilt from binary data, XML, a clone, or after a table is removed, and it must run
' before typed access works. The nested table class caches its DataColumn objects the same way,
' and the nested row class reads and writes values through those cached columns. Row changes are
' re-raised as typed events carrying the row and the action. Two shared schema-provider functions
' describe the types to XML serialization and add the DataSet schema to a schema set only when no
' byte-identical copy is already there.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProvider names the shared GetTypedDataSetSchema function, so XmlSerializer asks that
''' function for this type's schema instead of reflecting over its members. XmlRoot fixes the
''' element name used when an instance is serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M084_RT_INTERVIEW_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.ComponentModel.ToolboxItem(true)>  _
Public Class M084_RT_INTERVIEW_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it, and InitVars re-reads it from
    ''' the Tables collection by name. It becomes Nothing whenever that table is absent.
    ''' </summary>
    Private tableM084_RT_INTERVIEW As M084_RT_INTERVIEWDataTable
    
    ''' <summary>
    ''' Held here rather than in the base class because the property is overridden. Clone copies it
    ''' explicitly, and InitClass sets it to IncludeSchema again.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the table and its constraints are set up as
        ' one initialization step, before any handler is attached.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections. SchemaChanged re-binds the cached table field when
        ' a table or relation is removed, so the typed property never keeps pointing at a detached
        ' table.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing false tells the base not to construct a schema itself. Each branch below builds
        ' it.
        MyBase.New(info, context, false)
        ' In the binary format the base has already restored the tables, and the typed table's own
        ' deserialization constructor bound its columns. Passing false to InitVars therefore only
        ' re-reads the table field and skips the column re-bind.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text travels in the serialization data under the "XmlSchema" key and must be
        ' read before any rows, because the rows need columns to land in.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a plain DataSet first. A typed table
        ' wrapper is then built from it, and the remaining settings and schema are copied across.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' The copy constructor of the typed table takes only table-level settings, not
            ' columns. The table added here is therefore empty until the Merge below brings in its
            ' columns.
            If (Not (ds.Tables("M084_RT_INTERVIEW")) Is Nothing) Then
                MyBase.Tables.Add(New M084_RT_INTERVIEWDataTable(ds.Tables("M084_RT_INTERVIEW")))
            End If
            ' These DataSet-level settings are copied one by one because Merge copies schema and
            ' rows, not these properties.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge create the columns of the typed table, along
            ' with any other tables in the incoming schema.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Runs only after the merge, because the column fields can be bound only once the
            ' columns exist.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema text is read straight into this instance instead of
            ' through a temporary DataSet.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data into the schema built above. Calling this before the schema exists
        ' would leave the rows no columns to fill.
        Me.GetSerializationData(info, context)
        ' The handlers are attached only after the schema and data are loaded, matching the other
        ' constructors.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M084_RT_INTERVIEW As M084_RT_INTERVIEWDataTable
        Get
            ' Returns the field that InitClass or InitVars set. After a schema load without this
            ' table, it returns Nothing.
            Return Me.tableM084_RT_INTERVIEW
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            ' Returns the stored mode, which Clone copies to the new instance and InitClass resets
            ' to IncludeSchema.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables As DataTableCollection
        Get
            ' Shadows the base property only to mark it Hidden for designer serialization. The
            ' collection returned is the base one.
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As DataRelationCollection
        Get
            ' Same as Tables: the base collection, hidden from designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the fixed schema inside BeginInit and EndInit. Unlike the public constructor,
        ' it attaches no SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        ' After the base clone, InitVars points the clone's cached table field and column fields
        ' at the clone's own table. The mode is copied because it lives in a field of this class,
        ' not in the base.
        Dim cln As M084_RT_INTERVIEW_DataSet = CType(MyBase.Clone, M084_RT_INTERVIEW_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the Tables collection out of designer serialization. The typed
        ' table is described by the class itself.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same for Relations. No relations are defined in this DataSet.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Called when XmlSerializer reads this type. With IncludeSchema, the incoming XML carries
        ' its own schema and is rebuilt as in the deserialization constructor. Otherwise it is
        ' read into the existing typed table.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables first. Without it, adding the new typed table would
            ' collide by name with the one InitClass created.
            Me.Reset
            ' ReadXml on a plain DataSet picks up both the inline schema and the rows. The Merge
            ' below then moves them into this instance.
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M084_RT_INTERVIEW")) Is Nothing) Then
                MyBase.Tables.Add(New M084_RT_INTERVIEWDataTable(ds.Tables("M084_RT_INTERVIEW")))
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
            ' The existing schema from InitClass is kept and the rows are read into it. InitVars
            ' then re-binds the fields in case the read changed the columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Writes this DataSet's XSD into memory and parses it back as an XmlSchema object. The
        ' schema providers below use that object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds after writing. Otherwise XmlSchema.Read would start at the end of the stream and
        ' find nothing to read.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The default form re-binds both the table field and that table's column fields.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. A missing table makes the field Nothing. A table of that
        ' name that is only a plain DataTable makes the CType cast throw InvalidCastException.
        Me.tableM084_RT_INTERVIEW = CType(MyBase.Tables("M084_RT_INTERVIEW"),M084_RT_INTERVIEWDataTable)
        ' Passing false skips re-binding the columns. The binary deserialization path uses it
        ' because the table's own constructor has already done that.
        If (initTable = true) Then
            If (Not (Me.tableM084_RT_INTERVIEW) Is Nothing) Then
                Me.tableM084_RT_INTERVIEW.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' These values define the schema identity. The Namespace is also the target namespace that
        ' GetTypedDataSetSchema looks for in a schema set.
        Me.DataSetName = "M084_RT_INTERVIEW_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M084_RT_INTERVIEW_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The table's parameterless constructor builds all ten columns and the key constraint
        ' before the table is added here.
        Me.tableM084_RT_INTERVIEW = New M084_RT_INTERVIEWDataTable()
        MyBase.Tables.Add(Me.tableM084_RT_INTERVIEW)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM084_RT_INTERVIEW() As Boolean
        ' Returning false keeps the typed table property out of designer serialization, like
        ' ShouldSerializeTables.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a re-bind. For example, removing the table from Tables makes
        ' InitVars set the field to Nothing, so the M084_RT_INTERVIEW property stops returning the
        ' detached table. Additions are ignored.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the full XSD. The returned complex type
        ' is only a wrapper whose single xs:any particle accepts elements of that namespace.
        Dim ds As M084_RT_INTERVIEW_DataSet = New M084_RT_INTERVIEW_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' The actual element definitions live in dsSchema, which is added to the set below unless
        ' an identical copy is already present.
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When schemas already exist for this namespace, each one is serialized and compared byte
        ' by byte with this schema. This keeps repeated calls from adding the same schema twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this schema's bytes once. s2 is refilled for each candidate in the set.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write keeps bytes from a previous, longer
                    ' candidate from trailing after a shorter one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Differing lengths rule out a match without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' AndAlso stops reading at the first mismatch. For example, with two
                        ' 1200-byte schemas differing at offset 899, the loop stops with Position
                        ' 900, not 1200, so the candidate is not treated as identical.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Position at the end means every byte matched. The schema is already in
                        ' the set, so the wrapper type is returned without adding anything.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Finally closes both streams on every path, including the early return above.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no set entry for the namespace matches byte for byte. A different schema
        ' with the same target namespace therefore ends up alongside the existing ones.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M084_RT_INTERVIEWRowChangeEventHandler(ByVal sender As Object, ByVal e As M084_RT_INTERVIEWRowChangeEvent)
    
    ''' <summary>
    ''' GetTypedTableSchema serves as the XML schema provider when the table is serialized on its
    ''' own. IEnumerable lets callers loop over the rows directly.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M084_RT_INTERVIEWDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is cached so that row accessors index by DataColumn instead of looking
        ''' a name up on every access. InitClass sets the fields, and InitVars re-reads them.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnDISP_RANK As DataColumn
        
        Private columnTITLE As DataColumn
        
        Private columnSUB_TITLE As DataColumn
        
        Private columnURL As DataColumn
        
        Private columnINTERVIEW_DAY As DataColumn
        
        Private columnDISP_FLG As DataColumn
        
        Private columnEDIT_EMP_CD As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_MGR_CD As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass. The outer DataSet's InitVars later finds the
            ' table by that name.
            Me.TableName = "M084_RT_INTERVIEW"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Used when rebuilding from a loaded schema. It copies only table-level settings, so
            ' the new table has no columns until a Merge adds them. table must belong to a
            ' DataSet, because its DataSet property is dereferenced.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' DataSet. Otherwise the new table keeps inheriting them from whichever DataSet it
            ' joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two cultures with the same name count
            ' as equal.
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
            ' The base restores the columns from the serialized data. InitVars then binds the
            ' cached column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column accessor returns its cached field. The field is Nothing before InitClass or
        ''' InitVars has run, and after InitVars for any column the loaded schema lacks.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISP_RANKColumn() As DataColumn
            Get
                Return Me.columnDISP_RANK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TITLEColumn() As DataColumn
            Get
                Return Me.columnTITLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUB_TITLEColumn() As DataColumn
            Get
                Return Me.columnSUB_TITLE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property URLColumn() As DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INTERVIEW_DAYColumn() As DataColumn
            Get
                Return Me.columnINTERVIEW_DAY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DISP_FLGColumn() As DataColumn
            Get
                Return Me.columnDISP_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_EMP_CDColumn() As DataColumn
            Get
                Return Me.columnEDIT_EMP_CD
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
                ' Counts every entry in Rows. Rows marked Deleted but not yet accepted are
                ' included.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M084_RT_INTERVIEWRow
            Get
                ' The cast to the typed row always succeeds because NewRowFromBuilder creates
                ' every row of this table. An out-of-range index throws from Rows.
                Return CType(Me.Rows(index),M084_RT_INTERVIEWRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events fire from the OnRow overrides below, after the base DataTable
        ''' events for the same change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M084_RT_INTERVIEWRowChanging As M084_RT_INTERVIEWRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M084_RT_INTERVIEWRowChanged As M084_RT_INTERVIEWRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M084_RT_INTERVIEWRowDeleting As M084_RT_INTERVIEWRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M084_RT_INTERVIEWRowDeleted As M084_RT_INTERVIEWRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM084_RT_INTERVIEWRow(ByVal row As M084_RT_INTERVIEWRow)
            ' Rows.Add enforces the table's rules, so a row with a null RT_CD or DISP_RANK, or a
            ' duplicate key pair, is rejected.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM084_RT_INTERVIEWRow(ByVal RT_CD As String, ByVal DISP_RANK As Integer, ByVal TITLE As String, ByVal SUB_TITLE As String, ByVal URL As String, ByVal INTERVIEW_DAY As Date, ByVal DISP_FLG As Boolean, ByVal EDIT_EMP_CD As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M084_RT_INTERVIEWRow
            ' Builds, fills and adds a row in one call. The array order must match the column
            ' order in InitClass, because ItemArray assigns by position.
            Dim rowM084_RT_INTERVIEWRow As M084_RT_INTERVIEWRow = CType(Me.NewRow,M084_RT_INTERVIEWRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, DISP_RANK, TITLE, SUB_TITLE, URL, INTERVIEW_DAY, DISP_FLG, EDIT_EMP_CD, EDIT_TIME, EDIT_MGR_CD}
            ' ItemArray checks each value against its column. For example, a TITLE longer than 200
            ' characters is rejected before the row is added.
            rowM084_RT_INTERVIEWRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM084_RT_INTERVIEWRow)
            Return rowM084_RT_INTERVIEWRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDDISP_RANK(ByVal RT_CD As String, ByVal DISP_RANK As Integer) As M084_RT_INTERVIEWRow
            ' Works because InitClass made the composite unique constraint the primary key. Values
            ' must be given in key order, RT_CD then DISP_RANK, and Nothing is returned when no
            ' row has that pair.
            Return CType(Me.Rows.Find(New Object() {RT_CD, DISP_RANK}),M084_RT_INTERVIEWRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the underlying rows untyped. Callers get DataRow objects as Object and
            ' cast them to the typed row.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base clone copies the schema only. InitVars binds the clone's column fields to
            ' the clone's own columns, not to this table's.
            Dim cln As M084_RT_INTERVIEWDataTable = CType(MyBase.Clone,M084_RT_INTERVIEWDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs a new table of the same type, so clones stay
            ' typed.
            Return New M084_RT_INTERVIEWDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A column missing from a loaded schema leaves its field
            ' Nothing, and the row accessor for it then fails.
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnDISP_RANK = MyBase.Columns("DISP_RANK")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnSUB_TITLE = MyBase.Columns("SUB_TITLE")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnINTERVIEW_DAY = MyBase.Columns("INTERVIEW_DAY")
            Me.columnDISP_FLG = MyBase.Columns("DISP_FLG")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these additions sets the column order that the value-based
            ' AddM084_RT_INTERVIEWRow relies on. MappingType.Element writes each column as a child
            ' element in XML.
            Me.columnRT_CD = New DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnDISP_RANK = New DataColumn("DISP_RANK", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISP_RANK)
            Me.columnTITLE = New DataColumn("TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnSUB_TITLE = New DataColumn("SUB_TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUB_TITLE)
            Me.columnURL = New DataColumn("URL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnINTERVIEW_DAY = New DataColumn("INTERVIEW_DAY", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINTERVIEW_DAY)
            Me.columnDISP_FLG = New DataColumn("DISP_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISP_FLG)
            Me.columnEDIT_EMP_CD = New DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The final true makes this constraint the primary key. Uniqueness applies to the
            ' pair, so ("A", 1) and ("A", 2) can coexist while a second ("A", 1) is rejected.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnDISP_RANK}, true))
            ' Only the two key columns disallow DBNull. The eight others accept it, which is why
            ' their row getters catch cast failures.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength limits apply only to the string columns. Longer values are rejected when
            ' assigned.
            Me.columnRT_CD.MaxLength = 20
            Me.columnDISP_RANK.AllowDBNull = false
            Me.columnTITLE.MaxLength = 200
            Me.columnSUB_TITLE.MaxLength = 200
            Me.columnURL.MaxLength = 200
            Me.columnEDIT_EMP_CD.MaxLength = 20
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM084_RT_INTERVIEWRow() As M084_RT_INTERVIEWRow
            ' The new row is detached and holds column defaults. It joins the table only when
            ' passed to AddM084_RT_INTERVIEWRow.
            Return CType(Me.NewRow,M084_RT_INTERVIEWRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Overriding the builder makes every row this table creates a typed row, which the
            ' casts elsewhere in this file depend on.
            Return New M084_RT_INTERVIEWRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base DataTable which row type this table uses.
            Return GetType(M084_RT_INTERVIEWRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base event fires first. The typed event then wraps the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent M084_RT_INTERVIEWRowChanged(Me, New M084_RT_INTERVIEWRowChangeEvent(CType(e.Row,M084_RT_INTERVIEWRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before the change is committed. A handler that throws here stops the change.
            MyBase.OnRowChanging(e)
            RaiseEvent M084_RT_INTERVIEWRowChanging(Me, New M084_RT_INTERVIEWRowChangeEvent(CType(e.Row,M084_RT_INTERVIEWRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after deletion. The row is then in the Deleted state, so its current values
            ' can no longer be read.
            MyBase.OnRowDeleted(e)
            RaiseEvent M084_RT_INTERVIEWRowDeleted(Me, New M084_RT_INTERVIEWRowChangeEvent(CType(e.Row,M084_RT_INTERVIEWRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before deletion, while the row's values are still readable.
            MyBase.OnRowDeleting(e)
            RaiseEvent M084_RT_INTERVIEWRowDeleting(Me, New M084_RT_INTERVIEWRowChangeEvent(CType(e.Row,M084_RT_INTERVIEWRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM084_RT_INTERVIEWRow(ByVal row As M084_RT_INTERVIEWRow)
            ' Rows.Remove deletes the row and accepts that deletion at once, so no Deleted row is
            ' left behind for change tracking.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the wrapper type used when the table is serialized alone: any number of XML
            ' Schema elements, then one diffgram element. Two fixed attributes name the DataSet
            ' namespace and the table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M084_RT_INTERVIEW_DataSet = New M084_RT_INTERVIEW_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 makes the inline schema part optional.
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue makes MaxOccurs unbounded, so any number of schema elements may
            ' precede the data.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is expected, carrying the rows.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' A throwaway DataSet instance supplies the namespace so the attribute stays in step
            ' with InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M084_RT_INTERVIEWDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The same XSD the DataSet provider uses. It goes into the set through the same
            ' byte-by-byte check as in GetTypedDataSetSchema.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in GetTypedDataSetSchema, an existing schema for this namespace counts as present
            ' only if it matches this schema byte for byte.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Truncating before each write stops a shorter candidate from being
                        ' compared against leftover bytes.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte. Reaching the end of s1 means
                            ' every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' An identical schema is already present, so the wrapper type is
                                ' returned and nothing is added.
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the loop returns early or runs to
                    ' completion.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical copy is present, so the schema is added to the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M084_RT_INTERVIEWRow
        Inherits DataRow
        
        ''' <summary>
        ''' Captured once at construction so every accessor can reach the cached columns without a
        ''' cast.
        ''' </summary>
        Private tableM084_RT_INTERVIEW As M084_RT_INTERVIEWDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The cast holds because only the typed table's NewRowFromBuilder calls this
            ' constructor.
            Me.tableM084_RT_INTERVIEW = CType(Me.Table,M084_RT_INTERVIEWDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                ' RT_CD is a key column, so no DBNull handling is done. On a fresh row from
                ' NewM084_RT_INTERVIEWRow whose RT_CD is still unset, the plain cast exception
                ' surfaces.
                Return CType(Me(Me.tableM084_RT_INTERVIEW.RT_CDColumn),String)
            End Get
            Set
                ' Stored through the cached column. The 20-character limit and the non-null rule
                ' apply here, and key uniqueness is checked once the row is in the table.
                Me(Me.tableM084_RT_INTERVIEW.RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISP_RANK() As Integer
            Get
                ' Unboxes an Integer. As with RT_CD, DBNull on an unset new row is not wrapped in
                ' a StrongTypingException.
                Return CType(Me(Me.tableM084_RT_INTERVIEW.DISP_RANKColumn),Integer)
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.DISP_RANKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TITLE() As String
            Get
                Try 
                    ' TITLE allows DBNull. Casting DBNull to String throws InvalidCastException,
                    ' which is rethrown as a StrongTypingException naming the table and column, so
                    ' check IsTITLENull first.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.TITLEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Values longer than 200 characters are rejected by the column's MaxLength.
                Me(Me.tableM084_RT_INTERVIEW.TITLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUB_TITLE() As String
            Get
                Try 
                    ' Same pattern as TITLE: DBNull surfaces as a StrongTypingException, so check
                    ' IsSUB_TITLENull first.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.SUB_TITLEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'SUB_TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.SUB_TITLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property URL() As String
            Get
                Try 
                    ' Same DBNull handling as TITLE. The value is kept as plain text with a
                    ' 200-character limit.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.URLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.URLColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INTERVIEW_DAY() As Date
            Get
                Try 
                    ' A DBNull date cannot be returned as a Date, so reading an unset value throws
                    ' a StrongTypingException instead of yielding a default date.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.INTERVIEW_DAYColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'INTERVIEW_DAY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.INTERVIEW_DAYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISP_FLG() As Boolean
            Get
                Try 
                    ' DBNull is not treated as False. Reading an unset flag throws a
                    ' StrongTypingException, so test IsDISP_FLGNull when the value may be missing.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.DISP_FLGColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'DISP_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.DISP_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    ' Same DBNull handling as TITLE. Assigned values are limited to 20 characters.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' Same DBNull handling as INTERVIEW_DAY. An unset value throws rather than
                    ' returning a default date.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' Same DBNull handling as TITLE, with a 20-character limit.
                    Return CType(Me(Me.tableM084_RT_INTERVIEW.EDIT_MGR_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M084_RT_INTERVIEW' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM084_RT_INTERVIEW.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTITLENull() As Boolean
            ' Checks the stored value for DBNull. Call it before the TITLE getter, which throws on
            ' DBNull.
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.TITLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTITLENull()
            ' Allowed because TITLE accepts DBNull. Afterwards the TITLE getter throws until a new
            ' value is set.
            Me(Me.tableM084_RT_INTERVIEW.TITLEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUB_TITLENull() As Boolean
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.SUB_TITLEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUB_TITLENull()
            ' Stores DBNull. SUB_TITLE then reads as null only through IsSUB_TITLENull, not
            ' through its getter.
            Me(Me.tableM084_RT_INTERVIEW.SUB_TITLEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.URLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetURLNull()
            Me(Me.tableM084_RT_INTERVIEW.URLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINTERVIEW_DAYNull() As Boolean
            ' The only way to test for a missing date without catching an exception from the
            ' getter.
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.INTERVIEW_DAYColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINTERVIEW_DAYNull()
            Me(Me.tableM084_RT_INTERVIEW.INTERVIEW_DAYColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDISP_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.DISP_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDISP_FLGNull()
            ' Clears the flag to DBNull, which is distinct from False and makes the DISP_FLG
            ' getter throw.
            Me(Me.tableM084_RT_INTERVIEW.DISP_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            ' Stores DBNull in EDIT_EMP_CD. The getter then throws until a value is assigned.
            Me(Me.tableM084_RT_INTERVIEW.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Stores DBNull in EDIT_TIME. IsEDIT_TIMENull then returns True.
            Me(Me.tableM084_RT_INTERVIEW.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM084_RT_INTERVIEW.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            ' Stores DBNull in EDIT_MGR_CD. The getter throws until a new value is set.
            Me(Me.tableM084_RT_INTERVIEW.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M084_RT_INTERVIEWRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and exposed read-only, so handlers cannot swap the row an
        ''' event refers to.
        ''' </summary>
        Private eventRow As M084_RT_INTERVIEWRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M084_RT_INTERVIEWRow, ByVal action As DataRowAction)
            MyBase.New
            ' The row is passed in already cast by the table's OnRow overrides.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M084_RT_INTERVIEWRow
            Get
                ' The typed row the event concerns. In RowDeleted handlers its current values can
                ' no longer be read.
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                ' Lets handlers sharing one delegate tell additions, changes and deletions apart.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
