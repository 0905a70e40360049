Imports TorviRix.src
Namespace Global.TorviRix
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AirCacheAvailDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class AirCacheAvailDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCACHE_AVAIL As CACHE_AVAILDataTable
    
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
            If (Not (ds.Tables("CACHE_AVAIL")) Is Nothing) Then
                MyBase.Tables.Add(New CACHE_AVAILDataTable(ds.Tables("CACHE_AVAIL")))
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
    Public ReadOnly Property CACHE_AVAIL() As CACHE_AVAILDataTable
        Get
            Return Me.tableCACHE_AVAIL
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
        Dim cln As AirCacheAvailDataSet = CType(MyBase.Clone,AirCacheAvailDataSet)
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
            If (Not (ds.Tables("CACHE_AVAIL")) Is Nothing) Then
                MyBase.Tables.Add(New CACHE_AVAILDataTable(ds.Tables("CACHE_AVAIL")))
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
        Me.tableCACHE_AVAIL = CType(MyBase.Tables("CACHE_AVAIL"),CACHE_AVAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCACHE_AVAIL) Is Nothing) Then
                Me.tableCACHE_AVAIL.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AirCacheAvailDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AirCacheAvailDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCACHE_AVAIL = New CACHE_AVAILDataTable()
        MyBase.Tables.Add(Me.tableCACHE_AVAIL)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeCACHE_AVAIL() As Boolean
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
        Dim ds As AirCacheAvailDataSet = New AirCacheAvailDataSet()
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
    Public Delegate Sub CACHE_AVAILRowChangeEventHandler(ByVal sender As Object, ByVal e As CACHE_AVAILRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class CACHE_AVAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of CACHE_AVAILRow)
        
        Private columnPAGE_NO As Global.System.Data.DataColumn
        
        Private columnFLIGHT_SEGMENT_DISP_LINE_NO As Global.System.Data.DataColumn
        
        Private columnMARRIAGE_SEGMENT_FLG As Global.System.Data.DataColumn
        
        Private columnSALES_AIR_COMPANY_CD As Global.System.Data.DataColumn
        
        Private columnFLIGHT_NUM As Global.System.Data.DataColumn
        
        Private columnDEP_AIRPORT_CD As Global.System.Data.DataColumn
        
        Private columnDEP_TIME As Global.System.Data.DataColumn
        
        Private columnDEP_WEEK As Global.System.Data.DataColumn
        
        Private columnDEP_WEEK_NM As Global.System.Data.DataColumn
        
        Private columnARR_AIRPORT_CD As Global.System.Data.DataColumn
        
        Private columnARR_TIME As Global.System.Data.DataColumn
        
        Private columnARR_WEEK As Global.System.Data.DataColumn
        
        Private columnARR_WEEK_NM As Global.System.Data.DataColumn
        
        Private columnOPERATING_AIR_COMPANY_CD As Global.System.Data.DataColumn
        
        Private columnSEAT_CLASS_CD As Global.System.Data.DataColumn
        
        Private columnSALES_AIR_COMPANY_J As Global.System.Data.DataColumn
        
        Private columnDEP_AIRPORT_J As Global.System.Data.DataColumn
        
        Private columnARR_AIRPORT_J As Global.System.Data.DataColumn
        
        Private columnGROUP As Global.System.Data.DataColumn
        
        Private columnSEAT As Global.System.Data.DataColumn
        
        Private columnDELETE_FLG As Global.System.Data.DataColumn
        
        Private columnNUM_STOP As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CACHE_AVAIL"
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
        Public ReadOnly Property PAGE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAGE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLIGHT_SEGMENT_DISP_LINE_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLIGHT_SEGMENT_DISP_LINE_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MARRIAGE_SEGMENT_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARRIAGE_SEGMENT_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_AIR_COMPANY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_AIR_COMPANY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FLIGHT_NUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFLIGHT_NUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_AIRPORT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_AIRPORT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_WEEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_WEEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_WEEK_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_WEEK_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_AIRPORT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_AIRPORT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_WEEKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_WEEK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_WEEK_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_WEEK_NM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OPERATING_AIR_COMPANY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOPERATING_AIR_COMPANY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEAT_CLASS_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEAT_CLASS_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_AIR_COMPANY_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_AIR_COMPANY_J
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_AIRPORT_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_AIRPORT_J
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_AIRPORT_JColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_AIRPORT_J
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GROUPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGROUP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEAT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DELETE_FLGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDELETE_FLG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NUM_STOPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNUM_STOP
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CACHE_AVAILRow
            Get
                Return CType(Me.Rows(index),CACHE_AVAILRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CACHE_AVAILRowChanging As CACHE_AVAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CACHE_AVAILRowChanged As CACHE_AVAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CACHE_AVAILRowDeleting As CACHE_AVAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event CACHE_AVAILRowDeleted As CACHE_AVAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddCACHE_AVAILRow(ByVal row As CACHE_AVAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddCACHE_AVAILRow(ByVal PAGE_NO As String, ByVal FLIGHT_SEGMENT_DISP_LINE_NO As String, ByVal MARRIAGE_SEGMENT_FLG As Boolean, ByVal SALES_AIR_COMPANY_CD As String, ByVal FLIGHT_NUM As String, ByVal DEP_AIRPORT_CD As String, ByVal DEP_TIME As String, ByVal DEP_WEEK As String, ByVal DEP_WEEK_NM As String, ByVal ARR_AIRPORT_CD As String, ByVal ARR_TIME As String, ByVal ARR_WEEK As String, ByVal ARR_WEEK_NM As String, ByVal OPERATING_AIR_COMPANY_CD As String, ByVal SEAT_CLASS_CD As String, ByVal SALES_AIR_COMPANY_J As String, ByVal DEP_AIRPORT_J As String, ByVal ARR_AIRPORT_J As String, ByVal GROUP As String, ByVal SEAT As String, ByVal DELETE_FLG As String, ByVal NUM_STOP As String) As CACHE_AVAILRow
            Dim rowCACHE_AVAILRow As CACHE_AVAILRow = CType(Me.NewRow,CACHE_AVAILRow)
            Dim columnValuesArray() As Object = New Object() {PAGE_NO, FLIGHT_SEGMENT_DISP_LINE_NO, MARRIAGE_SEGMENT_FLG, SALES_AIR_COMPANY_CD, FLIGHT_NUM, DEP_AIRPORT_CD, DEP_TIME, DEP_WEEK, DEP_WEEK_NM, ARR_AIRPORT_CD, ARR_TIME, ARR_WEEK, ARR_WEEK_NM, OPERATING_AIR_COMPANY_CD, SEAT_CLASS_CD, SALES_AIR_COMPANY_J, DEP_AIRPORT_J, ARR_AIRPORT_J, GROUP, SEAT, DELETE_FLG, NUM_STOP}
            rowCACHE_AVAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCACHE_AVAILRow)
            Return rowCACHE_AVAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CACHE_AVAILDataTable = CType(MyBase.Clone,CACHE_AVAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CACHE_AVAILDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnPAGE_NO = MyBase.Columns("PAGE_NO")
            Me.columnFLIGHT_SEGMENT_DISP_LINE_NO = MyBase.Columns("FLIGHT_SEGMENT_DISP_LINE_NO")
            Me.columnMARRIAGE_SEGMENT_FLG = MyBase.Columns("MARRIAGE_SEGMENT_FLG")
            Me.columnSALES_AIR_COMPANY_CD = MyBase.Columns("SALES_AIR_COMPANY_CD")
            Me.columnFLIGHT_NUM = MyBase.Columns("FLIGHT_NUM")
            Me.columnDEP_AIRPORT_CD = MyBase.Columns("DEP_AIRPORT_CD")
            Me.columnDEP_TIME = MyBase.Columns("DEP_TIME")
            Me.columnDEP_WEEK = MyBase.Columns("DEP_WEEK")
            Me.columnDEP_WEEK_NM = MyBase.Columns("DEP_WEEK_NM")
            Me.columnARR_AIRPORT_CD = MyBase.Columns("ARR_AIRPORT_CD")
            Me.columnARR_TIME = MyBase.Columns("ARR_TIME")
            Me.columnARR_WEEK = MyBase.Columns("ARR_WEEK")
            Me.columnARR_WEEK_NM = MyBase.Columns("ARR_WEEK_NM")
            Me.columnOPERATING_AIR_COMPANY_CD = MyBase.Columns("OPERATING_AIR_COMPANY_CD")
            Me.columnSEAT_CLASS_CD = MyBase.Columns("SEAT_CLASS_CD")
            Me.columnSALES_AIR_COMPANY_J = MyBase.Columns("SALES_AIR_COMPANY_J")
            Me.columnDEP_AIRPORT_J = MyBase.Columns("DEP_AIRPORT_J")
            Me.columnARR_AIRPORT_J = MyBase.Columns("ARR_AIRPORT_J")
            Me.columnGROUP = MyBase.Columns("GROUP")
            Me.columnSEAT = MyBase.Columns("SEAT")
            Me.columnDELETE_FLG = MyBase.Columns("DELETE_FLG")
            Me.columnNUM_STOP = MyBase.Columns("NUM_STOP")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnPAGE_NO = New Global.System.Data.DataColumn("PAGE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAGE_NO)
            Me.columnFLIGHT_SEGMENT_DISP_LINE_NO = New Global.System.Data.DataColumn("FLIGHT_SEGMENT_DISP_LINE_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLIGHT_SEGMENT_DISP_LINE_NO)
            Me.columnMARRIAGE_SEGMENT_FLG = New Global.System.Data.DataColumn("MARRIAGE_SEGMENT_FLG", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMARRIAGE_SEGMENT_FLG)
            Me.columnSALES_AIR_COMPANY_CD = New Global.System.Data.DataColumn("SALES_AIR_COMPANY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_AIR_COMPANY_CD)
            Me.columnFLIGHT_NUM = New Global.System.Data.DataColumn("FLIGHT_NUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFLIGHT_NUM)
            Me.columnDEP_AIRPORT_CD = New Global.System.Data.DataColumn("DEP_AIRPORT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_AIRPORT_CD)
            Me.columnDEP_TIME = New Global.System.Data.DataColumn("DEP_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_TIME)
            Me.columnDEP_WEEK = New Global.System.Data.DataColumn("DEP_WEEK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_WEEK)
            Me.columnDEP_WEEK_NM = New Global.System.Data.DataColumn("DEP_WEEK_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_WEEK_NM)
            Me.columnARR_AIRPORT_CD = New Global.System.Data.DataColumn("ARR_AIRPORT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_AIRPORT_CD)
            Me.columnARR_TIME = New Global.System.Data.DataColumn("ARR_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_TIME)
            Me.columnARR_WEEK = New Global.System.Data.DataColumn("ARR_WEEK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_WEEK)
            Me.columnARR_WEEK_NM = New Global.System.Data.DataColumn("ARR_WEEK_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_WEEK_NM)
            Me.columnOPERATING_AIR_COMPANY_CD = New Global.System.Data.DataColumn("OPERATING_AIR_COMPANY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOPERATING_AIR_COMPANY_CD)
            Me.columnSEAT_CLASS_CD = New Global.System.Data.DataColumn("SEAT_CLASS_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEAT_CLASS_CD)
            Me.columnSALES_AIR_COMPANY_J = New Global.System.Data.DataColumn("SALES_AIR_COMPANY_J", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_AIR_COMPANY_J)
            Me.columnDEP_AIRPORT_J = New Global.System.Data.DataColumn("DEP_AIRPORT_J", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_AIRPORT_J)
            Me.columnARR_AIRPORT_J = New Global.System.Data.DataColumn("ARR_AIRPORT_J", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_AIRPORT_J)
            Me.columnGROUP = New Global.System.Data.DataColumn("GROUP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGROUP)
            Me.columnSEAT = New Global.System.Data.DataColumn("SEAT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEAT)
            Me.columnDELETE_FLG = New Global.System.Data.DataColumn("DELETE_FLG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELETE_FLG)
            Me.columnNUM_STOP = New Global.System.Data.DataColumn("NUM_STOP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUM_STOP)
            Me.columnPAGE_NO.MaxLength = 2
            Me.columnFLIGHT_SEGMENT_DISP_LINE_NO.MaxLength = 2
            Me.columnSALES_AIR_COMPANY_CD.MaxLength = 2
            Me.columnFLIGHT_NUM.MaxLength = 4
            Me.columnDEP_AIRPORT_CD.MaxLength = 3
            Me.columnARR_AIRPORT_CD.MaxLength = 3
            Me.columnOPERATING_AIR_COMPANY_CD.MaxLength = 2
            Me.columnSEAT_CLASS_CD.MaxLength = 2
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewCACHE_AVAILRow() As CACHE_AVAILRow
            Return CType(Me.NewRow,CACHE_AVAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CACHE_AVAILRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CACHE_AVAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CACHE_AVAILRowChangedEvent) Is Nothing) Then
                RaiseEvent CACHE_AVAILRowChanged(Me, New CACHE_AVAILRowChangeEvent(CType(e.Row,CACHE_AVAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CACHE_AVAILRowChangingEvent) Is Nothing) Then
                RaiseEvent CACHE_AVAILRowChanging(Me, New CACHE_AVAILRowChangeEvent(CType(e.Row,CACHE_AVAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CACHE_AVAILRowDeletedEvent) Is Nothing) Then
                RaiseEvent CACHE_AVAILRowDeleted(Me, New CACHE_AVAILRowChangeEvent(CType(e.Row,CACHE_AVAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CACHE_AVAILRowDeletingEvent) Is Nothing) Then
                RaiseEvent CACHE_AVAILRowDeleting(Me, New CACHE_AVAILRowChangeEvent(CType(e.Row,CACHE_AVAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveCACHE_AVAILRow(ByVal row As CACHE_AVAILRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AirCacheAvailDataSet = New AirCacheAvailDataSet()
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
            attribute2.FixedValue = "CACHE_AVAILDataTable"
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
    Public Class CACHE_AVAILRow
        Inherits Global.System.Data.DataRow
        
        Private tableCACHE_AVAIL As CACHE_AVAILDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCACHE_AVAIL = CType(Me.Table,CACHE_AVAILDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAGE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.PAGE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'PAGE_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.PAGE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLIGHT_SEGMENT_DISP_LINE_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.FLIGHT_SEGMENT_DISP_LINE_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'FLIGHT_SEGMENT_DISP_LINE_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.FLIGHT_SEGMENT_DISP_LINE_NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MARRIAGE_SEGMENT_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.MARRIAGE_SEGMENT_FLGColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'MARRIAGE_SEGMENT_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.MARRIAGE_SEGMENT_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_AIR_COMPANY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'SALES_AIR_COMPANY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FLIGHT_NUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.FLIGHT_NUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'FLIGHT_NUM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.FLIGHT_NUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_AIRPORT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.DEP_AIRPORT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'DEP_AIRPORT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.DEP_AIRPORT_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.DEP_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'DEP_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.DEP_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_WEEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.DEP_WEEKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'DEP_WEEK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.DEP_WEEKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_WEEK_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.DEP_WEEK_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'DEP_WEEK_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.DEP_WEEK_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_AIRPORT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.ARR_AIRPORT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'ARR_AIRPORT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.ARR_AIRPORT_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.ARR_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'ARR_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.ARR_TIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_WEEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.ARR_WEEKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'ARR_WEEK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.ARR_WEEKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_WEEK_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.ARR_WEEK_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'ARR_WEEK_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.ARR_WEEK_NMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OPERATING_AIR_COMPANY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.OPERATING_AIR_COMPANY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'OPERATING_AIR_COMPANY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.OPERATING_AIR_COMPANY_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEAT_CLASS_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.SEAT_CLASS_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'SEAT_CLASS_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.SEAT_CLASS_CDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_AIR_COMPANY_J() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_JColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'SALES_AIR_COMPANY_J' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_JColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_AIRPORT_J() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.DEP_AIRPORT_JColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'DEP_AIRPORT_J' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.DEP_AIRPORT_JColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_AIRPORT_J() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.ARR_AIRPORT_JColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'ARR_AIRPORT_J' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.ARR_AIRPORT_JColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GROUP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.GROUPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'GROUP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.GROUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEAT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.SEATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'SEAT' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.SEATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DELETE_FLG() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.DELETE_FLGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'DELETE_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.DELETE_FLGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NUM_STOP() As String
            Get
                Try 
                    Return CType(Me(Me.tableCACHE_AVAIL.NUM_STOPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'CACHE_AVAIL' にある列 'NUM_STOP' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableCACHE_AVAIL.NUM_STOPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPAGE_NONull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.PAGE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPAGE_NONull()
            Me(Me.tableCACHE_AVAIL.PAGE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLIGHT_SEGMENT_DISP_LINE_NONull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.FLIGHT_SEGMENT_DISP_LINE_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLIGHT_SEGMENT_DISP_LINE_NONull()
            Me(Me.tableCACHE_AVAIL.FLIGHT_SEGMENT_DISP_LINE_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMARRIAGE_SEGMENT_FLGNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.MARRIAGE_SEGMENT_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMARRIAGE_SEGMENT_FLGNull()
            Me(Me.tableCACHE_AVAIL.MARRIAGE_SEGMENT_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_AIR_COMPANY_CDNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_AIR_COMPANY_CDNull()
            Me(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFLIGHT_NUMNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.FLIGHT_NUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFLIGHT_NUMNull()
            Me(Me.tableCACHE_AVAIL.FLIGHT_NUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_AIRPORT_CDNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.DEP_AIRPORT_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_AIRPORT_CDNull()
            Me(Me.tableCACHE_AVAIL.DEP_AIRPORT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_TIMENull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.DEP_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_TIMENull()
            Me(Me.tableCACHE_AVAIL.DEP_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_WEEKNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.DEP_WEEKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_WEEKNull()
            Me(Me.tableCACHE_AVAIL.DEP_WEEKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_WEEK_NMNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.DEP_WEEK_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_WEEK_NMNull()
            Me(Me.tableCACHE_AVAIL.DEP_WEEK_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_AIRPORT_CDNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.ARR_AIRPORT_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_AIRPORT_CDNull()
            Me(Me.tableCACHE_AVAIL.ARR_AIRPORT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_TIMENull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.ARR_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_TIMENull()
            Me(Me.tableCACHE_AVAIL.ARR_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_WEEKNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.ARR_WEEKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_WEEKNull()
            Me(Me.tableCACHE_AVAIL.ARR_WEEKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_WEEK_NMNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.ARR_WEEK_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_WEEK_NMNull()
            Me(Me.tableCACHE_AVAIL.ARR_WEEK_NMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOPERATING_AIR_COMPANY_CDNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.OPERATING_AIR_COMPANY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOPERATING_AIR_COMPANY_CDNull()
            Me(Me.tableCACHE_AVAIL.OPERATING_AIR_COMPANY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEAT_CLASS_CDNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.SEAT_CLASS_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEAT_CLASS_CDNull()
            Me(Me.tableCACHE_AVAIL.SEAT_CLASS_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_AIR_COMPANY_JNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_JColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_AIR_COMPANY_JNull()
            Me(Me.tableCACHE_AVAIL.SALES_AIR_COMPANY_JColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_AIRPORT_JNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.DEP_AIRPORT_JColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_AIRPORT_JNull()
            Me(Me.tableCACHE_AVAIL.DEP_AIRPORT_JColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_AIRPORT_JNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.ARR_AIRPORT_JColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_AIRPORT_JNull()
            Me(Me.tableCACHE_AVAIL.ARR_AIRPORT_JColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGROUPNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.GROUPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGROUPNull()
            Me(Me.tableCACHE_AVAIL.GROUPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEATNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.SEATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEATNull()
            Me(Me.tableCACHE_AVAIL.SEATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDELETE_FLGNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.DELETE_FLGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDELETE_FLGNull()
            Me(Me.tableCACHE_AVAIL.DELETE_FLGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNUM_STOPNull() As Boolean
            Return Me.IsNull(Me.tableCACHE_AVAIL.NUM_STOPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNUM_STOPNull()
            Me(Me.tableCACHE_AVAIL.NUM_STOPColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class CACHE_AVAILRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As CACHE_AVAILRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As CACHE_AVAILRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As CACHE_AVAILRow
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
End Namespace
