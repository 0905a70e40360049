' Holds one typed table of 21 columns on top of the ADO.NET DataSet, DataTable and DataRow
' classes. The outer dataset owns the table. The nested table class defines the columns, a
' twelve-column primary key, and null and length rules. The nested row class exposes each column
' as a typed property. The dataset and the table cache references to their table and columns, and
' InitVars must rebind these whenever deserialization, cloning, XML reading or a table removal
' rebuilds the schema. Two shared schema-provider functions describe the types to XML
' serialization and add the dataset's XSD to a schema set once, and row changes are raised again
' as typed events.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProvider makes XML serialization call the shared GetTypedDataSetSchema instead of
''' reflecting over members. XmlRoot fixes the element name when the dataset is the root of a
''' document. Serializable lets the protected serialization constructor below be used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M049_TICKET_ONTO_DataSet"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Serializable(),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M049_TICKET_ONTO_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table. InitClass sets it on construction and InitVars sets it
    ''' after any rebuild. It becomes Nothing once no table of that name is in Tables.
    ''' </summary>
    Private tableM049_TICKET_ONTO As M049_TICKET_ONTODataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. Starting at IncludeSchema means
    ''' serialized output carries its schema unless a caller switches to ExcludeSchema.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the table and relation collections, and it reacts only
        ' to removals (see SchemaChanged).
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the base has already recreated the tables, so only the cached table
        ' reference is rebound. Passing false skips the table's own InitVars because the table's
        ' serialization constructor has already bound its columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Leaves early so the XML schema and data steps below are not applied on top of the
            ' binary restore.
            Return
        End If
        ' The schema arrives as an XSD string stored under the key XmlSchema. The rows are read
        ' later by GetSerializationData.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' A plain DataSet parses the schema first, so its table can be wrapped in the typed
            ' table class instead of being created as an untyped DataTable.
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the parsed schema has no table of this name, no typed table is added and InitVars
            ' later leaves the cached reference as Nothing.
            If (Not (ds.Tables("M049_TICKET_ONTO")) Is Nothing) Then
                ' The wrapping constructor copies only table-level settings. The columns and
                ' constraints arrive through the Merge call below.
                MyBase.Tables.Add(New M049_TICKET_ONTODataTable(ds.Tables("M049_TICKET_ONTO")))
            End If
            ' Dataset-level settings are copied before Merge, so the merged columns and
            ' constraints come under the same name, namespace, locale, case rule and constraint
            ' setting as the parsed schema.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add brings the parsed columns and constraints into the typed
            ' table added above. Since ds holds only a schema here, no rows move in this step.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Rebinds the table reference and, through the table's InitVars, its column fields.
            ' Those fields were Nothing because the wrapping constructor does not build columns.
            Me.InitVars
        Else
            ' With ExcludeSchema the stored schema is read directly into this instance rather than
            ' through a separate DataSet.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Reads the row data in the payload into whatever schema the branches above produced.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last, as in the public constructor, so the schema work above does
        ' not run InitVars again through SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M049_TICKET_ONTO() As M049_TICKET_ONTODataTable
        Get
            Return Me.tableM049_TICKET_ONTO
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
        Dim cln As M049_TICKET_ONTO_DataSet = CType(MyBase.Clone,M049_TICKET_ONTO_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and data, so the incoming schema replaces the one
            ' built by InitClass instead of mixing with it.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' ReadXml on the plain DataSet reads both the inline schema and the rows, so the Merge
            ' below copies data as well as structure.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M049_TICKET_ONTO")) Is Nothing) Then
                MyBase.Tables.Add(New M049_TICKET_ONTODataTable(ds.Tables("M049_TICKET_ONTO")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here ds holds rows, so Merge copies both the columns and the rows into the typed
            ' table that was just added.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the rows are read against the existing typed columns.
            ' InitVars afterwards rebinds the cached fields in case reading changed the table set.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' A Nothing encoding makes XmlTextWriter write UTF-8 into the stream.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The rewind is required: after writing, the stream sits at its end, and XmlSchema.Read
        ' would otherwise see no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM049_TICKET_ONTO = CType(MyBase.Tables("M049_TICKET_ONTO"),M049_TICKET_ONTODataTable)
        If (initTable = true) Then
            If (Not (Me.tableM049_TICKET_ONTO) Is Nothing) Then
                Me.tableM049_TICKET_ONTO.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M049_TICKET_ONTO_DataSet"
        Me.Prefix = ""
        ' This namespace is written into the schema as its target namespace. GetTypedDataSetSchema
        ' and GetTypedTableSchema use it to decide whether an identical schema is already
        ' registered, so changing it changes where the schema is filed.
        Me.Namespace = "http://tempuri.org/M049_TICKET_ONTO_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM049_TICKET_ONTO = New M049_TICKET_ONTODataTable()
        MyBase.Tables.Add(Me.tableM049_TICKET_ONTO)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM049_TICKET_ONTO() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M049_TICKET_ONTO_DataSet = New M049_TICKET_ONTO_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        ' The wrapper type admits any element in the dataset's namespace, so the actual structure
        ' is described by the schema added to xs rather than by this type.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A duplicate check is needed only when the set already has schemas in this target
        ' namespace. Otherwise the schema is added directly below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' Both sides are compared as serialized bytes. Schemas that are equivalent but
                ' written differently count as different, and the new one is then added.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each candidate so that bytes from the previous
                    ' candidate do not remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot be byte-identical, so only candidates of
                    ' equal length are compared.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step until the end or the first differing byte,
                        ' and the mismatching byte is consumed too. For two 1,200-byte schemas
                        ' that differ at the 38th byte, the loop stops with s1.Position at 38, not
                        ' 1,200.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The existing schema is
                        ' kept and nothing is added.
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
        ' Reached when no candidate matched or no schema shared the namespace. Two different
        ' schemas with the same target namespace can then coexist in the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for the four typed row events. The event argument carries the typed row
    ''' and the DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M049_TICKET_ONTORowChangeEventHandler(ByVal sender As Object, ByVal e As M049_TICKET_ONTORowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M049_TICKET_ONTODataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, one per column. InitClass fills them when the table is built,
        ''' and InitVars fills them when the columns were created elsewhere. The table's column
        ''' properties return them and the row properties index through those properties.
        ''' </summary>
        Private columnCOMMON_SUP_CD As System.Data.DataColumn
        
        Private columnSEASONALITY As System.Data.DataColumn
        
        Private columnSEASONALITY_KBN As System.Data.DataColumn
        
        Private columnGOODS_CD As System.Data.DataColumn
        
        Private columnFROM_DATE As System.Data.DataColumn
        
        Private columnTO_DATE As System.Data.DataColumn
        
        Private columnAPPLY_WEEK As System.Data.DataColumn
        
        Private columnCONNECT_CARRIER_CD As System.Data.DataColumn
        
        Private columnFLIGHT_NO_FROM As System.Data.DataColumn
        
        Private columnFLIGHT_NO_TO As System.Data.DataColumn
        
        Private columnDEP_PLACE As System.Data.DataColumn
        
        Private columnARR_PLACE As System.Data.DataColumn
        
        Private columnSALE_PRICE_ADT As System.Data.DataColumn
        
        Private columnSALE_PRICE_CHD As System.Data.DataColumn
        
        Private columnSALE_PRICE_INF As System.Data.DataColumn
        
        Private columnSUP_PRICE_ADT As System.Data.DataColumn
        
        Private columnSUP_PRICE_CHD As System.Data.DataColumn
        
        Private columnSUP_PRICE_INF As System.Data.DataColumn
        
        Private columnCLASS As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass and matches the name that the dataset's InitVars
            ' and deserialization paths look up.
            Me.TableName = "M049_TICKET_ONTO"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' Prefix and MinimumCapacity are copied in every case, so the wrapped table keeps the
            ' source's prefix and preallocation size.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property FROM_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnFROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTO_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APPLY_WEEKColumn() As System.Data.DataColumn
            Get
                Return Me.columnAPPLY_WEEK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONNECT_CARRIER_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCONNECT_CARRIER_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLIGHT_NO_FROMColumn() As System.Data.DataColumn
            Get
                Return Me.columnFLIGHT_NO_FROM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLIGHT_NO_TOColumn() As System.Data.DataColumn
            Get
                Return Me.columnFLIGHT_NO_TO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_PLACEColumn() As System.Data.DataColumn
            Get
                Return Me.columnDEP_PLACE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_PLACEColumn() As System.Data.DataColumn
            Get
                Return Me.columnARR_PLACE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_PRICE_ADTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_PRICE_ADT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_PRICE_CHDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_PRICE_CHD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_PRICE_INFColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_PRICE_INF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_PRICE_ADTColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_PRICE_ADT
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_PRICE_CHDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_PRICE_CHD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_PRICE_INFColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_PRICE_INF
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASSColumn() As System.Data.DataColumn
            Get
                Return Me.columnCLASS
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M049_TICKET_ONTORow
            Get
                Return CType(Me.Rows(index),M049_TICKET_ONTORow)
            End Get
        End Property
        
        ''' <summary>
        ''' Typed counterparts of the base row events, raised from the On overrides below after the
        ''' base events. Untyped subscribers therefore run before typed ones for the same change.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M049_TICKET_ONTORowChanging As M049_TICKET_ONTORowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M049_TICKET_ONTORowChanged As M049_TICKET_ONTORowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M049_TICKET_ONTORowDeleting As M049_TICKET_ONTORowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M049_TICKET_ONTORowDeleted As M049_TICKET_ONTORowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM049_TICKET_ONTORow(ByVal row As M049_TICKET_ONTORow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM049_TICKET_ONTORow( _
                    ByVal COMMON_SUP_CD As String,  _
                    ByVal SEASONALITY As String,  _
                    ByVal SEASONALITY_KBN As String,  _
                    ByVal GOODS_CD As String,  _
                    ByVal FROM_DATE As Date,  _
                    ByVal TO_DATE As Date,  _
                    ByVal APPLY_WEEK As String,  _
                    ByVal CONNECT_CARRIER_CD As String,  _
                    ByVal FLIGHT_NO_FROM As String,  _
                    ByVal FLIGHT_NO_TO As String,  _
                    ByVal DEP_PLACE As String,  _
                    ByVal ARR_PLACE As String,  _
                    ByVal SALE_PRICE_ADT As Integer,  _
                    ByVal SALE_PRICE_CHD As Integer,  _
                    ByVal SALE_PRICE_INF As Integer,  _
                    ByVal SUP_PRICE_ADT As Integer,  _
                    ByVal SUP_PRICE_CHD As Integer,  _
                    ByVal SUP_PRICE_INF As Integer,  _
                    ByVal _CLASS As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_MGR_CD As String) As M049_TICKET_ONTORow
            Dim rowM049_TICKET_ONTORow As M049_TICKET_ONTORow = CType(Me.NewRow,M049_TICKET_ONTORow)
            Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, SALE_PRICE_ADT, SALE_PRICE_CHD, SALE_PRICE_INF, SUP_PRICE_ADT, SUP_PRICE_CHD, SUP_PRICE_INF, _CLASS, EDIT_TIME, EDIT_MGR_CD}
            ' Assigning ItemArray checks each value against its column's type and MaxLength before
            ' the row joins the table.
            rowM049_TICKET_ONTORow.ItemArray = columnValuesArray
            ' The unique key and the not-null rules are enforced here. A duplicate key throws, and
            ' the row is not added.
            Me.Rows.Add(rowM049_TICKET_ONTORow)
            Return rowM049_TICKET_ONTORow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CDFROM_DATETO_DATEAPPLY_WEEKCONNECT_CARRIER_CDFLIGHT_NO_FROMFLIGHT_NO_TODEP_PLACEARR_PLACE( _
                    ByVal COMMON_SUP_CD As String,  _
                    ByVal SEASONALITY As String,  _
                    ByVal SEASONALITY_KBN As String,  _
                    ByVal GOODS_CD As String,  _
                    ByVal FROM_DATE As Date,  _
                    ByVal TO_DATE As Date,  _
                    ByVal APPLY_WEEK As String,  _
                    ByVal CONNECT_CARRIER_CD As String,  _
                    ByVal FLIGHT_NO_FROM As String,  _
                    ByVal FLIGHT_NO_TO As String,  _
                    ByVal DEP_PLACE As String,  _
                    ByVal ARR_PLACE As String) As M049_TICKET_ONTORow
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE}),M049_TICKET_ONTORow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As M049_TICKET_ONTODataTable = CType(MyBase.Clone,M049_TICKET_ONTODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M049_TICKET_ONTODataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnSEASONALITY = MyBase.Columns("SEASONALITY")
            Me.columnSEASONALITY_KBN = MyBase.Columns("SEASONALITY_KBN")
            Me.columnGOODS_CD = MyBase.Columns("GOODS_CD")
            Me.columnFROM_DATE = MyBase.Columns("FROM_DATE")
            Me.columnTO_DATE = MyBase.Columns("TO_DATE")
            Me.columnAPPLY_WEEK = MyBase.Columns("APPLY_WEEK")
            Me.columnCONNECT_CARRIER_CD = MyBase.Columns("CONNECT_CARRIER_CD")
            Me.columnFLIGHT_NO_FROM = MyBase.Columns("FLIGHT_NO_FROM")
            Me.columnFLIGHT_NO_TO = MyBase.Columns("FLIGHT_NO_TO")
            Me.columnDEP_PLACE = MyBase.Columns("DEP_PLACE")
            Me.columnARR_PLACE = MyBase.Columns("ARR_PLACE")
            Me.columnSALE_PRICE_ADT = MyBase.Columns("SALE_PRICE_ADT")
            Me.columnSALE_PRICE_CHD = MyBase.Columns("SALE_PRICE_CHD")
            Me.columnSALE_PRICE_INF = MyBase.Columns("SALE_PRICE_INF")
            Me.columnSUP_PRICE_ADT = MyBase.Columns("SUP_PRICE_ADT")
            Me.columnSUP_PRICE_CHD = MyBase.Columns("SUP_PRICE_CHD")
            Me.columnSUP_PRICE_INF = MyBase.Columns("SUP_PRICE_INF")
            Me.columnCLASS = MyBase.Columns("CLASS")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMMON_SUP_CD = New System.Data.DataColumn("COMMON_SUP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New System.Data.DataColumn("SEASONALITY", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New System.Data.DataColumn("SEASONALITY_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New System.Data.DataColumn("GOODS_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            ' FROM_DATE and TO_DATE are Date-typed key columns, so the unique key and Find compare
            ' their full date and time values.
            Me.columnFROM_DATE = New System.Data.DataColumn("FROM_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_DATE)
            Me.columnTO_DATE = New System.Data.DataColumn("TO_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_DATE)
            Me.columnAPPLY_WEEK = New System.Data.DataColumn("APPLY_WEEK", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPLY_WEEK)
            Me.columnCONNECT_CARRIER_CD = New System.Data.DataColumn("CONNECT_CARRIER_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONNECT_CARRIER_CD)
            Me.columnFLIGHT_NO_FROM = New System.Data.DataColumn("FLIGHT_NO_FROM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLIGHT_NO_FROM)
            Me.columnFLIGHT_NO_TO = New System.Data.DataColumn("FLIGHT_NO_TO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLIGHT_NO_TO)
            Me.columnDEP_PLACE = New System.Data.DataColumn("DEP_PLACE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_PLACE)
            Me.columnARR_PLACE = New System.Data.DataColumn("ARR_PLACE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_PLACE)
            ' Price columns are Integer-typed and outside the key. They accept DBNull, which is
            ' why rows expose IsNull and SetNull methods for them.
            Me.columnSALE_PRICE_ADT = New System.Data.DataColumn("SALE_PRICE_ADT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_PRICE_ADT)
            Me.columnSALE_PRICE_CHD = New System.Data.DataColumn("SALE_PRICE_CHD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_PRICE_CHD)
            Me.columnSALE_PRICE_INF = New System.Data.DataColumn("SALE_PRICE_INF", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_PRICE_INF)
            Me.columnSUP_PRICE_ADT = New System.Data.DataColumn("SUP_PRICE_ADT", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_PRICE_ADT)
            Me.columnSUP_PRICE_CHD = New System.Data.DataColumn("SUP_PRICE_CHD", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_PRICE_CHD)
            Me.columnSUP_PRICE_INF = New System.Data.DataColumn("SUP_PRICE_INF", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_PRICE_INF)
            Me.columnCLASS = New System.Data.DataColumn("CLASS", GetType(String), Nothing, System.Data.MappingType.Element)
            ' These extended properties record the names CLASSColumn, columnCLASS and CLASS for
            ' this column, while the row property for it is named _CLASS. ExtendedProperties are
            ' written into the schema together with the column.
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CLASSColumn")
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCLASS")
            Me.columnCLASS.ExtendedProperties.Add("Generator_UserColumnName", "CLASS")
            MyBase.Columns.Add(Me.columnCLASS)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' Constraint1 is a unique constraint over the first twelve columns, and its final True
            ' argument makes it the table's primary key, which Rows.Find needs. With
            ' EnforceConstraints on, adding a second row with the same twelve values throws
            ' ConstraintException.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD, Me.columnFROM_DATE, Me.columnTO_DATE, Me.columnAPPLY_WEEK, Me.columnCONNECT_CARRIER_CD, Me.columnFLIGHT_NO_FROM, Me.columnFLIGHT_NO_TO, Me.columnDEP_PLACE, Me.columnARR_PLACE}, true))
            ' Key columns reject DBNull and carry length limits, and a string longer than
            ' MaxLength is rejected when assigned. For example, DEP_PLACE allows 3 characters, so
            ' a 4-character value throws, and SEASONALITY_KBN allows at most one character.
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnSEASONALITY.AllowDBNull = false
            Me.columnSEASONALITY.MaxLength = 4
            Me.columnSEASONALITY_KBN.AllowDBNull = false
            Me.columnSEASONALITY_KBN.MaxLength = 1
            Me.columnGOODS_CD.AllowDBNull = false
            Me.columnGOODS_CD.MaxLength = 50
            Me.columnFROM_DATE.AllowDBNull = false
            Me.columnTO_DATE.AllowDBNull = false
            Me.columnAPPLY_WEEK.AllowDBNull = false
            Me.columnAPPLY_WEEK.MaxLength = 7
            Me.columnCONNECT_CARRIER_CD.AllowDBNull = false
            Me.columnCONNECT_CARRIER_CD.MaxLength = 2
            Me.columnFLIGHT_NO_FROM.AllowDBNull = false
            Me.columnFLIGHT_NO_FROM.MaxLength = 4
            Me.columnFLIGHT_NO_TO.AllowDBNull = false
            Me.columnFLIGHT_NO_TO.MaxLength = 4
            Me.columnDEP_PLACE.AllowDBNull = false
            Me.columnDEP_PLACE.MaxLength = 3
            Me.columnARR_PLACE.AllowDBNull = false
            Me.columnARR_PLACE.MaxLength = 3
            ' Among the non-key columns, only CLASS and EDIT_MGR_CD get a MaxLength. They stay
            ' nullable, as do the prices and EDIT_TIME.
            Me.columnCLASS.MaxLength = 2
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM049_TICKET_ONTORow() As M049_TICKET_ONTORow
            Return CType(Me.NewRow,M049_TICKET_ONTORow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New M049_TICKET_ONTORow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M049_TICKET_ONTORow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M049_TICKET_ONTORowChanged(Me, New M049_TICKET_ONTORowChangeEvent(CType(e.Row,M049_TICKET_ONTORow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M049_TICKET_ONTORowChanging(Me, New M049_TICKET_ONTORowChangeEvent(CType(e.Row,M049_TICKET_ONTORow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M049_TICKET_ONTORowDeleted(Me, New M049_TICKET_ONTORowChangeEvent(CType(e.Row,M049_TICKET_ONTORow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M049_TICKET_ONTORowDeleting(Me, New M049_TICKET_ONTORowChangeEvent(CType(e.Row,M049_TICKET_ONTORow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM049_TICKET_ONTORow(ByVal row As M049_TICKET_ONTORow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M049_TICKET_ONTO_DataSet = New M049_TICKET_ONTO_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how MaxOccurs expresses an unbounded maximum, so any number of
            ' schema elements may come before the DiffGram.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates these elements only where a matching declaration is
            ' available.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The DiffGram element must appear at least once and, like the schema elements, is
            ' checked only laxly.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed value comes from a fresh dataset, so it equals the namespace set in the
            ' dataset's InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M049_TICKET_ONTODataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-for-byte duplicate check as in GetTypedDataSetSchema: an identical schema
            ' already in the set is kept, and otherwise this one is added after the loop.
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
    Public Class M049_TICKET_ONTORow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Typed table the row belongs to, fixed at construction. Every property reaches its column
        ''' through it.
        ''' </summary>
        Private tableM049_TICKET_ONTO As M049_TICKET_ONTODataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM049_TICKET_ONTO = CType(Me.Table,M049_TICKET_ONTODataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.COMMON_SUP_CDColumn),String)
            End Get
            Set
                ' Assignment goes through the row indexer, so the key, null and length rules
                ' apply. Changing a key value of an added row to one that another row already uses
                ' throws ConstraintException.
                Me(Me.tableM049_TICKET_ONTO.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SEASONALITYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.SEASONALITY_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.GOODS_CDColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.GOODS_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_DATE() As Date
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.FROM_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.FROM_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_DATE() As Date
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.TO_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.TO_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APPLY_WEEK() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.APPLY_WEEKColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.APPLY_WEEKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONNECT_CARRIER_CD() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.CONNECT_CARRIER_CDColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.CONNECT_CARRIER_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLIGHT_NO_FROM() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.FLIGHT_NO_FROMColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.FLIGHT_NO_FROMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLIGHT_NO_TO() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.FLIGHT_NO_TOColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.FLIGHT_NO_TOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_PLACE() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.DEP_PLACEColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.DEP_PLACEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_PLACE() As String
            Get
                Return CType(Me(Me.tableM049_TICKET_ONTO.ARR_PLACEColumn),String)
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.ARR_PLACEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_PRICE_ADT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_ADTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'SALE_PRICE_ADT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Assigning an Integer always stores a number; clearing the column needs
                ' SetSALE_PRICE_ADTNull.
                Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_ADTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_PRICE_CHD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_CHDColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'SALE_PRICE_CHD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_CHDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_PRICE_INF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_INFColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'SALE_PRICE_INF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_INFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_PRICE_ADT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_ADTColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'SUP_PRICE_ADT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_ADTColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_PRICE_CHD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_CHDColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'SUP_PRICE_CHD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_CHDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_PRICE_INF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_INFColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'SUP_PRICE_INF' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_INFColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.CLASSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.CLASSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM049_TICKET_ONTO.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M049_TICKET_ONTO' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM049_TICKET_ONTO.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_PRICE_ADTNull() As Boolean
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.SALE_PRICE_ADTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_PRICE_ADTNull()
            ' Storing DBNull is the only way to clear this column, because assigning Nothing
            ' through the Integer property stores 0.
            Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_ADTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_PRICE_CHDNull() As Boolean
            ' Guard for SALE_PRICE_CHD, used in the same way as IsSALE_PRICE_ADTNull.
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.SALE_PRICE_CHDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_PRICE_CHDNull()
            Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_CHDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_PRICE_INFNull() As Boolean
            ' Guard for SALE_PRICE_INF, used in the same way as IsSALE_PRICE_ADTNull.
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.SALE_PRICE_INFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_PRICE_INFNull()
            Me(Me.tableM049_TICKET_ONTO.SALE_PRICE_INFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_PRICE_ADTNull() As Boolean
            ' Guard for SUP_PRICE_ADT. The three SUP_PRICE pairs mirror the SALE_PRICE pairs.
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.SUP_PRICE_ADTColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_PRICE_ADTNull()
            Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_ADTColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_PRICE_CHDNull() As Boolean
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.SUP_PRICE_CHDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_PRICE_CHDNull()
            Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_CHDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_PRICE_INFNull() As Boolean
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.SUP_PRICE_INFColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_PRICE_INFNull()
            Me(Me.tableM049_TICKET_ONTO.SUP_PRICE_INFColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_CLASSNull() As Boolean
            ' Guard for the CLASS column, reached through the property named _CLASS.
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.CLASSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_CLASSNull()
            Me(Me.tableM049_TICKET_ONTO.CLASSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' Guard for EDIT_TIME. Assigning Nothing through the Date property stores the Date
            ' default rather than DBNull, so SetEDIT_TIMENull is how to clear it.
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM049_TICKET_ONTO.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            ' Guard for EDIT_MGR_CD, to call before reading the property.
            Return Me.IsNull(Me.tableM049_TICKET_ONTO.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM049_TICKET_ONTO.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M049_TICKET_ONTORowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row and action are captured when the event argument is built and are only read
        ''' afterwards through Row and Action.
        ''' </summary>
        Private eventRow As M049_TICKET_ONTORow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M049_TICKET_ONTORow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M049_TICKET_ONTORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                ' The DataRowAction from the base event, such as Add, Change or Delete, which lets
                ' one handler tell the cases apart.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
