' A strongly typed ADO.NET DataSet holding a single table, M013_RT_EMP_USECASE, with ten columns
' and a primary key over RT_CD, EMP_CD and USECASE_CD together. The outer class builds the table
' in InitClass and caches it in a field. InitVars re-binds that field, and the table's column
' fields, after a table is removed, after cloning, and after binary or XML deserialization. The
' nested table class owns the column fields and the typed add, find and remove helpers, and
' re-raises base row events as typed events carrying the typed row. The row class reads and writes
' each column through those cached columns. Both the DataSet and the table publish an XML schema
' for XML serialization, adding the DataSet's schema to the caller's schema set unless a
' byte-identical one is already there.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProviderAttribute points XmlSerializer at the shared GetTypedDataSetSchema function, so
''' the published schema comes from that function and not from reflecting over public members.
''' SerializableAttribute allows the protected serialization constructor below to be used when an
''' instance is deserialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M013_RT_EMP_USECASE_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M013_RT_EMP_USECASE_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table. InitClass sets it on construction, and InitVars
    ''' re-reads it by name from the Tables collection. It becomes Nothing if no table named
    ''' M013_RT_EMP_USECASE is present after a load or a removal.
    ''' </summary>
    Private tableM013_RT_EMP_USECASE As M013_RT_EMP_USECASEDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. InitClass assigns IncludeSchema
    ''' again during construction, and Clone copies the value across because this private field is
    ''' not carried over by the base clone.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the table, its ten columns and its
        ' primary-key constraint are all added while the DataSet is in initialization mode.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table, so that addition never
        ' reaches SchemaChanged. The same handler watches both Tables and Relations, and it reacts
        ' only to removals.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base constructor not to build the schema from the
        ' serialization info, leaving schema setup to the branches below.
        MyBase.New(info, context, false)
        ' On the binary path the base class has already restored the tables. The typed table's own
        ' serialization constructor binds its column fields, so InitVars(false) only re-reads the
        ' cached table reference and skips re-binding the columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is stored in the serialization info under the key XmlSchema. Both
        ' branches below parse it from a string reader.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first read into a scratch DataSet. The named table is
        ' then wrapped in a typed table through the Friend constructor, which copies names and
        ' settings but no columns. The later Merge with MissingSchemaAction.Add fills in the
        ' columns and constraints, and InitVars binds the fields to them. With any other mode, the
        ' schema is read straight into this DataSet.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M013_RT_EMP_USECASE")) Is Nothing) Then
                MyBase.Tables.Add(New M013_RT_EMP_USECASEDataTable(ds.Tables("M013_RT_EMP_USECASE")))
            End If
            ' DataSet-level settings are copied from the scratch DataSet, so this instance ends up
            ' with the serialized name, namespace, locale, case sensitivity and constraint setting
            ' rather than the values InitClass would have set.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded from the serialization info only after the schema exists on either
        ' branch. Loading it earlier would leave no columns to hold the values.
        Me.GetSerializationData(info, context)
        ' The handlers are attached last, so the table additions and the merge above never trigger
        ' SchemaChanged during deserialization.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M013_RT_EMP_USECASE() As M013_RT_EMP_USECASEDataTable
        Get
            ' Returns the field cached by InitClass or InitVars. This is Nothing if the table was
            ' removed or was missing from deserialized data.
            Return Me.tableM013_RT_EMP_USECASE
        End Get
    End Property
    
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
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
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
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies the schema into a new instance of this type. InitVars then points
        ' the clone's cached table, and that table's column fields, at the objects the clone
        ' actually holds, so typed access on the clone never touches the original's columns.
        Dim cln As M013_RT_EMP_USECASE_DataSet = CType(MyBase.Clone,M013_RT_EMP_USECASE_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning false keeps the Tables collection out of designer serialization, because
        ' InitClass recreates the table on every construction.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning false keeps Relations out of designer serialization. InitClass creates no
        ' relations in this DataSet.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' When the XML carries an inline schema, Reset first clears every existing table,
        ' including the one InitClass added, so that adding the typed wrapper of the same name
        ' does not collide. The data is then read into a scratch DataSet, wrapped, and merged,
        ' exactly as in the serialization constructor.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' ReadXml on the scratch DataSet reads both the inline schema and the rows from the
            ' reader. The Merge below then copies these into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M013_RT_EMP_USECASE")) Is Nothing) Then
                MyBase.Tables.Add(New M013_RT_EMP_USECASEDataTable(ds.Tables("M013_RT_EMP_USECASE")))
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
            ' Without an inline schema, the XML is read into the existing typed schema. InitVars
            ' then re-binds the cached table and column fields in case the read changed the
            ' collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' The schema is written to a memory stream and parsed back into an XmlSchema object. The
        ' Position reset to 0 is needed because otherwise the reader would start at the end of the
        ' written data and find nothing.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form always re-binds the table's column fields as well. Clone,
        ' ReadXmlSerializable and SchemaChanged all rely on this.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' If the table is absent, CType of Nothing yields Nothing. If a table of that name exists
        ' but is not the typed class, the cast throws InvalidCastException.
        Me.tableM013_RT_EMP_USECASE = CType(MyBase.Tables("M013_RT_EMP_USECASE"),M013_RT_EMP_USECASEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM013_RT_EMP_USECASE) Is Nothing) Then
                Me.tableM013_RT_EMP_USECASE.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the DataSet name, namespace and constraint setting, then creates and registers the
        ' single typed table. Both the public constructor and InitializeDerivedDataSet call this
        ' method.
        Me.DataSetName = "M013_RT_EMP_USECASE_DataSet"
        Me.Prefix = ""
        ' This namespace becomes the target namespace of the schema returned by
        ' GetSchemaSerializable and the wildcard namespace in GetTypedDataSetSchema. Changing it
        ' therefore changes which schemas in a caller's set count as a match.
        Me.Namespace = "http://tempuri.org/M013_RT_EMP_USECASE_DataSet.xsd"
        ' With EnforceConstraints true, the table's primary key is checked as soon as rows are
        ' added or key values change.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM013_RT_EMP_USECASE = New M013_RT_EMP_USECASEDataTable()
        MyBase.Tables.Add(Me.tableM013_RT_EMP_USECASE)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM013_RT_EMP_USECASE() As Boolean
        ' Returning false keeps the typed table property out of designer serialization, for the
        ' same reason as ShouldSerializeTables.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only a Remove action triggers re-binding; additions and refreshes leave the cached field
        ' as it is. For example, after Tables.Remove("M013_RT_EMP_USECASE"), InitVars sets the
        ' field to Nothing, and the M013_RT_EMP_USECASE property then returns Nothing.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' Builds a complex type whose sequence holds a single wildcard element in this DataSet's
        ' namespace. The full schema of a fresh instance is registered in the caller's schema set,
        ' so serializers resolve the wildcard against it.
        Dim ds As M013_RT_EMP_USECASE_DataSet = New M013_RT_EMP_USECASE_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already holds schemas for the same target namespace, each one is serialized
        ' and compared byte for byte with this DataSet's schema. On the first match the type is
        ' returned without adding a second copy.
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
                    ' Schemas whose serialized lengths differ are skipped without reading any
                    ' bytes. For example, a 900-byte candidate is never compared against a
                    ' 905-byte one.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte at a time while their bytes agree. Ending
                        ' with s1 at its end is what the check below treats as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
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
        ' Reached when the set has no schema for this namespace, or when no candidate matched. In
        ' either case the schema is added before the wrapper type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' The signature shared by the table's four typed row events. Handlers receive the table as
    ''' sender and the typed event arguments.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M013_RT_EMP_USECASERowChangeEventHandler(ByVal sender As Object, ByVal e As M013_RT_EMP_USECASERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M013_RT_EMP_USECASEDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set by InitClass on construction, or re-bound by name in InitVars
        ''' after cloning or deserialization. The typed row accessors read every value through these
        ''' fields.
        ''' </summary>
        Private columnRT_CD As System.Data.DataColumn
        
        Private columnEMP_CD As System.Data.DataColumn
        
        Private columnUSECASE_CD As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_RT_CD As System.Data.DataColumn
        
        Private columnEDIT_EMP_CD As System.Data.DataColumn
        
        Private columnC_FLG As System.Data.DataColumn
        
        Private columnR_FLG As System.Data.DataColumn
        
        Private columnU_FLG As System.Data.DataColumn
        
        Private columnD_FLG As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so InitVars and the DataSet's lookups by the
            ' name M013_RT_EMP_USECASE find this table.
            Me.TableName = "M013_RT_EMP_USECASE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies only the name and table-level settings from a table in a scratch DataSet, and
            ' creates no columns. The callers merge the data in afterwards so the columns arrive
            ' through MissingSchemaAction.Add. This constructor reads table.DataSet, so the source
            ' table must belong to a DataSet.
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its DataSet's value. Otherwise the typed table keeps inheriting these from
            ' whichever DataSet it joins. Locales are compared by their culture name strings.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
            ' The base constructor restores columns and rows from the serialization info. InitVars
            ' then binds the typed column fields to those restored columns.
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
        Public ReadOnly Property EMP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEMP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USECASE_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnUSECASE_CD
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
        Public ReadOnly Property EDIT_RT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_RT_CD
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
        Public ReadOnly Property C_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnC_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property R_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnR_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property U_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnU_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property D_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnD_FLG
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Equivalent to Rows.Count, including rows marked Deleted but not yet accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M013_RT_EMP_USECASERow
            Get
                ' The cast cannot fail for rows this table created, because NewRowFromBuilder
                ' always produces the typed row class. An out-of-range index throws from the Rows
                ' collection.
                Return CType(Me.Rows(index),M013_RT_EMP_USECASERow)
            End Get
        End Property
        
        ''' <summary>
        ''' This event and the three below are raised by the OnRow overrides after the base handlers
        ''' have run, and only when a subscriber is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M013_RT_EMP_USECASERowChanging As M013_RT_EMP_USECASERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M013_RT_EMP_USECASERowChanged As M013_RT_EMP_USECASERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M013_RT_EMP_USECASERowDeleting As M013_RT_EMP_USECASERowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M013_RT_EMP_USECASERowDeleted As M013_RT_EMP_USECASERowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM013_RT_EMP_USECASERow(ByVal row As M013_RT_EMP_USECASERow)
            ' The row must come from this table's NewRow. Adding it enforces the primary key and
            ' the column limits set in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM013_RT_EMP_USECASERow(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String, ByVal C_FLG As Boolean, ByVal R_FLG As Boolean, ByVal U_FLG As Boolean, ByVal D_FLG As Boolean) As M013_RT_EMP_USECASERow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds.
            ' The array order must match the column order in InitClass. For example, adding
            ' ("A","B","C",...) twice raises a constraint error on the second call, because the
            ' key triple repeats while constraints are enforced.
            Dim rowM013_RT_EMP_USECASERow As M013_RT_EMP_USECASERow = CType(Me.NewRow,M013_RT_EMP_USECASERow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, EMP_CD, USECASE_CD, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD, C_FLG, R_FLG, U_FLG, D_FLG}
            rowM013_RT_EMP_USECASERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM013_RT_EMP_USECASERow)
            Return rowM013_RT_EMP_USECASERow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDEMP_CDUSECASE_CD(ByVal RT_CD As String, ByVal EMP_CD As String, ByVal USECASE_CD As String) As M013_RT_EMP_USECASERow
            ' Rows.Find searches the primary key defined in InitClass, so the values must be given
            ' in key order: RT_CD, EMP_CD, USECASE_CD. It returns Nothing when no row matches, and
            ' string comparison follows the table's CaseSensitive setting.
            Return CType(Me.Rows.Find(New Object() {RT_CD, EMP_CD, USECASE_CD}),M013_RT_EMP_USECASERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the Rows collection directly, so each item is a typed row and For Each
            ' over the table behaves like For Each over Rows.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone uses CreateInstance and copies the column schema without the rows.
            ' InitVars then binds the clone's column fields to its own copied columns.
            Dim cln As M013_RT_EMP_USECASEDataTable = CType(MyBase.Clone,M013_RT_EMP_USECASEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Called by the base class when it clones or copies the table, so that copies are
            ' typed instances rather than plain DataTables.
            Return New M013_RT_EMP_USECASEDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name. A column missing from a deserialized schema leaves
            ' its field Nothing, and the matching row property then fails when it is used.
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnEMP_CD = MyBase.Columns("EMP_CD")
            Me.columnUSECASE_CD = MyBase.Columns("USECASE_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
            Me.columnC_FLG = MyBase.Columns("C_FLG")
            Me.columnR_FLG = MyBase.Columns("R_FLG")
            Me.columnU_FLG = MyBase.Columns("U_FLG")
            Me.columnD_FLG = MyBase.Columns("D_FLG")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in a fixed order, and that order is the ItemArray order used by
            ' AddM013_RT_EMP_USECASERow. Element mapping writes each value as a child element in
            ' XML.
            Me.columnRT_CD = New System.Data.DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnEMP_CD = New System.Data.DataColumn("EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMP_CD)
            Me.columnUSECASE_CD = New System.Data.DataColumn("USECASE_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSECASE_CD)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New System.Data.DataColumn("EDIT_RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            Me.columnC_FLG = New System.Data.DataColumn("C_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_FLG)
            Me.columnR_FLG = New System.Data.DataColumn("R_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnR_FLG)
            Me.columnU_FLG = New System.Data.DataColumn("U_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnU_FLG)
            Me.columnD_FLG = New System.Data.DataColumn("D_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_FLG)
            ' The last argument, true, makes this three-column unique constraint the table's
            ' primary key, which is what Rows.Find uses. It must be created after the three
            ' columns have been added to the table.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnRT_CD, Me.columnEMP_CD, Me.columnUSECASE_CD}, true))
            ' The key columns reject DBNull and have length limits of 20, 20 and 50 characters.
            ' Assigning a longer string raises an error. The EDIT_RT_CD and EDIT_EMP_CD columns
            ' have limits of 20 but allow DBNull, and EDIT_TIME and the four flag columns have no
            ' limits.
            Me.columnRT_CD.AllowDBNull = false
            Me.columnRT_CD.MaxLength = 20
            Me.columnEMP_CD.AllowDBNull = false
            Me.columnEMP_CD.MaxLength = 20
            Me.columnUSECASE_CD.AllowDBNull = false
            Me.columnUSECASE_CD.MaxLength = 50
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM013_RT_EMP_USECASERow() As M013_RT_EMP_USECASERow
            ' Returns a detached typed row. It is not counted or checked against the key until it
            ' is passed to AddM013_RT_EMP_USECASERow or Rows.Add.
            Return CType(Me.NewRow,M013_RT_EMP_USECASERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row this table creates, whether through NewRow, loading or merging, is built
            ' here as the typed row class.
            Return New M013_RT_EMP_USECASERow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class the row type for this table, matching the rows produced by
            ' NewRowFromBuilder.
            Return GetType(M013_RT_EMP_USECASERow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' typed subscribers. The hidden event field is checked so that no event arguments are
            ' built when nobody is listening.
            MyBase.OnRowChanged(e)
            If (Not (Me.M013_RT_EMP_USECASERowChangedEvent) Is Nothing) Then
                RaiseEvent M013_RT_EMP_USECASERowChanged(Me, New M013_RT_EMP_USECASERowChangeEvent(CType(e.Row,M013_RT_EMP_USECASERow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed, with the same ordering and subscriber check
            ' as OnRowChanged.
            MyBase.OnRowChanging(e)
            If (Not (Me.M013_RT_EMP_USECASERowChangingEvent) Is Nothing) Then
                RaiseEvent M013_RT_EMP_USECASERowChanging(Me, New M013_RT_EMP_USECASERowChangeEvent(CType(e.Row,M013_RT_EMP_USECASERow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after a row has been deleted. The cast of e.Row succeeds because every row in
            ' this table is the typed class.
            MyBase.OnRowDeleted(e)
            If (Not (Me.M013_RT_EMP_USECASERowDeletedEvent) Is Nothing) Then
                RaiseEvent M013_RT_EMP_USECASERowDeleted(Me, New M013_RT_EMP_USECASERowChangeEvent(CType(e.Row,M013_RT_EMP_USECASERow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before a row is deleted, after the base RowDeleting handlers have run.
            MyBase.OnRowDeleting(e)
            If (Not (Me.M013_RT_EMP_USECASERowDeletingEvent) Is Nothing) Then
                RaiseEvent M013_RT_EMP_USECASERowDeleting(Me, New M013_RT_EMP_USECASERowChangeEvent(CType(e.Row,M013_RT_EMP_USECASERow), e.Action))
            End If
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM013_RT_EMP_USECASERow(ByVal row As M013_RT_EMP_USECASERow)
            ' Rows.Remove takes the row out of the collection entirely, unlike DataRow.Delete,
            ' which only marks it Deleted. A removed row therefore does not appear in later change
            ' sets.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' The first wildcard accepts zero or more elements from the XML Schema namespace,
            ' which is where an inline schema goes. The second requires one element from the
            ' diffgram namespace, which carries the rows. Both are processed laxly. The two fixed
            ' attributes record this DataSet's namespace and the table type name.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M013_RT_EMP_USECASE_DataSet = New M013_RT_EMP_USECASE_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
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
            attribute2.FixedValue = "M013_RT_EMP_USECASEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Uses the same byte-for-byte duplicate check as GetTypedDataSetSchema, so the
            ' DataSet's schema is added to the set at most once when the two functions run against
            ' the same set.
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
    Public Class M013_RT_EMP_USECASERow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' The owning typed table, cached once at construction. Every property and null helper
        ''' below reads its column objects through this field.
        ''' </summary>
        Private tableM013_RT_EMP_USECASE As M013_RT_EMP_USECASEDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast succeeds because rows are built only through the typed table's
            ' NewRowFromBuilder.
            Me.tableM013_RT_EMP_USECASE = CType(Me.Table,M013_RT_EMP_USECASEDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                ' There is no DBNull guard here, because this key column disallows DBNull once the
                ' row belongs to the table.
                Return CType(Me(Me.tableM013_RT_EMP_USECASE.RT_CDColumn),String)
            End Get
            Set
                ' Assigning a new value checks MaxLength at once. When the row is in the table, it
                ' also checks the uniqueness of the key triple.
                Me(Me.tableM013_RT_EMP_USECASE.RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EMP_CD() As String
            Get
                Return CType(Me(Me.tableM013_RT_EMP_USECASE.EMP_CDColumn),String)
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USECASE_CD() As String
            Get
                Return CType(Me(Me.tableM013_RT_EMP_USECASE.USECASE_CDColumn),String)
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.USECASE_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' Reading DBNull makes the cast throw InvalidCastException, which is rethrown
                    ' as StrongTypingException with a message naming the table and column. For
                    ' example, for a row whose EDIT_TIME was never set, callers should check
                    ' IsEDIT_TIMENull before reading.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Date is a value type, so assigning Nothing stores the minimum date, not DBNull.
                ' Use SetEDIT_TIMENull to clear the column.
                Me(Me.tableM013_RT_EMP_USECASE.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    ' Uses the same DBNull-to-StrongTypingException translation as EDIT_TIME. This
                    ' column allows DBNull, so check IsEDIT_RT_CDNull first.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.EDIT_RT_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    ' EDIT_EMP_CD allows DBNull, so reading it without first calling
                    ' IsEDIT_EMP_CDNull can throw StrongTypingException.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.EDIT_EMP_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property C_FLG() As Boolean
            Get
                Try 
                    ' The flag columns have no DBNull restriction, so a freshly created row that
                    ' never set C_FLG throws here on read.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.C_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'C_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Boolean is a value type, so assigning Nothing stores False. Only SetC_FLGNull
                ' puts DBNull back into the column.
                Me(Me.tableM013_RT_EMP_USECASE.C_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property R_FLG() As Boolean
            Get
                Try 
                    ' Uses the same DBNull guard as C_FLG. A stored False and DBNull are different
                    ' states, told apart only by IsR_FLGNull.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.R_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'R_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.R_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property U_FLG() As Boolean
            Get
                Try 
                    ' Uses the same DBNull guard as the other flags. Check IsU_FLGNull first if
                    ' the row may have come from data without this value.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.U_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'U_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.U_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property D_FLG() As Boolean
            Get
                Try 
                    ' Uses the same DBNull guard as the other flags. D_FLG has no default value,
                    ' so it stays DBNull until it is set.
                    Return CType(Me(Me.tableM013_RT_EMP_USECASE.D_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M013_RT_EMP_USECASE' にある列 'D_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM013_RT_EMP_USECASE.D_FLGColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' Tests for DBNull through the cached column. Call it before the EDIT_TIME getter to
            ' avoid the StrongTypingException.
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Storing DBNull is the only way to empty this Date column, because the typed setter
            ' cannot accept a null value.
            Me(Me.tableM013_RT_EMP_USECASE.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            ' This is the safe test to run before reading EDIT_RT_CD, which throws on DBNull.
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            ' Clears EDIT_RT_CD to DBNull. The column's AllowDBNull setting permits this.
            Me(Me.tableM013_RT_EMP_USECASE.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM013_RT_EMP_USECASE.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsC_FLGNull() As Boolean
            ' Separates DBNull from False for C_FLG. The typed getter cannot tell these apart,
            ' because it throws on DBNull.
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.C_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetC_FLGNull()
            ' Resets C_FLG to DBNull. This state is distinct from False.
            Me(Me.tableM013_RT_EMP_USECASE.C_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsR_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.R_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetR_FLGNull()
            Me(Me.tableM013_RT_EMP_USECASE.R_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsU_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.U_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetU_FLGNull()
            Me(Me.tableM013_RT_EMP_USECASE.U_FLGColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsD_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM013_RT_EMP_USECASE.D_FLGColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetD_FLGNull()
            Me(Me.tableM013_RT_EMP_USECASE.D_FLGColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M013_RT_EMP_USECASERowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row whose change triggered the event. It is the same object as e.Row in the base
        ''' event, cast to the typed row.
        ''' </summary>
        Private eventRow As M013_RT_EMP_USECASERow
        
        ''' <summary>
        ''' The base row action passed through unchanged, such as Add, Change or Delete, so handlers
        ''' can react differently to each kind of change.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M013_RT_EMP_USECASERow, ByVal action As System.Data.DataRowAction)
            ' Stores the row and action as given. The table's OnRow overrides build a new instance
            ' for each event they raise.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M013_RT_EMP_USECASERow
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
