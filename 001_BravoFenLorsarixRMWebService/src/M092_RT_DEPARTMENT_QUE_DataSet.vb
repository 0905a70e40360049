' Defines a typed DataSet that holds one table, M092_RT_DEPARTMENT_QUE, with eleven columns keyed
' on the composite of RT_CD, DEPARTMENT_CD, QUE_KBN and SEQ. It also defines the typed row class
' and the row-event class for that table. The DataSet constructor builds the table through
' InitClass. The binary and schema-including deserialization paths, XML reading, Clone and table
' removal all call InitVars, which looks the table and its columns up by name and rebinds the
' cached fields. Typed rows read and write every value through those cached column objects, so the
' fields must be rebound whenever the underlying table or column objects are replaced. The two
' shared schema functions describe the DataSet and the table to XML serialization, and they add
' the DataSet schema to a schema set unless a byte-identical copy is already there.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml
Imports System.Xml.Serialization


''' <summary>
''' The schema mode starts as IncludeSchema, so serialized forms carry the schema along with the
''' data. The XmlSchemaProvider attribute sends XML schema generation to GetTypedDataSetSchema
''' instead of reflecting over members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M092_RT_DEPARTMENT_QUE_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M092_RT_DEPARTMENT_QUE_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached typed reference to the table of that name in Tables. InitVars sets it. It becomes
    ''' Nothing once SchemaChanged sees the table removed, and every typed access through the
    ''' M092_RT_DEPARTMENT_QUE property depends on it.
    ''' </summary>
    Private tableM092_RT_DEPARTMENT_QUE As M092_RT_DEPARTMENT_QUEDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It is set here and again in
    ''' InitClass, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema setup, so the DataSet treats adding the table
        ' and its constraint as a single initialization.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. It reacts only to
        ' removals, so a later removal of the table through Tables clears the cached field instead
        ' of leaving it pointing at a detached table.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing false stops the base constructor from rebuilding the schema itself. The branches
        ' below do that work, either from the binary payload or from the schema string.
        MyBase.New(info, context, false)
        ' In binary form the base class has already restored the tables, so only the cached field
        ' is bound. False skips the table's InitVars because the table's own serialization
        ' constructor already called it.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' In the non-binary form the schema travels as text under the "XmlSchema" key, and the
        ' rows are restored later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' The branch depends on the mode recorded by the sender, not on this instance's
        ' SchemaSerializationMode field.
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            ' The schema is first loaded into a plain DataSet. The typed table can then be created
            ' from the plain table's settings and given its columns by the Merge below.
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M092_RT_DEPARTMENT_QUE")) Is Nothing) Then
                ' The typed wrapper copies only the name and table-level settings. It has no
                ' columns until Merge adds them. If the schema has no table of that name, nothing
                ' is added here.
                MyBase.Tables.Add(New M092_RT_DEPARTMENT_QUEDataTable(ds.Tables("M092_RT_DEPARTMENT_QUE")))
            End If
            ' These DataSet-level settings are copied before the merge, so the merged table is
            ' read against the sender's locale, case sensitivity and namespace.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges false and MissingSchemaAction.Add, Merge adds every column and
            ' constraint the typed wrapper lacks, which is all of them, and copies any tables that
            ' the wrapper step skipped.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Rebinds the cached table and its column fields to the objects Merge just created.
            Me.InitVars
        Else
            ' When the schema was left out of the payload, the schema text is read straight into
            ' this instance.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, because the data needs the columns to land
        ' in.
        Me.GetSerializationData(info, context)
        ' The removal handler is hooked last, after schema and data loading, in the same way as
        ' the public constructor.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M092_RT_DEPARTMENT_QUE() As M092_RT_DEPARTMENT_QUEDataTable
        Get
            ' Returns Nothing if the table has been removed from Tables since the last InitVars.
            Return Me.tableM092_RT_DEPARTMENT_QUE
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            ' On the sending side this value decides whether the schema is written with the data.
            ' The receiving side reads it back through DetermineSchemaSerializationMode.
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
            ' Shadows only to change designer visibility. It returns the same base collection, so
            ' adds and removes made through it still raise the CollectionChanged events handled by
            ' SchemaChanged.
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            ' Same base collection as Relations on DataSet. This set defines no relations of its
            ' own.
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
        ' The base Clone yields a DataSet of this type whose table is a structural copy without
        ' rows. InitVars rebinds the field and the copied table's column fields by name, because
        ' otherwise they could refer to objects that do not belong to the copy.
        Dim cln As M092_RT_DEPARTMENT_QUE_DataSet = CType(MyBase.Clone,M092_RT_DEPARTMENT_QUE_DataSet)
        cln.InitVars
        ' The mode is copied explicitly because the base Clone does not carry this overridden
        ' field across.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the Tables collection out of designer persistence. The typed table
        ' is described through the schema instead.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' The reader's content, not this instance's setting, decides whether an inline schema is
        ' expected.
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            ' Reset drops the table that InitClass created. Without it, adding the incoming table
            ' of the same name below would fail as a duplicate.
            Me.Reset
            Dim ds As DataSet = New DataSet
            ' Reads both schema and rows into a plain DataSet. The typed table is then rebuilt
            ' from that DataSet in the same way as in the deserializing constructor.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M092_RT_DEPARTMENT_QUE")) Is Nothing) Then
                MyBase.Tables.Add(New M092_RT_DEPARTMENT_QUEDataTable(ds.Tables("M092_RT_DEPARTMENT_QUE")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The merge brings in columns, constraints and rows together, because the wrapper
            ' table added just before has none.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into the existing typed schema, and the
            ' fields are rebound afterwards in case ReadXml replaced any column objects.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back, which turns this instance's live schema
        ' into an XmlSchema object.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' Rewinding is required. Without it, the reader would start at the end of the just-written
        ' stream and find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Parameterless form used after Clone, merge, XML reading and table removal, where the
        ' table's column fields must be rebound as well.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Lookup by name: if no table has that name the field becomes Nothing, and if a plain
        ' DataTable of that name is present the cast throws InvalidCastException.
        Me.tableM092_RT_DEPARTMENT_QUE = CType(MyBase.Tables("M092_RT_DEPARTMENT_QUE"),M092_RT_DEPARTMENT_QUEDataTable)
        ' False comes only from the binary deserialization path, where the table already bound its
        ' own columns.
        If (initTable = true) Then
            If (Not (Me.tableM092_RT_DEPARTMENT_QUE) Is Nothing) Then
                Me.tableM092_RT_DEPARTMENT_QUE.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' The identity values are set before the table is created. The table gets no namespace of
        ' its own, so once added it reports the DataSet namespace.
        Me.DataSetName = "M092_RT_DEPARTMENT_QUE_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M092_RT_DEPARTMENT_QUE_DataSet.xsd"
        ' With constraints enforced, the composite unique key and the non-null key columns are
        ' checked as rows are added or edited.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' The table constructor builds all eleven columns and the key constraint, so the DataSet
        ' is usable as soon as this returns.
        Me.tableM092_RT_DEPARTMENT_QUE = New M092_RT_DEPARTMENT_QUEDataTable
        MyBase.Tables.Add(Me.tableM092_RT_DEPARTMENT_QUE)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM092_RT_DEPARTMENT_QUE() As Boolean
        ' Named per the ShouldSerialize pattern for the M092_RT_DEPARTMENT_QUE property. Returning
        ' false keeps the table out of designer persistence.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind, which sets the field to Nothing when the table has gone.
        ' Add and Refresh actions are ignored.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance supplies the namespace and schema. Its constructor builds the fixed
        ' schema, so the result does not depend on any caller's data.
        Dim ds As M092_RT_DEPARTMENT_QUE_DataSet = New M092_RT_DEPARTMENT_QUE_DataSet
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        ' The complex type is a sequence holding one wildcard in the DataSet namespace. It says
        ' the content is whatever the DataSet schema added below defines.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A byte comparison runs only when the set already holds schemas for this target
        ' namespace. Otherwise the schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The DataSet schema is serialized once into s1 and compared against each existing
                ' schema in turn.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write keeps stale bytes of a longer earlier schema
                    ' out of the next comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different length cannot be identical, so the byte loop is skipped
                    ' for them.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The empty loop body is intended: the condition itself advances both
                        ' streams one byte per pass and stops at the end of s1 or at the first
                        ' differing byte. For example, with two 100-byte streams that differ at
                        ' the 41st byte, reading that byte leaves Position at 41, which is not
                        ' 100, so no match is reported for that schema.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte compared equal. The type is
                        ' returned without adding a second copy of the schema.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams even when the early Return inside the loop
                ' exits the Try.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when no existing schema for the namespace matched byte for byte, or when the
        ' namespace was absent from the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events of the table. The argument carries the typed
    ''' row and the DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M092_RT_DEPARTMENT_QUERowChangeEventHandler(ByVal sender As Object, ByVal e As M092_RT_DEPARTMENT_QUERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable,  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M092_RT_DEPARTMENT_QUEDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are set by InitClass on construction and by InitVars after clone or
        ''' deserialization. Every typed row property reads and writes through them, so a field left
        ''' as Nothing breaks access to that column.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnDEPARTMENT_CD As DataColumn
        
        Private columnQUE_KBN As DataColumn
        
        Private columnSEQ As DataColumn
        
        Private columnQUE As DataColumn
        
        Private columnCARRIER_CD As DataColumn
        
        Private columnDEP_PLACE_CD As DataColumn
        
        Private columnARR_PLACE_CD As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_RT_CD As DataColumn
        
        Private columnEDIT_EMP_CD As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name must be set before InitClass, because the DataSet finds this table by
            ' exactly this name.
            Me.TableName = "M092_RT_DEPARTMENT_QUE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value. Otherwise the new table keeps following whatever
            ' DataSet it joins. The source table must belong to a DataSet, which is dereferenced
            ' here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. For example, a table and a DataSet that
            ' both report the same culture name leave the locale uncopied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' No columns are created here. Callers add this table to a DataSet and then merge the
            ' source schema in to supply the columns.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' The base constructor restores columns and rows from the payload, and InitVars then
            ' binds the cached fields to those restored columns.
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As DataColumn
            Get
                ' The column accessors return the cached fields as they were bound by the last
                ' InitClass or InitVars call.
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPARTMENT_CDColumn() As DataColumn
            Get
                Return Me.columnDEPARTMENT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QUE_KBNColumn() As DataColumn
            Get
                Return Me.columnQUE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQColumn() As DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property QUEColumn() As DataColumn
            Get
                Return Me.columnQUE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARRIER_CDColumn() As DataColumn
            Get
                Return Me.columnCARRIER_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_PLACE_CDColumn() As DataColumn
            Get
                Return Me.columnDEP_PLACE_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_PLACE_CDColumn() As DataColumn
            Get
                Return Me.columnARR_PLACE_CD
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
        Public ReadOnly Property EDIT_RT_CDColumn() As DataColumn
            Get
                Return Me.columnEDIT_RT_CD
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted that have not been
                ' accepted yet.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M092_RT_DEPARTMENT_QUERow
            Get
                ' An out-of-range index throws from Rows. The cast succeeds because
                ' NewRowFromBuilder makes every row of this table typed.
                Return CType(Me.Rows(index),M092_RT_DEPARTMENT_QUERow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On* overrides below, each after the matching
        ''' untyped DataTable event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M092_RT_DEPARTMENT_QUERowChanging As M092_RT_DEPARTMENT_QUERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M092_RT_DEPARTMENT_QUERowChanged As M092_RT_DEPARTMENT_QUERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M092_RT_DEPARTMENT_QUERowDeleting As M092_RT_DEPARTMENT_QUERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M092_RT_DEPARTMENT_QUERowDeleted As M092_RT_DEPARTMENT_QUERowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM092_RT_DEPARTMENT_QUERow(ByVal row As M092_RT_DEPARTMENT_QUERow)
            ' The row must be a detached row made by this table's NewM092_RT_DEPARTMENT_QUERow. A
            ' duplicate composite key or a null key column is rejected when the row is added.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM092_RT_DEPARTMENT_QUERow( _
                    ByVal RT_CD As String,  _
                    ByVal DEPARTMENT_CD As String,  _
                    ByVal QUE_KBN As String,  _
                    ByVal SEQ As String,  _
                    ByVal QUE As String,  _
                    ByVal CARRIER_CD As String,  _
                    ByVal DEP_PLACE_CD As String,  _
                    ByVal ARR_PLACE_CD As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_RT_CD As String,  _
                    ByVal EDIT_EMP_CD As String) As M092_RT_DEPARTMENT_QUERow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds
            ' for rows this table makes.
            Dim rowM092_RT_DEPARTMENT_QUERow As M092_RT_DEPARTMENT_QUERow = CType(Me.NewRow,M092_RT_DEPARTMENT_QUERow)
            ' ItemArray assigns by position, so this order must match the column order in
            ' InitClass. Element 0 goes to RT_CD and element 8, the Date, goes to EDIT_TIME, and
            ' reordering either side alone shifts values into the wrong columns.
            Dim columnValuesArray() As Object = New Object() {RT_CD, DEPARTMENT_CD, QUE_KBN, SEQ, QUE, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
            ' Column limits are checked while values are assigned. For example, a QUE_KBN of "ABC"
            ' is three characters against MaxLength 2, so it throws before the row reaches the
            ' table.
            rowM092_RT_DEPARTMENT_QUERow.ItemArray = columnValuesArray
            ' Adding the row checks the composite unique key. A second row with the same four key
            ' values raises a ConstraintException.
            Me.Rows.Add(rowM092_RT_DEPARTMENT_QUERow)
            Return rowM092_RT_DEPARTMENT_QUERow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDDEPARTMENT_CDQUE_KBNSEQ(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal QUE_KBN As String, ByVal SEQ As String) As M092_RT_DEPARTMENT_QUERow
            ' Uses the primary key that Constraint1 sets, with the values in key order RT_CD,
            ' DEPARTMENT_CD, QUE_KBN, SEQ. It returns Nothing when no row matches, and string
            ' comparison follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {RT_CD, DEPARTMENT_CD, QUE_KBN, SEQ}),M092_RT_DEPARTMENT_QUERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the untyped Rows collection, so callers receive DataRow objects that need
            ' a cast, and Deleted rows are included.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the structure without rows. The copy's column objects may
            ' differ from those made by its constructor, so InitVars rebinds the fields by name.
            Dim cln As M092_RT_DEPARTMENT_QUEDataTable = CType(MyBase.Clone,M092_RT_DEPARTMENT_QUEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Lets base operations such as Clone and Copy produce this typed class instead of a
            ' plain DataTable.
            Return New M092_RT_DEPARTMENT_QUEDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A missing name leaves that field as Nothing, and
            ' later typed access to that column fails.
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnDEPARTMENT_CD = MyBase.Columns("DEPARTMENT_CD")
            Me.columnQUE_KBN = MyBase.Columns("QUE_KBN")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnQUE = MyBase.Columns("QUE")
            Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
            Me.columnDEP_PLACE_CD = MyBase.Columns("DEP_PLACE_CD")
            Me.columnARR_PLACE_CD = MyBase.Columns("ARR_PLACE_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Every column uses Element mapping, so in XML each value is written as a child
            ' element of the row rather than as an attribute.
            Me.columnRT_CD = New DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnDEPARTMENT_CD = New DataColumn("DEPARTMENT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_CD)
            Me.columnQUE_KBN = New DataColumn("QUE_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUE_KBN)
            Me.columnSEQ = New DataColumn("SEQ", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnQUE = New DataColumn("QUE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQUE)
            Me.columnCARRIER_CD = New DataColumn("CARRIER_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRIER_CD)
            Me.columnDEP_PLACE_CD = New DataColumn("DEP_PLACE_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_PLACE_CD)
            Me.columnARR_PLACE_CD = New DataColumn("ARR_PLACE_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_PLACE_CD)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New DataColumn("EDIT_RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            ' The third argument marks Constraint1 as the primary key. That makes these four
            ' columns, in this order, the key used by FindByRT_CDDEPARTMENT_CDQUE_KBNSEQ and by
            ' the uniqueness check on every add or edit.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnDEPARTMENT_CD, Me.columnQUE_KBN, Me.columnSEQ}, true))
            ' Only the four key columns reject DBNull. The other seven allow it and have IsXNull
            ' and SetXNull helpers on the row.
            Me.columnRT_CD.AllowDBNull = false
            ' Length limits: 20, 20, 2 and 10 for the key columns, 10 for QUE, 500 for the three
            ' code-list columns and 20 for the two edit codes. EDIT_TIME holds a Date and has no
            ' length limit.
            Me.columnRT_CD.MaxLength = 20
            Me.columnDEPARTMENT_CD.AllowDBNull = false
            Me.columnDEPARTMENT_CD.MaxLength = 20
            Me.columnQUE_KBN.AllowDBNull = false
            Me.columnQUE_KBN.MaxLength = 2
            Me.columnSEQ.AllowDBNull = false
            Me.columnSEQ.MaxLength = 10
            Me.columnQUE.MaxLength = 10
            Me.columnCARRIER_CD.MaxLength = 500
            Me.columnDEP_PLACE_CD.MaxLength = 500
            Me.columnARR_PLACE_CD.MaxLength = 500
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM092_RT_DEPARTMENT_QUERow() As M092_RT_DEPARTMENT_QUERow
            ' Returns a detached typed row whose columns start as DBNull, because no defaults are
            ' set. It joins the table only through AddM092_RT_DEPARTMENT_QUERow.
            Return CType(Me.NewRow,M092_RT_DEPARTMENT_QUERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' The base class calls this for every new row. It guarantees that rows of this table
            ' are typed, which the casts in Item, Find and the event overrides rely on.
            Return New M092_RT_DEPARTMENT_QUERow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it allocates arrays of rows.
            Return GetType(M092_RT_DEPARTMENT_QUERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call raises the untyped RowChanged event first, so untyped handlers run
            ' before typed ones. The same order holds in the three overrides below.
            MyBase.OnRowChanged(e)
            RaiseEvent M092_RT_DEPARTMENT_QUERowChanged(Me, New M092_RT_DEPARTMENT_QUERowChangeEvent(CType(e.Row,M092_RT_DEPARTMENT_QUERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M092_RT_DEPARTMENT_QUERowChanging(Me, New M092_RT_DEPARTMENT_QUERowChangeEvent(CType(e.Row,M092_RT_DEPARTMENT_QUERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M092_RT_DEPARTMENT_QUERowDeleted(Me, New M092_RT_DEPARTMENT_QUERowChangeEvent(CType(e.Row,M092_RT_DEPARTMENT_QUERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M092_RT_DEPARTMENT_QUERowDeleting(Me, New M092_RT_DEPARTMENT_QUERowChangeEvent(CType(e.Row,M092_RT_DEPARTMENT_QUERow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM092_RT_DEPARTMENT_QUERow(ByVal row As M092_RT_DEPARTMENT_QUERow)
            ' Rows.Remove detaches the row at once instead of marking it Deleted, so no pending
            ' deletion remains for the row afterwards.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table to XML serialization as a wrapper whose content is an inline XSD
            ' schema followed by a diffgram. Two attributes fix the DataSet namespace and the
            ' table type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As M092_RT_DEPARTMENT_QUE_DataSet = New M092_RT_DEPARTMENT_QUE_DataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means the schema elements are unbounded, and MinOccurs
            ' 0 makes them optional.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates wildcard content only where a schema for it is known and
            ' otherwise accepts it unchecked.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required, unlike the optional schema elements
            ' before it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed value comes from a fresh DataSet, so it is always the namespace that
            ' InitClass assigns.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M092_RT_DEPARTMENT_QUEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on the check runs the same way as in GetTypedDataSetSchema: the DataSet
            ' schema is added to the set unless a byte-identical schema for its namespace is
            ' already present.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Each candidate schema is rewritten into an emptied s2 before the length
                        ' and byte comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the end of s1 or after reading the first unequal byte. Only
                            ' a run to the end counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed whether the loop returned early or ran out of
                    ' candidates.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the DataSet schema because no identical copy was found, or because the
            ' namespace was not in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M092_RT_DEPARTMENT_QUERow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning table is cached once at construction, so every property reaches its column
        ''' object without looking up or casting Table again.
        ''' </summary>
        Private tableM092_RT_DEPARTMENT_QUE As M092_RT_DEPARTMENT_QUEDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The builder binds the row to the table that created it. The cast holds because only
            ' the typed table's NewRowFromBuilder constructs this class.
            Me.tableM092_RT_DEPARTMENT_QUE = CType(Me.Table,M092_RT_DEPARTMENT_QUEDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                ' The key getters have no Try block. A fresh row from NewM092_RT_DEPARTMENT_QUERow
                ' holds DBNull here, so reading a key before assigning it throws
                ' InvalidCastException directly.
                Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.RT_CDColumn),String)
            End Get
            Set
                ' The write is checked against MaxLength 20 at once. The non-null and uniqueness
                ' rules for the key apply when the row is in the table or being added.
                Me(Me.tableM092_RT_DEPARTMENT_QUE.RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_CD() As String
            Get
                Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.DEPARTMENT_CDColumn),String)
            End Get
            Set
                ' Part of the composite key, so changing it on a row already in the table is
                ' rejected if another row then has the same four key values.
                Me(Me.tableM092_RT_DEPARTMENT_QUE.DEPARTMENT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QUE_KBN() As String
            Get
                Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.QUE_KBNColumn),String)
            End Get
            Set
                ' QUE_KBN accepts at most two characters. For example, "01" passes and "001"
                ' throws ArgumentException.
                Me(Me.tableM092_RT_DEPARTMENT_QUE.QUE_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEQ() As String
            Get
                Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.SEQColumn),String)
            End Get
            Set
                ' SEQ is a String column, so key lookups and uniqueness compare text. "1" and "01"
                ' are therefore different keys.
                Me(Me.tableM092_RT_DEPARTMENT_QUE.SEQColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property QUE() As String
            Get
                Try 
                    ' A DBNull value cannot be cast to String, so the InvalidCastException is
                    ' rethrown as a StrongTypingException whose message names the table and
                    ' column. Call IsQUENull first to avoid it.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.QUEColumn),String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'QUE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Limited to 10 characters. Use SetQUENull rather than this setter to store
                ' DBNull.
                Me(Me.tableM092_RT_DEPARTMENT_QUE.QUEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_CD() As String
            Get
                Try 
                    ' Same DBNull handling as QUE. The column allows up to 500 characters.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.CARRIER_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'CARRIER_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM092_RT_DEPARTMENT_QUE.CARRIER_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_PLACE_CD() As String
            Get
                Try 
                    ' Same DBNull handling as QUE. The column allows up to 500 characters.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.DEP_PLACE_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'DEP_PLACE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM092_RT_DEPARTMENT_QUE.DEP_PLACE_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_PLACE_CD() As String
            Get
                Try 
                    ' Same DBNull handling as QUE. The column allows up to 500 characters.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.ARR_PLACE_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'ARR_PLACE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM092_RT_DEPARTMENT_QUE.ARR_PLACE_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' A Date cannot hold DBNull either, so an unset EDIT_TIME throws
                    ' StrongTypingException rather than returning a default date.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Stores the Date as given. No range or time-zone adjustment happens here.
                Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    ' Same DBNull handling as the other optional columns. Writes are limited to 20
                    ' characters.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_RT_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    ' Same DBNull handling as the other optional columns. Writes are limited to 20
                    ' characters.
                    Return CType(Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M092_RT_DEPARTMENT_QUE' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsQUENull() As Boolean
            ' True when the stored value is DBNull, which is the state of every column on a new
            ' row before assignment.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.QUEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQUENull()
            ' Allowed because QUE accepts DBNull. Each SetXNull below writes DBNull to one column
            ' in the same way.
            Me(Me.tableM092_RT_DEPARTMENT_QUE.QUEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARRIER_CDNull() As Boolean
            ' Check this before reading CARRIER_CD to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.CARRIER_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARRIER_CDNull()
            ' Clears CARRIER_CD to DBNull and raises the row change events like any other write.
            Me(Me.tableM092_RT_DEPARTMENT_QUE.CARRIER_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_PLACE_CDNull() As Boolean
            ' Check this before reading DEP_PLACE_CD to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.DEP_PLACE_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_PLACE_CDNull()
            Me(Me.tableM092_RT_DEPARTMENT_QUE.DEP_PLACE_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_PLACE_CDNull() As Boolean
            ' Check this before reading ARR_PLACE_CD to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.ARR_PLACE_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_PLACE_CDNull()
            Me(Me.tableM092_RT_DEPARTMENT_QUE.ARR_PLACE_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' Check this before reading EDIT_TIME, because the Date getter cannot return a null
            ' value.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Leaves EDIT_TIME empty, which is distinct from any Date value that could be stored.
            Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            ' Check this before reading EDIT_RT_CD to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            ' Check this before reading EDIT_EMP_CD to avoid the StrongTypingException.
            Return Me.IsNull(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM092_RT_DEPARTMENT_QUE.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M092_RT_DEPARTMENT_QUERowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Holds the typed row the event concerns. The table's On* overrides supply it by casting
        ''' the row from the untyped event arguments.
        ''' </summary>
        Private eventRow As M092_RT_DEPARTMENT_QUERow
        
        ''' <summary>
        ''' Copied from the untyped event. For example, it is Add when a row is added through
        ''' Rows.Add and Change when a column of a row in the table is edited.
        ''' </summary>
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M092_RT_DEPARTMENT_QUERow, ByVal action As DataRowAction)
            MyBase.New
            ' Both values are stored once and exposed read-only, so handlers cannot change what
            ' later handlers see.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M092_RT_DEPARTMENT_QUERow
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
