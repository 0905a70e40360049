' Defines a strongly typed DataSet holding one table, M062_RT_TICKET_ADD_PRICE_SETTING, with nine
' typed columns and a five-column primary key (RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE,
' CLASS_KBN). The outer DataSet class builds the table in InitClass and keeps a cached reference
' to it. InitVars refreshes that reference after cloning, deserialization, XML reads and table
' removal. The nested table class caches its DataColumn objects the same way and makes the base
' DataTable create typed rows. The row class reads and writes columns through that cached table.
' The row-change event class carries a typed row and its action to subscribers of the table's four
' typed events.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M062_RT_TICKET_ADD_PRICE_SETTING_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.ComponentModel.ToolboxItem(true)>  _
Public Class M062_RT_TICKET_ADD_PRICE_SETTING_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table inside MyBase.Tables. InitVars reassigns it, so it is
    ''' Nothing whenever no table with this name is present, for example after SchemaChanged reacts
    ''' to a removal.
    ''' </summary>
    Private tableM062_RT_TICKET_ADD_PRICE_SETTING As M062_RT_TICKET_ADD_PRICE_SETTINGDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It lives only in this class, which
    ''' is why Clone copies it across by hand.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' Base DataSet starts empty here; the schema below is added entirely by InitClass.
        MyBase.New
        ' BeginInit/EndInit bracket the schema setup so the DataSet treats the table and
        ' constraint additions as one initialization.
        Me.BeginInit
        Me.InitClass
        ' One handler is shared by both collections; SchemaChanged reacts only to removals, so the
        ' table added by InitClass before this point never reaches it.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        ' Ends initialization only after the handlers are attached.
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The False argument tells the base constructor not to rebuild the schema itself; the
        ' branches below do it according to the serialization format.
        MyBase.New(info, context, false)
        ' Binary path: the base constructor has already restored the tables. InitVars(False) only
        ' picks up the table reference, because the table's own serialization constructor has
        ' already bound its columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' Returns early so the XML schema path below is skipped.
            Return
        End If
        ' The schema travels as an XSD string stored under the "XmlSchema" key of the
        ' serialization info.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is read into a plain DataSet first, so its table can be
        ' wrapped in the typed table class rather than left as a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the incoming schema has no table of this name, no typed table is added, and
            ' InitVars below leaves the cached field Nothing.
            If (Not (ds.Tables("M062_RT_TICKET_ADD_PRICE_SETTING")) Is Nothing) Then
                ' The copying constructor takes only table-level settings; the columns arrive
                ' through the Merge below.
                MyBase.Tables.Add(New M062_RT_TICKET_ADD_PRICE_SETTINGDataTable(ds.Tables("M062_RT_TICKET_ADD_PRICE_SETTING")))
            End If
            ' Dataset-level settings are copied from the parsed schema before the merge, so the
            ' merged content is interpreted under them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets the merge add the columns, and any other tables, from
            ' the parsed schema to the typed table added above.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Rebinds both the table field and its column fields now that the merge has created
            ' the columns.
            Me.InitVars
        Else
            ' ExcludeSchema path: the schema is read straight into this instance, with no separate
            ' typed-table wrapping.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data after the schema exists, so the rows have columns to land in.
        Me.GetSerializationData(info, context)
        ' Handlers are attached last on this path too, after the schema and data have been loaded.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M062_RT_TICKET_ADD_PRICE_SETTING As M062_RT_TICKET_ADD_PRICE_SETTINGDataTable
        Get
            Return Me.tableM062_RT_TICKET_ADD_PRICE_SETTING
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode As SchemaSerializationMode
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
    Public Shadows ReadOnly Property Tables As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations As DataRelationCollection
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
    Public Overrides Function Clone() As DataSet
        Dim cln As M062_RT_TICKET_ADD_PRICE_SETTING_DataSet = CType(MyBase.Clone,M062_RT_TICKET_ADD_PRICE_SETTING_DataSet)
        cln.InitVars
        ' The mode lives in a private field the base Clone cannot see, so it is copied explicitly.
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
        ' The mode is detected from the reader's content, not from this instance's property.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables first, so the typed table added next does not clash
            ' by name with the one created by InitClass.
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ' ReadXml into a plain DataSet loads both the inline schema and the data.
            ds.ReadXml(reader)
            ' Wraps the parsed table in the typed class only when a table of this name exists;
            ' otherwise the typed field ends up Nothing.
            If (Not (ds.Tables("M062_RT_TICKET_ADD_PRICE_SETTING")) Is Nothing) Then
                MyBase.Tables.Add(New M062_RT_TICKET_ADD_PRICE_SETTINGDataTable(ds.Tables("M062_RT_TICKET_ADD_PRICE_SETTING")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merging brings in the columns and the rows together, since the plain DataSet already
            ' holds the data.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the XML is read into the existing InitClass schema, so the
            ' typed table and columns stay in place; InitVars refreshes the cached references
            ' anyway.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        ' A Nothing encoding makes the XmlTextWriter write UTF-8.
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; without this, the parser would start at the end and read nothing.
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
        ' The name lookup returns Nothing when the table is absent; a table of that name that is
        ' not the typed class makes this cast throw InvalidCastException.
        Me.tableM062_RT_TICKET_ADD_PRICE_SETTING = CType(MyBase.Tables("M062_RT_TICKET_ADD_PRICE_SETTING"),M062_RT_TICKET_ADD_PRICE_SETTINGDataTable)
        If (initTable = true) Then
            ' Guards the column rebinding so a missing table leaves the field Nothing instead of
            ' throwing.
            If (Not (Me.tableM062_RT_TICKET_ADD_PRICE_SETTING) Is Nothing) Then
                Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M062_RT_TICKET_ADD_PRICE_SETTING_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M062_RT_TICKET_ADD_PRICE_SETTING_DataSet.xsd"
        ' With EnforceConstraints on, the table's primary key and non-null rules are checked as
        ' rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Creating the table runs its own InitClass, so the columns and key exist before it is
        ' added to the collection.
        Me.tableM062_RT_TICKET_ADD_PRICE_SETTING = New M062_RT_TICKET_ADD_PRICE_SETTINGDataTable()
        MyBase.Tables.Add(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM062_RT_TICKET_ADD_PRICE_SETTING() As Boolean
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
        ' A throwaway instance is created only to read its namespace and schema.
        Dim ds As M062_RT_TICKET_ADD_PRICE_SETTING_DataSet = New M062_RT_TICKET_ADD_PRICE_SETTING_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        ' Restricting the wildcard to this namespace ties the type to the DataSet's own elements.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' If the set already has schemas for this target namespace, each is compared with this one
        ' before adding, to avoid registering the same schema twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this DataSet's serialized schema once; s2 is reused for each candidate.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncates s2 so bytes from an earlier, longer candidate don't remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch rules out a match cheaply, before any byte comparison.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because Write left their positions at the end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step and stops at the first unequal byte pair or
                        ' at the end of s1.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is treated as a match: the schema is already in
                        ' the set, so the type is returned without adding it again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed on every exit, including the early return inside the
                ' loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No candidate matched, or the namespace was absent, so the schema is added before the
        ' type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature of the four typed row events; subscribers receive the typed row and action without
    ''' casting.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEventHandler(ByVal sender As Object, ByVal e As M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEvent)
    
    ''' <summary>
    ''' Typed table class: its constructor defines the nine columns and the composite key, caches
    ''' each DataColumn in a field, and makes every row it creates a
    ''' M062_RT_TICKET_ADD_PRICE_SETTINGRow.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M062_RT_TICKET_ADD_PRICE_SETTINGDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, filled by InitClass when the columns are built and by InitVars
        ''' when the columns come from elsewhere. Each is Nothing if no column of that name exists.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnCOMMON_SUP_CD As DataColumn
        
        Private columnCARRIER_CD As DataColumn
        
        Private columnFARE_TYPE As DataColumn
        
        Private columnCLASS_KBN As DataColumn
        
        Private columnADD_PRICE As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_RT_CD As DataColumn
        
        Private columnEDIT_EMP_CD As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass so the outer DataSet's lookups by this name find
            ' the table.
            Me.TableName = "M062_RT_TICKET_ADD_PRICE_SETTING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Each setting is copied only when the source overrides its DataSet's value, so
            ' otherwise the table keeps inheriting from whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name string.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores columns and rows; InitVars then binds the cached
            ' fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn As DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMON_SUP_CDColumn As DataColumn
            Get
                Return Me.columnCOMMON_SUP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARRIER_CDColumn As DataColumn
            Get
                Return Me.columnCARRIER_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FARE_TYPEColumn As DataColumn
            Get
                Return Me.columnFARE_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASS_KBNColumn As DataColumn
            Get
                Return Me.columnCLASS_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADD_PRICEColumn As DataColumn
            Get
                Return Me.columnADD_PRICE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn As DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_RT_CDColumn As DataColumn
            Get
                Return Me.columnEDIT_RT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_EMP_CDColumn As DataColumn
            Get
                Return Me.columnEDIT_EMP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M062_RT_TICKET_ADD_PRICE_SETTINGRow
            Get
                Return CType(Me.Rows(index),M062_RT_TICKET_ADD_PRICE_SETTINGRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the On... overrides below, after the base
        ''' DataTable has raised its untyped event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M062_RT_TICKET_ADD_PRICE_SETTINGRowChanging As M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M062_RT_TICKET_ADD_PRICE_SETTINGRowChanged As M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M062_RT_TICKET_ADD_PRICE_SETTINGRowDeleting As M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M062_RT_TICKET_ADD_PRICE_SETTINGRowDeleted As M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM062_RT_TICKET_ADD_PRICE_SETTINGRow(ByVal row As M062_RT_TICKET_ADD_PRICE_SETTINGRow)
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM062_RT_TICKET_ADD_PRICE_SETTINGRow(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String, ByVal ADD_PRICE As Integer, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String) As M062_RT_TICKET_ADD_PRICE_SETTINGRow
            Dim rowM062_RT_TICKET_ADD_PRICE_SETTINGRow As M062_RT_TICKET_ADD_PRICE_SETTINGRow = CType(Me.NewRow,M062_RT_TICKET_ADD_PRICE_SETTINGRow)
            ' Values must follow the column order set up in InitClass, since ItemArray assigns
            ' them by position.
            Dim columnValuesArray() As Object = New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, ADD_PRICE, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
            rowM062_RT_TICKET_ADD_PRICE_SETTINGRow.ItemArray = columnValuesArray
            ' The key and length rules apply here. A second row with the same five key values
            ' makes Rows.Add throw a ConstraintException, and the duplicate is not added.
            Me.Rows.Add(rowM062_RT_TICKET_ADD_PRICE_SETTINGRow)
            Return rowM062_RT_TICKET_ADD_PRICE_SETTINGRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDCOMMON_SUP_CDCARRIER_CDFARE_TYPECLASS_KBN(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String) As M062_RT_TICKET_ADD_PRICE_SETTINGRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN}),M062_RT_TICKET_ADD_PRICE_SETTINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As M062_RT_TICKET_ADD_PRICE_SETTINGDataTable = CType(MyBase.Clone,M062_RT_TICKET_ADD_PRICE_SETTINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New M062_RT_TICKET_ADD_PRICE_SETTINGDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
            Me.columnFARE_TYPE = MyBase.Columns("FARE_TYPE")
            Me.columnCLASS_KBN = MyBase.Columns("CLASS_KBN")
            Me.columnADD_PRICE = MyBase.Columns("ADD_PRICE")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New DataColumn("RT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnCOMMON_SUP_CD = New DataColumn("COMMON_SUP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnCARRIER_CD = New DataColumn("CARRIER_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRIER_CD)
            Me.columnFARE_TYPE = New DataColumn("FARE_TYPE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFARE_TYPE)
            Me.columnCLASS_KBN = New DataColumn("CLASS_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLASS_KBN)
            ' ADD_PRICE is stored as Int32 and EDIT_TIME as DateTime; the other seven columns are
            ' strings.
            Me.columnADD_PRICE = New DataColumn("ADD_PRICE", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADD_PRICE)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New DataColumn("EDIT_RT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New DataColumn("EDIT_EMP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            ' The True argument makes this five-column unique constraint the table's primary key,
            ' which Rows.Find and the Find method need.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnCOMMON_SUP_CD, Me.columnCARRIER_CD, Me.columnFARE_TYPE, Me.columnCLASS_KBN}, true))
            ' The key columns disallow DBNull; the four non-key columns keep the default and
            ' accept it.
            Me.columnRT_CD.AllowDBNull = false
            Me.columnRT_CD.MaxLength = 20
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnCARRIER_CD.AllowDBNull = false
            ' MaxLength is counted in characters: a three-character CARRIER_CD such as "ABC" is
            ' rejected when assigned, while "AB" fits.
            Me.columnCARRIER_CD.MaxLength = 2
            Me.columnFARE_TYPE.AllowDBNull = false
            Me.columnFARE_TYPE.MaxLength = 2
            Me.columnCLASS_KBN.AllowDBNull = false
            ' CLASS_KBN holds at most one character.
            Me.columnCLASS_KBN.MaxLength = 1
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM062_RT_TICKET_ADD_PRICE_SETTINGRow() As M062_RT_TICKET_ADD_PRICE_SETTINGRow
            Return CType(Me.NewRow,M062_RT_TICKET_ADD_PRICE_SETTINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M062_RT_TICKET_ADD_PRICE_SETTINGRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M062_RT_TICKET_ADD_PRICE_SETTINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M062_RT_TICKET_ADD_PRICE_SETTINGRowChanged(Me, New M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEvent(CType(e.Row,M062_RT_TICKET_ADD_PRICE_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M062_RT_TICKET_ADD_PRICE_SETTINGRowChanging(Me, New M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEvent(CType(e.Row,M062_RT_TICKET_ADD_PRICE_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M062_RT_TICKET_ADD_PRICE_SETTINGRowDeleted(Me, New M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEvent(CType(e.Row,M062_RT_TICKET_ADD_PRICE_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M062_RT_TICKET_ADD_PRICE_SETTINGRowDeleting(Me, New M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEvent(CType(e.Row,M062_RT_TICKET_ADD_PRICE_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM062_RT_TICKET_ADD_PRICE_SETTINGRow(ByVal row As M062_RT_TICKET_ADD_PRICE_SETTINGRow)
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M062_RT_TICKET_ADD_PRICE_SETTING_DataSet = New M062_RT_TICKET_ADD_PRICE_SETTING_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue lets the inline schema part be absent or
            ' repeated without limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram part must appear at least once.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attribute values pin these names so a reader can identify the DataSet
            ' namespace and the typed table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M062_RT_TICKET_ADD_PRICE_SETTINGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate-schema check as in GetTypedDataSetSchema: the schema is compared with
            ' each already registered under its namespace.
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
                        ' Candidates of a different length are skipped without reading any bytes.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Advances both streams together until a byte pair differs or s1 runs
                            ' out.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as already registered, so the schema
                            ' is not added again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Streams are closed on every exit path, including the early return.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when nothing matched, so the schema is added and the type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row: each property indexes the row by the DataColumn cached in its table, so it
    ''' depends on the table's InitVars having bound those fields.
    ''' </summary>
    Public Class M062_RT_TICKET_ADD_PRICE_SETTINGRow
        Inherits DataRow
        
        ''' <summary>
        ''' The owning table, cast once at construction so the properties can reach its column
        ''' fields.
        ''' </summary>
        Private tableM062_RT_TICKET_ADD_PRICE_SETTING As M062_RT_TICKET_ADD_PRICE_SETTINGDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            ' Rows are created only through the table's NewRowFromBuilder, so the builder ties
            ' this row to its typed table.
            MyBase.New(rb)
            ' Me.Table is the creating table, which is always the typed class here.
            Me.tableM062_RT_TICKET_ADD_PRICE_SETTING = CType(Me.Table,M062_RT_TICKET_ADD_PRICE_SETTINGDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD As String
            Get
                Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD As String
            Get
                Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.COMMON_SUP_CDColumn),String)
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_CD As String
            Get
                Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.CARRIER_CDColumn),String)
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.CARRIER_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARE_TYPE As String
            Get
                Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.FARE_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.FARE_TYPEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLASS_KBN As String
            Get
                Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.CLASS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.CLASS_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADD_PRICE As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.ADD_PRICEColumn),Integer)
                Catch e As InvalidCastException
                    ' The message names the table and column, and the original exception is kept
                    ' as the inner exception.
                    Throw New StrongTypingException("テーブル 'M062_RT_TICKET_ADD_PRICE_SETTING' にある列 'ADD_PRICE' の値は DBNull で" &
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.ADD_PRICEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME As Date
            Get
                Try 
                    Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M062_RT_TICKET_ADD_PRICE_SETTING' にある列 'EDIT_TIME' の値は DBNull で" &
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD As String
            Get
                Try 
                    Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_RT_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M062_RT_TICKET_ADD_PRICE_SETTING' にある列 'EDIT_RT_CD' の値は DBNull で" &
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD As String
            Get
                Try 
                    Return CType(Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M062_RT_TICKET_ADD_PRICE_SETTING' にある列 'EDIT_EMP_CD' の値は DBNull で" &
                            "す。",e)
                End Try
            End Get
            Set
                Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADD_PRICENull() As Boolean
            Return Me.IsNull(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.ADD_PRICEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADD_PRICENull()
            Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.ADD_PRICEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM062_RT_TICKET_ADD_PRICE_SETTING.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M062_RT_TICKET_ADD_PRICE_SETTINGRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and exposed read-only, as is eventAction.
        ''' </summary>
        Private eventRow As M062_RT_TICKET_ADD_PRICE_SETTINGRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M062_RT_TICKET_ADD_PRICE_SETTINGRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row As M062_RT_TICKET_ADD_PRICE_SETTINGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
