'''<summary>
'''M087_CARRIER_NM_DataSet の表現
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("M087_CARRIER_NM_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class M087_CARRIER_NM_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the only table this set defines. InitClass sets it for a new instance, and
    ''' InitVars re-reads it from Tables by the name "M087_CARRIER_NM" after cloning, deserializing
    ''' or removing a table. It is Nothing whenever no table of that name is present, for example
    ''' when a deserialized schema lacked it.
    ''' </summary>
    Private tableM087_CARRIER_NM As M087_CARRIER_NMDataTable
    
    ''' <summary>
    ''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema,
    ''' InitClass sets that value again, and Clone copies whatever value this instance holds onto
    ''' the copy.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit wrap InitClass so the fixed schema is built as one initialization
        ' step. The SchemaChanged handlers are attached only after InitClass, so adding the table
        ' inside InitClass never reaches SchemaChanged.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both the Tables and Relations collections. SchemaChanged only reacts
        ' to removals, and then re-reads the typed table field so it never keeps pointing at a
        ' table that has left the set.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' Deserialization constructor. The base constructor is told not to construct the schema
        ' itself (the last argument is False), because this constructor builds it from the stored
        ' data below.
        MyBase.New(info, context, false)
        ' Binary path: the base constructor has already restored the tables, so only the typed
        ' table field is re-bound. InitVars(false) leaves the table's column fields as they are,
        ' and the early Return skips the XML schema reading below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' XML path: the schema travels as a string under the key "XmlSchema" in the serialization
        ' info and is read from it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is read into a scratch DataSet and the table is rebuilt
        ' as a typed table. Otherwise the schema is read straight into this instance by
        ' ReadXmlSchema.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M087_CARRIER_NM")) Is Nothing) Then
                ' The Friend copy constructor copies only the table name and settings, not the
                ' columns. If the schema has no table of this name, nothing is added and the typed
                ' field stays Nothing after InitVars.
                MyBase.Tables.Add(New M087_CARRIER_NMDataTable(ds.Tables("M087_CARRIER_NM")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The typed table must be in Tables before Merge, so the merged columns and
            ' constraints land in that typed instance rather than in a new plain DataTable of the
            ' same name. MissingSchemaAction.Add is what creates the columns the copy constructor
            ' left out.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload also binds the table's column fields, which only works
            ' now that Merge has added the columns.
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because the rows need the columns
        ' to exist. The handlers are attached last, so schema building above never calls
        ' SchemaChanged.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M087_CARRIER_NM() As M087_CARRIER_NMDataTable
        Get
            ' Returns the cached field and does no lookup. It can be Nothing when the set was
            ' deserialized from a schema without this table.
            Return Me.tableM087_CARRIER_NM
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
            ' Shadows only to hide the collection from designer serialization. It returns the same
            ' collection as the base class.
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the fixed schema with the same steps as the public constructor, but does not
        ' attach the SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema but not the data. InitVars then points the copy's typed
        ' fields at the copy's own table and columns, so they do not refer back to this instance.
        ' The serialization mode is copied separately because it lives in a field of this class.
        Dim cln As M087_CARRIER_NM_DataSet = CType(MyBase.Clone,M087_CARRIER_NM_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from serializing the tables, since InitClass
        ' recreates them. The Relations override below does the same for relations.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reset clears the current tables first. With IncludeSchema, the XML (schema and data) is
        ' read into a scratch DataSet and rebuilt as a typed table, as in the deserialization
        ' constructor. Otherwise ReadXml fills this instance directly and InitVars re-binds the
        ' typed fields.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M087_CARRIER_NM")) Is Nothing) Then
                MyBase.Tables.Add(New M087_CARRIER_NMDataTable(ds.Tables("M087_CARRIER_NM")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to an in-memory stream and read back as an XmlSchema object.
        ' Position is reset to 0 because the writer leaves the stream at its end, and
        ' XmlSchema.Read would otherwise find nothing to read.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Same as InitVars(true): it binds the table field and also the table's column fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup yields Nothing when no table of that name exists. If a table of that name
        ' exists but is not of the typed class, the CType conversion throws InvalidCastException.
        Me.tableM087_CARRIER_NM = CType(MyBase.Tables("M087_CARRIER_NM"),M087_CARRIER_NMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM087_CARRIER_NM) Is Nothing) Then
                Me.tableM087_CARRIER_NM.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets fixed values for the name, namespace and constraint enforcement. EnforceConstraints
        ' True is what makes the table's primary key (Constraint1) reject duplicate keys when rows
        ' are added. The one typed table is then created and added.
        Me.DataSetName = "M087_CARRIER_NM_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M087_CARRIER_NM_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM087_CARRIER_NM = New M087_CARRIER_NMDataTable()
        MyBase.Tables.Add(Me.tableM087_CARRIER_NM)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM087_CARRIER_NM() As Boolean
        ' Returning False hides the typed table property from designer serialization, in the same
        ' way as ShouldSerializeTables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a re-bind; additions are ignored. After the table is removed, the
        ' lookup in InitVars finds nothing and the typed field becomes Nothing.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and schema. The returned complex type holds
        ' a single xs:any particle in the dataset namespace.
        Dim ds As M087_CARRIER_NM_DataSet = New M087_CARRIER_NM_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The dataset schema is added to xs unless a schema with the same target namespace is
        ' already there and is byte-identical. Both schemas are serialized to memory for the
        ' comparison.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for each candidate schema, so it is truncated before every
                    ' write.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Lengths are compared first as a cheap filter, then the bytes one by one. For
                    ' example, with two 500-byte schemas that first differ at byte index 120, the
                    ' loop reads that byte and stops with s1.Position at 121, which is not 500, so
                    ' the next candidate is tried.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means the candidate was judged identical, so the
                        ' existing schema is kept and the type is returned without adding
                        ' anything.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Runs on both the early Return and the normal exit, so both memory streams are
                ' closed either way.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for this namespace, or none of those schemas matched byte
        ' for byte. In the second case a second schema with the same target namespace is added.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events below. It passes the typed row and the action in a
    ''' M087_CARRIER_NMRowChangeEvent.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M087_CARRIER_NMRowChangeEventHandler(ByVal sender As Object, ByVal e As M087_CARRIER_NMRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M087_CARRIER_NMDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set either by InitClass on a new table or by InitVars, which looks
        ''' the column up by name. A field is Nothing if its column is absent.
        ''' </summary>
        Private columnCARRIER_CD As Global.System.Data.DataColumn
        
        Private columnLANGUAGE_KBN As Global.System.Data.DataColumn
        
        Private columnNM As Global.System.Data.DataColumn
        
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName is set before InitClass so the columns are created on a table that already
            ' carries its final name.
            Me.TableName = "M087_CARRIER_NM"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Copies only the table settings and creates no columns. CaseSensitive, Locale and
            ' Namespace are copied only when they differ from the source's DataSet, so otherwise
            ' they keep following the set this table joins. Locales are compared by their
            ' culture-name strings. The source table must belong to a DataSet, since table.DataSet
            ' is read without a check.
            MyBase.New
            Me.TableName = table.TableName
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows, and InitVars then binds the column
            ' fields by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARRIER_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARRIER_CD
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
        Public ReadOnly Property NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNM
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
                ' Equals Rows.Count, which still includes rows marked Deleted until AcceptChanges
                ' removes them.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M087_CARRIER_NMRow
            Get
                ' The cast succeeds because NewRowFromBuilder makes every row of this table typed.
                ' An out-of-range index throws from Rows.
                Return CType(Me.Rows(index),M087_CARRIER_NMRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base handling, and only when at least one handler is
        ''' attached. The other three events follow the same pattern.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M087_CARRIER_NMRowChanging As M087_CARRIER_NMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M087_CARRIER_NMRowChanged As M087_CARRIER_NMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M087_CARRIER_NMRowDeleting As M087_CARRIER_NMRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M087_CARRIER_NMRowDeleted As M087_CARRIER_NMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM087_CARRIER_NMRow(ByVal row As M087_CARRIER_NMRow)
            ' Rows.Add applies the key rules: a null CARRIER_CD or LANGUAGE_KBN is rejected, and a
            ' pair that already exists breaks Constraint1.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM087_CARRIER_NMRow(ByVal CARRIER_CD As String, ByVal LANGUAGE_KBN As String, ByVal NM As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M087_CARRIER_NMRow
            ' The array order must match the column order created in InitClass: CARRIER_CD,
            ' LANGUAGE_KBN, NM, EDIT_TIME, EDIT_MGR_CD. For example, ("AB", "01", "name", Now,
            ' "u1") fills those five columns in that order. A CARRIER_CD of three characters such
            ' as "ABC" breaks MaxLength 2 and throws when ItemArray is set.
            Dim rowM087_CARRIER_NMRow As M087_CARRIER_NMRow = CType(Me.NewRow,M087_CARRIER_NMRow)
            Dim columnValuesArray() As Object = New Object() {CARRIER_CD, LANGUAGE_KBN, NM, EDIT_TIME, EDIT_MGR_CD}
            rowM087_CARRIER_NMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM087_CARRIER_NMRow)
            Return rowM087_CARRIER_NMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCARRIER_CDLANGUAGE_KBN(ByVal CARRIER_CD As String, ByVal LANGUAGE_KBN As String) As M087_CARRIER_NMRow
            ' Rows.Find searches the primary key set by Constraint1, with the values in the key's
            ' column order: CARRIER_CD first, then LANGUAGE_KBN. It returns Nothing when no row
            ' has that pair.
            Return CType(Me.Rows.Find(New Object() {CARRIER_CD, LANGUAGE_KBN}),M087_CARRIER_NMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows as plain Objects, so For Each callers cast each item to
            ' M087_CARRIER_NMRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new instance made by CreateInstance.
            ' InitVars then binds the copy's column fields to the copy's own columns.
            Dim cln As M087_CARRIER_NMDataTable = CType(MyBase.Clone,M087_CARRIER_NMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Lets the base class create copies of this typed class instead of a plain DataTable.
            Return New M087_CARRIER_NMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks each column up by name. It is needed wherever the columns were created by
            ' someone other than InitClass, such as Clone, deserialization or Merge.
            Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
            Me.columnLANGUAGE_KBN = MyBase.Columns("LANGUAGE_KBN")
            Me.columnNM = MyBase.Columns("NM")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCARRIER_CD = New Global.System.Data.DataColumn("CARRIER_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRIER_CD)
            Me.columnLANGUAGE_KBN = New Global.System.Data.DataColumn("LANGUAGE_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANGUAGE_KBN)
            Me.columnNM = New Global.System.Data.DataColumn("NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNM)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New Global.System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The True argument makes this unique constraint the primary key on the pair
            ' (CARRIER_CD, LANGUAGE_KBN). The key columns are then made non-nullable and limited
            ' to 2 characters each, NM to 200 and EDIT_MGR_CD to 20; EDIT_TIME has no length
            ' limit.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCARRIER_CD, Me.columnLANGUAGE_KBN}, true))
            Me.columnCARRIER_CD.AllowDBNull = false
            Me.columnCARRIER_CD.MaxLength = 2
            Me.columnLANGUAGE_KBN.AllowDBNull = false
            Me.columnLANGUAGE_KBN.MaxLength = 2
            Me.columnNM.MaxLength = 200
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM087_CARRIER_NMRow() As M087_CARRIER_NMRow
            ' The new row is detached until it is passed to AddM087_CARRIER_NMRow or Rows.Add.
            ' Both key columns must be set before adding it.
            Return CType(Me.NewRow,M087_CARRIER_NMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Called by the base class for every new row, which is why all rows of this table are
            ' M087_CARRIER_NMRow and the casts elsewhere hold.
            Return New M087_CARRIER_NMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M087_CARRIER_NMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handling runs first. M087_CARRIER_NMRowChangedEvent is the delegate field
            ' that Visual Basic declares behind the event, so the typed event is raised only when
            ' a handler is attached. e.Row is cast to the typed row.
            MyBase.OnRowChanged(e)
            If (Not (Me.M087_CARRIER_NMRowChangedEvent) Is Nothing) Then
                RaiseEvent M087_CARRIER_NMRowChanged(Me, New M087_CARRIER_NMRowChangeEvent(CType(e.Row,M087_CARRIER_NMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M087_CARRIER_NMRowChangingEvent) Is Nothing) Then
                RaiseEvent M087_CARRIER_NMRowChanging(Me, New M087_CARRIER_NMRowChangeEvent(CType(e.Row,M087_CARRIER_NMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M087_CARRIER_NMRowDeletedEvent) Is Nothing) Then
                RaiseEvent M087_CARRIER_NMRowDeleted(Me, New M087_CARRIER_NMRowChangeEvent(CType(e.Row,M087_CARRIER_NMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M087_CARRIER_NMRowDeletingEvent) Is Nothing) Then
                RaiseEvent M087_CARRIER_NMRowDeleting(Me, New M087_CARRIER_NMRowChangeEvent(CType(e.Row,M087_CARRIER_NMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM087_CARRIER_NMRow(ByVal row As M087_CARRIER_NMRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it Deleted, so
            ' the removal does not show up as a pending change.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' The complex type holds a lax, optional xs:any in the XML Schema namespace, followed
            ' by one required lax xs:any in the diffgram namespace. Two attributes with fixed
            ' values record the dataset namespace and the typed table name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M087_CARRIER_NM_DataSet = New M087_CARRIER_NM_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs means the element may repeat without limit.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M087_CARRIER_NMDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Same duplicate check as in GetTypedDataSetSchema: the dataset's whole schema is
            ' added to xs only when no byte-identical schema with its target namespace is already
            ' present.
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
    Partial Public Class M087_CARRIER_NMRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The row caches its typed table so the property accessors can reach the typed column
        ''' fields without a cast each time.
        ''' </summary>
        Private tableM087_CARRIER_NM As M087_CARRIER_NMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Me.Table is the table whose NewRowFromBuilder created this row, so the cast matches
            ' that table.
            Me.tableM087_CARRIER_NM = CType(Me.Table,M087_CARRIER_NMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_CD() As String
            Get
                ' Unlike NM, this read has no Try. The column is declared non-nullable, so there
                ' are no IsCARRIER_CDNull or SetCARRIER_CDNull helpers either.
                Return CType(Me(Me.tableM087_CARRIER_NM.CARRIER_CDColumn),String)
            End Get
            Set
                ' The value is checked against MaxLength 2 when it is set, so a longer string
                ' throws here.
                Me(Me.tableM087_CARRIER_NM.CARRIER_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LANGUAGE_KBN() As String
            Get
                Return CType(Me(Me.tableM087_CARRIER_NM.LANGUAGE_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM087_CARRIER_NM.LANGUAGE_KBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NM() As String
            Get
                Try 
                    ' Reading a DBNull cell makes the String cast throw InvalidCastException,
                    ' which is rethrown as StrongTypingException with a message naming the table
                    ' and column. Call IsNMNull first to avoid it.
                    Return CType(Me(Me.tableM087_CARRIER_NM.NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M087_CARRIER_NM' にある列 'NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM087_CARRIER_NM.NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' Date is a value type and cannot hold Nothing, so an empty cell shows up only
                    ' as DBNull. Check IsEDIT_TIMENull before reading.
                    Return CType(Me(Me.tableM087_CARRIER_NM.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M087_CARRIER_NM' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM087_CARRIER_NM.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' Same DBNull handling as NM: check IsEDIT_MGR_CDNull before reading to avoid
                    ' the StrongTypingException.
                    Return CType(Me(Me.tableM087_CARRIER_NM.EDIT_MGR_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M087_CARRIER_NM' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM087_CARRIER_NM.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNMNull() As Boolean
            ' The Is*Null and Set*Null pairs exist only for the three nullable columns. Each Set*
            ' stores DBNull, which the matching getter then reports by throwing
            ' StrongTypingException.
            Return Me.IsNull(Me.tableM087_CARRIER_NM.NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNMNull()
            Me(Me.tableM087_CARRIER_NM.NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM087_CARRIER_NM.EDIT_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM087_CARRIER_NM.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM087_CARRIER_NM.EDIT_MGR_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM087_CARRIER_NM.EDIT_MGR_CDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M087_CARRIER_NMRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are captured when the table raises the event, so handlers see the row
        ''' and the DataRowAction from that moment.
        ''' </summary>
        Private eventRow As M087_CARRIER_NMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M087_CARRIER_NMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            ' Stores the arguments exactly as given, with no checks, including a Nothing row.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M087_CARRIER_NMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
