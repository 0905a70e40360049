Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("M058_TICKET_DOMESTIC_LINE_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0")>  _
Public Class M058_TICKET_DOMESTIC_LINE_DataSet
    Inherits Global.System.Data.DataSet
    
    Private tableM058_TICKET_DOMESTIC_LINE As M058_TICKET_DOMESTIC_LINEDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M058_TICKET_DOMESTIC_LINE")) Is Nothing) Then
                MyBase.Tables.Add(New M058_TICKET_DOMESTIC_LINEDataTable(ds.Tables("M058_TICKET_DOMESTIC_LINE")))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M058_TICKET_DOMESTIC_LINE() As M058_TICKET_DOMESTIC_LINEDataTable
        Get
            Return Me.tableM058_TICKET_DOMESTIC_LINE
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
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As M058_TICKET_DOMESTIC_LINE_DataSet = CType(MyBase.Clone,M058_TICKET_DOMESTIC_LINE_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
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
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M058_TICKET_DOMESTIC_LINE")) Is Nothing) Then
                MyBase.Tables.Add(New M058_TICKET_DOMESTIC_LINEDataTable(ds.Tables("M058_TICKET_DOMESTIC_LINE")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM058_TICKET_DOMESTIC_LINE = CType(MyBase.Tables("M058_TICKET_DOMESTIC_LINE"),M058_TICKET_DOMESTIC_LINEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM058_TICKET_DOMESTIC_LINE) Is Nothing) Then
                Me.tableM058_TICKET_DOMESTIC_LINE.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M058_TICKET_DOMESTIC_LINE_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M058_TICKET_DOMESTIC_LINE_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM058_TICKET_DOMESTIC_LINE = New M058_TICKET_DOMESTIC_LINEDataTable()
        MyBase.Tables.Add(Me.tableM058_TICKET_DOMESTIC_LINE)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM058_TICKET_DOMESTIC_LINE() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M058_TICKET_DOMESTIC_LINE_DataSet = New M058_TICKET_DOMESTIC_LINE_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M058_TICKET_DOMESTIC_LINERowChangeEventHandler(ByVal sender As Object, ByVal e As M058_TICKET_DOMESTIC_LINERowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M058_TICKET_DOMESTIC_LINEDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnCOMMON_SUP_CD As Global.System.Data.DataColumn
        
        Private columnSEASONALITY As Global.System.Data.DataColumn
        
        Private columnSEASONALITY_KBN As Global.System.Data.DataColumn
        
        Private columnGOODS_CD As Global.System.Data.DataColumn
        
        Private columnFROM_DATE As Global.System.Data.DataColumn
        
        Private columnTO_DATE As Global.System.Data.DataColumn
        
        Private columnAPPLY_WEEK As Global.System.Data.DataColumn
        
        Private columnCONNECT_CARRIER_CD As Global.System.Data.DataColumn
        
        Private columnFLIGHT_NO_FROM As Global.System.Data.DataColumn
        
        Private columnFLIGHT_NO_TO As Global.System.Data.DataColumn
        
        Private columnDEP_PLACE As Global.System.Data.DataColumn
        
        Private columnARR_PLACE As Global.System.Data.DataColumn
        
        Private columnSALE_PRICE_ADT As Global.System.Data.DataColumn
        
        Private columnSALE_PRICE_CHD As Global.System.Data.DataColumn
        
        Private columnSALE_PRICE_INF As Global.System.Data.DataColumn
        
        Private columnSUP_PRICE_ADT As Global.System.Data.DataColumn
        
        Private columnSUP_PRICE_CHD As Global.System.Data.DataColumn
        
        Private columnSUP_PRICE_INF As Global.System.Data.DataColumn
        
        Private columnCLASS As Global.System.Data.DataColumn
        
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M058_TICKET_DOMESTIC_LINE"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMON_SUP_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMMON_SUP_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEASONALITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITY_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEASONALITY_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOODS_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFROM_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTO_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APPLY_WEEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPPLY_WEEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CONNECT_CARRIER_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCONNECT_CARRIER_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLIGHT_NO_FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLIGHT_NO_FROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLIGHT_NO_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLIGHT_NO_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_PLACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_PLACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_PLACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_PLACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_PRICE_ADTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALE_PRICE_ADT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_PRICE_CHDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALE_PRICE_CHD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_PRICE_INFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALE_PRICE_INF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_PRICE_ADTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUP_PRICE_ADT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_PRICE_CHDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUP_PRICE_CHD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_PRICE_INFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSUP_PRICE_INF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLASS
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
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M058_TICKET_DOMESTIC_LINERow
            Get
                Return CType(Me.Rows(index),M058_TICKET_DOMESTIC_LINERow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M058_TICKET_DOMESTIC_LINERowChanging As M058_TICKET_DOMESTIC_LINERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M058_TICKET_DOMESTIC_LINERowChanged As M058_TICKET_DOMESTIC_LINERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M058_TICKET_DOMESTIC_LINERowDeleting As M058_TICKET_DOMESTIC_LINERowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M058_TICKET_DOMESTIC_LINERowDeleted As M058_TICKET_DOMESTIC_LINERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM058_TICKET_DOMESTIC_LINERow(ByVal row As M058_TICKET_DOMESTIC_LINERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM058_TICKET_DOMESTIC_LINERow( _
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
                    ByVal EDIT_MGR_CD As String) As M058_TICKET_DOMESTIC_LINERow
            Dim row As M058_TICKET_DOMESTIC_LINERow = CType(Me.NewRow,M058_TICKET_DOMESTIC_LINERow)
            Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE, SALE_PRICE_ADT, SALE_PRICE_CHD, SALE_PRICE_INF, SUP_PRICE_ADT, SUP_PRICE_CHD, SUP_PRICE_INF, _CLASS, EDIT_TIME, EDIT_MGR_CD}
            row.ItemArray = columnValuesArray
            Me.Rows.Add(row)
            Return row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CDFROM_DATETO_DATEAPPLY_WEEKCONNECT_CARRIER_CDFLIGHT_NO_FROMFLIGHT_NO_TODEP_PLACEARR_PLACE(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal FROM_DATE As Date, ByVal TO_DATE As Date, ByVal APPLY_WEEK As String, ByVal CONNECT_CARRIER_CD As String, ByVal FLIGHT_NO_FROM As String, ByVal FLIGHT_NO_TO As String, ByVal DEP_PLACE As String, ByVal ARR_PLACE As String) As M058_TICKET_DOMESTIC_LINERow
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, FROM_DATE, TO_DATE, APPLY_WEEK, CONNECT_CARRIER_CD, FLIGHT_NO_FROM, FLIGHT_NO_TO, DEP_PLACE, ARR_PLACE}),M058_TICKET_DOMESTIC_LINERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M058_TICKET_DOMESTIC_LINEDataTable = CType(MyBase.Clone,M058_TICKET_DOMESTIC_LINEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M058_TICKET_DOMESTIC_LINEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMMON_SUP_CD = New Global.System.Data.DataColumn("COMMON_SUP_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New Global.System.Data.DataColumn("SEASONALITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New Global.System.Data.DataColumn("SEASONALITY_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New Global.System.Data.DataColumn("GOODS_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            Me.columnFROM_DATE = New Global.System.Data.DataColumn("FROM_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_DATE)
            Me.columnTO_DATE = New Global.System.Data.DataColumn("TO_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_DATE)
            Me.columnAPPLY_WEEK = New Global.System.Data.DataColumn("APPLY_WEEK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPLY_WEEK)
            Me.columnCONNECT_CARRIER_CD = New Global.System.Data.DataColumn("CONNECT_CARRIER_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONNECT_CARRIER_CD)
            Me.columnFLIGHT_NO_FROM = New Global.System.Data.DataColumn("FLIGHT_NO_FROM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLIGHT_NO_FROM)
            Me.columnFLIGHT_NO_TO = New Global.System.Data.DataColumn("FLIGHT_NO_TO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLIGHT_NO_TO)
            Me.columnDEP_PLACE = New Global.System.Data.DataColumn("DEP_PLACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_PLACE)
            Me.columnARR_PLACE = New Global.System.Data.DataColumn("ARR_PLACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_PLACE)
            Me.columnSALE_PRICE_ADT = New Global.System.Data.DataColumn("SALE_PRICE_ADT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_PRICE_ADT)
            Me.columnSALE_PRICE_CHD = New Global.System.Data.DataColumn("SALE_PRICE_CHD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_PRICE_CHD)
            Me.columnSALE_PRICE_INF = New Global.System.Data.DataColumn("SALE_PRICE_INF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_PRICE_INF)
            Me.columnSUP_PRICE_ADT = New Global.System.Data.DataColumn("SUP_PRICE_ADT", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_PRICE_ADT)
            Me.columnSUP_PRICE_CHD = New Global.System.Data.DataColumn("SUP_PRICE_CHD", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_PRICE_CHD)
            Me.columnSUP_PRICE_INF = New Global.System.Data.DataColumn("SUP_PRICE_INF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_PRICE_INF)
            Me.columnCLASS = New Global.System.Data.DataColumn("CLASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "CLASSColumn")
            Me.columnCLASS.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnCLASS")
            Me.columnCLASS.ExtendedProperties.Add("Generator_UserColumnName", "CLASS")
            MyBase.Columns.Add(Me.columnCLASS)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New Global.System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD, Me.columnFROM_DATE, Me.columnTO_DATE, Me.columnAPPLY_WEEK, Me.columnCONNECT_CARRIER_CD, Me.columnFLIGHT_NO_FROM, Me.columnFLIGHT_NO_TO, Me.columnDEP_PLACE, Me.columnARR_PLACE}, true))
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
            Me.columnCLASS.MaxLength = 2
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM058_TICKET_DOMESTIC_LINERow() As M058_TICKET_DOMESTIC_LINERow
            Return CType(Me.NewRow,M058_TICKET_DOMESTIC_LINERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M058_TICKET_DOMESTIC_LINERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M058_TICKET_DOMESTIC_LINERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M058_TICKET_DOMESTIC_LINERowChanged(Me, New M058_TICKET_DOMESTIC_LINERowChangeEvent(CType(e.Row,M058_TICKET_DOMESTIC_LINERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M058_TICKET_DOMESTIC_LINERowChanging(Me, New M058_TICKET_DOMESTIC_LINERowChangeEvent(CType(e.Row,M058_TICKET_DOMESTIC_LINERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M058_TICKET_DOMESTIC_LINERowDeleted(Me, New M058_TICKET_DOMESTIC_LINERowChangeEvent(CType(e.Row,M058_TICKET_DOMESTIC_LINERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M058_TICKET_DOMESTIC_LINERowDeleting(Me, New M058_TICKET_DOMESTIC_LINERowChangeEvent(CType(e.Row,M058_TICKET_DOMESTIC_LINERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM058_TICKET_DOMESTIC_LINERow(ByVal row As M058_TICKET_DOMESTIC_LINERow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M058_TICKET_DOMESTIC_LINE_DataSet = New M058_TICKET_DOMESTIC_LINE_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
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
            attribute2.FixedValue = "M058_TICKET_DOMESTIC_LINEDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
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
    Public Class M058_TICKET_DOMESTIC_LINERow
        Inherits Global.System.Data.DataRow
        
        Private tableM058_TICKET_DOMESTIC_LINE As M058_TICKET_DOMESTIC_LINEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM058_TICKET_DOMESTIC_LINE = CType(Me.Table,M058_TICKET_DOMESTIC_LINEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.COMMON_SUP_CDColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SEASONALITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SEASONALITY_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.GOODS_CDColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.GOODS_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_DATE() As Date
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.FROM_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.FROM_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_DATE() As Date
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.TO_DATEColumn),Date)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.TO_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APPLY_WEEK() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.APPLY_WEEKColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.APPLY_WEEKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONNECT_CARRIER_CD() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.CONNECT_CARRIER_CDColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.CONNECT_CARRIER_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLIGHT_NO_FROM() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.FLIGHT_NO_FROMColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.FLIGHT_NO_FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLIGHT_NO_TO() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.FLIGHT_NO_TOColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.FLIGHT_NO_TOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_PLACE() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.DEP_PLACEColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.DEP_PLACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_PLACE() As String
            Get
                Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.ARR_PLACEColumn),String)
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.ARR_PLACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_PRICE_ADT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_ADTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'SALE_PRICE_ADT' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_ADTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_PRICE_CHD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_CHDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'SALE_PRICE_CHD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_CHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_PRICE_INF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_INFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'SALE_PRICE_INF' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_INFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_PRICE_ADT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_ADTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'SUP_PRICE_ADT' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_ADTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_PRICE_CHD() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_CHDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'SUP_PRICE_CHD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_CHDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_PRICE_INF() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_INFColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'SUP_PRICE_INF' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_INFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property _CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.CLASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.CLASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_MGR_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M058_TICKET_DOMESTIC_LINE' にある列 'EDIT_MGR_CD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_PRICE_ADTNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_ADTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_PRICE_ADTNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_ADTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_PRICE_CHDNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_CHDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_PRICE_CHDNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_CHDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_PRICE_INFNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_INFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_PRICE_INFNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.SALE_PRICE_INFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_PRICE_ADTNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_ADTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_PRICE_ADTNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_ADTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_PRICE_CHDNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_CHDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_PRICE_CHDNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_CHDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_PRICE_INFNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_INFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_PRICE_INFNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.SUP_PRICE_INFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Is_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.CLASSColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Set_CLASSNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.CLASSColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_MGR_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM058_TICKET_DOMESTIC_LINE.EDIT_MGR_CDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M058_TICKET_DOMESTIC_LINERowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As M058_TICKET_DOMESTIC_LINERow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M058_TICKET_DOMESTIC_LINERow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M058_TICKET_DOMESTIC_LINERow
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
