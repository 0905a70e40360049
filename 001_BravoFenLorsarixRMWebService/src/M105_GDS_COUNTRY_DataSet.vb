' Holds the M105_GDS_COUNTRY table in a strongly typed DataSet: seven columns, a three-column
' primary key, typed row accessors and typed row events. The dataset builds its table in InitClass
' and caches a reference to it, and the table in turn caches its DataColumn objects; every typed
' row property reads through both caches. InitVars must therefore run again whenever the table or
' its columns are replaced, which happens after cloning, XML reading, deserialization or removal
' of a table. Serialization is schema-driven: the serialization constructor and
' ReadXmlSerializable rebuild the table from an embedded schema, and the shared schema-provider
' functions register the dataset schema in an XmlSchemaSet only when the set does not already hold
' the same serialized schema.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProviderAttribute makes XmlSerializer call GetTypedDataSetSchema for this type's schema
''' instead of reflecting over its public members, so the shared function below must stay public and
''' keep that exact name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M105_GDS_COUNTRY_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M105_GDS_COUNTRY_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the one table, read by the M105_GDS_COUNTRY property; InitVars
    ''' reassigns it from MyBase.Tables by name, so it becomes Nothing when no table of that name is
    ''' present.
    ''' </summary>
    Private tableM105_GDS_COUNTRY As M105_GDS_COUNTRYDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode property; InitClass sets it to
    ''' IncludeSchema again and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        ' BeginInit/EndInit bracket InitClass so the table and dataset settings are applied as one
        ' initialization; the handler is attached before EndInit and listens to both the table and
        ' relation collections.
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The False argument tells the base class not to build the schema itself; the code below
        ' restores it, either from the binary payload or from the stored XML schema string.
        MyBase.New(info, context, false)
        ' In the binary case the base constructor has already restored the tables, so
        ' InitVars(False) only rebinds the table field; the table's own serialization constructor
        ' has already rebound its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' On the XML path the schema travels as text under the "XmlSchema" key and is needed
        ' before any row data can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is first parsed into a plain DataSet, then a typed table
        ' is created from the plain table's settings and the columns arrive through Merge;
        ' InitVars at the end binds the column fields that Merge created.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the stored schema has no table named M105_GDS_COUNTRY, no typed table is added
            ' and InitVars leaves the cached reference as Nothing.
            If (Not (ds.Tables("M105_GDS_COUNTRY")) Is Nothing) Then
                MyBase.Tables.Add(New M105_GDS_COUNTRYDataTable(ds.Tables("M105_GDS_COUNTRY")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge create on the typed table the columns and
            ' constraints the Friend table constructor did not copy; preserveChanges False lets
            ' incoming values win.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an embedded schema the stored schema text is read straight into this
            ' instance instead of through a temporary DataSet.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data can be loaded only after the schema exists, which is why this call comes after
        ' both branches above.
        Me.GetSerializationData(info, context)
        ' SchemaChanged only reacts to removals, so attaching the handler here, after the rebuild,
        ' leaves the table additions made above without any handler to react.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M105_GDS_COUNTRY() As M105_GDS_COUNTRYDataTable
        Get
            ' Returns the cached field, not a fresh lookup, so the value is only as current as the
            ' last InitVars call.
            Return Me.tableM105_GDS_COUNTRY
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As System.Data.SchemaSerializationMode
        Get
            ' Reads the private field instead of the base implementation, so Clone has to copy
            ' this value explicitly.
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
        ' The base Clone copies the schema into a new instance of this type; InitVars rebinds the
        ' copy's cached table and column fields to the copied objects, and the serialization mode
        ' is copied because it lives in a private field.
        Dim cln As M105_GDS_COUNTRY_DataSet = CType(MyBase.Clone,M105_GDS_COUNTRY_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from persisting Tables, since InitClass recreates the
        ' table on construction anyway.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same reasoning as ShouldSerializeTables: relations are not persisted by the designer.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Called when XmlSerializer reads this type; in IncludeSchema mode the current schema is
        ' reset first, so the table built by InitClass does not collide with the table described
        ' by the incoming XML.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' ReadXml on the plain DataSet takes both the inline schema and the row data from the
            ' reader; the typed table then gets its columns and rows through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M105_GDS_COUNTRY")) Is Nothing) Then
                MyBase.Tables.Add(New M105_GDS_COUNTRYDataTable(ds.Tables("M105_GDS_COUNTRY")))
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
            ' Without an embedded schema the XML is read into the existing typed table, and
            ' InitVars refreshes the cached references afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Writes this dataset's schema into memory and parses it back as an XmlSchema object,
        ' which the schema-provider functions use to compare and register schemas.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required: after writing, the stream sits at its end and the reader would
        ' see no content.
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
        ' Lookup is by table name; when the name is absent the result is Nothing, and the check
        ' below then skips the column rebinding.
        Me.tableM105_GDS_COUNTRY = CType(MyBase.Tables("M105_GDS_COUNTRY"),M105_GDS_COUNTRYDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM105_GDS_COUNTRY) Is Nothing) Then
                Me.tableM105_GDS_COUNTRY.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName and Namespace set here appear in the XML and schema output, and both schema
        ' providers read Namespace from a fresh instance.
        Me.DataSetName = "M105_GDS_COUNTRY_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M105_GDS_COUNTRY_DataSet.xsd"
        ' With EnforceConstraints on, the primary key and not-null rules from the table's
        ' InitClass are checked as rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM105_GDS_COUNTRY = New M105_GDS_COUNTRYDataTable
        MyBase.Tables.Add(Me.tableM105_GDS_COUNTRY)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM105_GDS_COUNTRY() As Boolean
        ' Keeps the designer from persisting the typed table property, matching
        ' ShouldSerializeTables.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table is removed, InitVars resets the cached reference, so
        ' it does not keep pointing at a table that has left the dataset, e.g.
        ' Tables.Remove("M105_GDS_COUNTRY") leaves the M105_GDS_COUNTRY property returning
        ' Nothing.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M105_GDS_COUNTRY_DataSet = New M105_GDS_COUNTRY_DataSet
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas sharing the dataset's target namespace are compared; if none exist the
        ' schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The dataset schema is serialized once into s1, while s2 is cleared and reused
                ' for each candidate schema in the set.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Length is compared first as a cheap filter: a 900-byte candidate is never
                    ' byte-compared against a 901-byte dataset schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step, stopping at the end of s1 or at the first
                        ' pair of bytes that differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is taken as a match, and the complex type is
                        ' returned without adding a second copy of the schema to the set.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block also runs on the early Return inside the loop, so both memory
                ' streams are closed on every exit path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No equal schema was found, so the dataset schema is added, even if other schemas with
        ' the same target namespace are already present.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M105_GDS_COUNTRYRowChangeEventHandler(ByVal sender As Object, ByVal e As M105_GDS_COUNTRYRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M105_GDS_COUNTRYDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are read by each typed row property; if one is Nothing, the row accessor
        ''' for that column fails.
        ''' </summary>
        Private columnGDS_KBN As System.Data.DataColumn
        
        Private columnCOUNTRY_CD As System.Data.DataColumn
        
        Private columnLANGUAGE_KBN As System.Data.DataColumn
        
        Private columnCOUNTRY_NM As System.Data.DataColumn
        
        Private columnAREA_CD As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, because the dataset and the InitVars lookup both
            ' find this table by that name.
            Me.TableName = "M105_GDS_COUNTRY"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copies only table-level settings from an untyped table; no columns are created, so
            ' the caller must add columns (the dataset does this with Merge) and then call
            ' InitVars.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its dataset's value, so otherwise this table inherits them from whichever dataset it
            ' joins; the source table must belong to a DataSet.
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
            ' The base constructor restores columns and rows from the payload, and InitVars then
            ' binds the column fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GDS_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnGDS_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LANGUAGE_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnLANGUAGE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOUNTRY_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AREA_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnAREA_CD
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
                ' Row count, including rows marked deleted that are still in Rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M105_GDS_COUNTRYRow
            Get
                ' Valid indexes run from 0 to Count - 1; the cast to the typed row cannot fail,
                ' because every row in this table is created by NewRowFromBuilder.
                Return CType(Me.Rows(index),M105_GDS_COUNTRYRow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M105_GDS_COUNTRYRowChanging As M105_GDS_COUNTRYRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M105_GDS_COUNTRYRowChanged As M105_GDS_COUNTRYRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M105_GDS_COUNTRYRowDeleting As M105_GDS_COUNTRYRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M105_GDS_COUNTRYRowDeleted As M105_GDS_COUNTRYRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM105_GDS_COUNTRYRow(ByVal row As M105_GDS_COUNTRYRow)
            ' The row must come from NewM105_GDS_COUNTRYRow on this table; adding it checks the
            ' primary key and not-null rules.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM105_GDS_COUNTRYRow(ByVal GDS_KBN As String, ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String, ByVal COUNTRY_NM As String, ByVal AREA_CD As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M105_GDS_COUNTRYRow
            ' NewRow goes through NewRowFromBuilder, so the cast to the typed row succeeds.
            Dim rowM105_GDS_COUNTRYRow As M105_GDS_COUNTRYRow = CType(Me.NewRow,M105_GDS_COUNTRYRow)
            ' Values are assigned by position, so this array order must match the column order in
            ' InitClass; reordering columns there silently shifts values here.
            Dim columnValuesArray() As Object = New Object() {GDS_KBN, COUNTRY_CD, LANGUAGE_KBN, COUNTRY_NM, AREA_CD, EDIT_TIME, EDIT_MGR_CD}
            ' Assigning ItemArray checks each value against its column, e.g. passing "ABC" for
            ' GDS_KBN exceeds MaxLength 2 and fails before the row is added.
            rowM105_GDS_COUNTRYRow.ItemArray = columnValuesArray
            ' A second row with the same GDS_KBN, COUNTRY_CD and LANGUAGE_KBN fails here on the
            ' primary-key constraint.
            Me.Rows.Add(rowM105_GDS_COUNTRYRow)
            Return rowM105_GDS_COUNTRYRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByGDS_KBNCOUNTRY_CDLANGUAGE_KBN(ByVal GDS_KBN As String, ByVal COUNTRY_CD As String, ByVal LANGUAGE_KBN As String) As M105_GDS_COUNTRYRow
            ' Rows.Find uses the primary key set up by the constraint in InitClass; values must be
            ' given in key column order, and Nothing is returned when no row matches.
            Return CType(Me.Rows.Find(New Object() {GDS_KBN, COUNTRY_CD, LANGUAGE_KBN}),M105_GDS_COUNTRYRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates the rows typed as Object; callers cast each one to M105_GDS_COUNTRYRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the columns into a new typed table through CreateInstance, and
            ' InitVars points the copy's column fields at its own columns.
            Dim cln As M105_GDS_COUNTRYDataTable = CType(MyBase.Clone,M105_GDS_COUNTRYDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' Lets base methods such as Clone create this typed class rather than a plain
            ' DataTable.
            Return New M105_GDS_COUNTRYDataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are found by name, so renaming a column means changing both this method and
            ' InitClass; a missing name leaves that field Nothing.
            Me.columnGDS_KBN = MyBase.Columns("GDS_KBN")
            Me.columnCOUNTRY_CD = MyBase.Columns("COUNTRY_CD")
            Me.columnLANGUAGE_KBN = MyBase.Columns("LANGUAGE_KBN")
            Me.columnCOUNTRY_NM = MyBase.Columns("COUNTRY_NM")
            Me.columnAREA_CD = MyBase.Columns("AREA_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Column order here defines ItemArray positions used by AddM105_GDS_COUNTRYRow; all
            ' columns are strings except EDIT_TIME.
            Me.columnGDS_KBN = New System.Data.DataColumn("GDS_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGDS_KBN)
            Me.columnCOUNTRY_CD = New System.Data.DataColumn("COUNTRY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_CD)
            Me.columnLANGUAGE_KBN = New System.Data.DataColumn("LANGUAGE_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANGUAGE_KBN)
            Me.columnCOUNTRY_NM = New System.Data.DataColumn("COUNTRY_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_NM)
            Me.columnAREA_CD = New System.Data.DataColumn("AREA_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_CD)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The final True makes this unique constraint the table's primary key, which Rows.Find
            ' relies on; it must come after the three key columns are added.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnGDS_KBN, Me.columnCOUNTRY_CD, Me.columnLANGUAGE_KBN}, true))
            ' The three key columns reject DBNull, which is why their row properties have no
            ' IsNull or SetNull helpers and no StrongTypingException wrapping.
            Me.columnGDS_KBN.AllowDBNull = false
            Me.columnGDS_KBN.MaxLength = 2
            Me.columnCOUNTRY_CD.AllowDBNull = false
            Me.columnCOUNTRY_CD.MaxLength = 10
            Me.columnLANGUAGE_KBN.AllowDBNull = false
            Me.columnLANGUAGE_KBN.MaxLength = 2
            ' The remaining columns accept DBNull and only limit string length.
            Me.columnCOUNTRY_NM.MaxLength = 200
            Me.columnAREA_CD.MaxLength = 10
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM105_GDS_COUNTRYRow() As M105_GDS_COUNTRYRow
            ' The new row is detached and has DBNull in every column until values are set and it
            ' is added to Rows.
            Return CType(Me.NewRow,M105_GDS_COUNTRYRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base NewRow calls this, which is how every row of this table becomes a typed row
            ' bound to this table instance.
            Return New M105_GDS_COUNTRYRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row class this table produces.
            Return GetType(M105_GDS_COUNTRYRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Base handling and its untyped RowChanged event come first, then the typed event with
            ' the same action.
            MyBase.OnRowChanged(e)
            RaiseEvent M105_GDS_COUNTRYRowChanged(Me, New M105_GDS_COUNTRYRowChangeEvent(CType(e.Row,M105_GDS_COUNTRYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The typed Changing event is raised after the base OnRowChanging.
            MyBase.OnRowChanging(e)
            RaiseEvent M105_GDS_COUNTRYRowChanging(Me, New M105_GDS_COUNTRYRowChangeEvent(CType(e.Row,M105_GDS_COUNTRYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised after the row is deleted; handlers get the typed row with the action taken
            ' from the base arguments.
            MyBase.OnRowDeleted(e)
            RaiseEvent M105_GDS_COUNTRYRowDeleted(Me, New M105_GDS_COUNTRYRowChangeEvent(CType(e.Row,M105_GDS_COUNTRYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the delete completes, after the base OnRowDeleting.
            MyBase.OnRowDeleting(e)
            RaiseEvent M105_GDS_COUNTRYRowDeleting(Me, New M105_GDS_COUNTRYRowChangeEvent(CType(e.Row,M105_GDS_COUNTRYRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM105_GDS_COUNTRYRow(ByVal row As M105_GDS_COUNTRYRow)
            ' Rows.Remove takes the row out of the collection, unlike DataRow.Delete, which only
            ' marks it as deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table for XmlSerializer as an optional, unbounded run of elements from
            ' the XML Schema namespace followed by one required diffgram element, plus fixed
            ' namespace and tableTypeName attributes; the dataset schema is registered with the
            ' same byte-comparison rule as GetTypedDataSetSchema.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As M105_GDS_COUNTRY_DataSet = New M105_GDS_COUNTRY_DataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue for MaxOccurs marks the element as unbounded.
            any1.MaxOccurs = Decimal.MaxValue
            ' Lax processing validates matched content only when a schema for it is available.
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The fixed namespace value comes from a fresh dataset, so it always equals the
            ' Namespace set in the dataset's InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M105_GDS_COUNTRYDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: an existing schema with the same
            ' target namespace and identical serialized bytes stops a second registration.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas of different length are skipped without a byte comparison.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Reads both streams in step until s1 ends or a pair of bytes differs;
                            ' reaching the end of s1 is then taken as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Runs on the early Return as well, closing both streams.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached only when no equal schema was found in the set.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M105_GDS_COUNTRYRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, captured once at construction; the property accessors go through its
        ''' column fields.
        ''' </summary>
        Private tableM105_GDS_COUNTRY As M105_GDS_COUNTRYDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder has already attached the row to its table, so Me.Table is the typed
            ' table that called NewRowFromBuilder.
            Me.tableM105_GDS_COUNTRY = CType(Me.Table,M105_GDS_COUNTRYDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GDS_KBN() As String
            Get
                ' Key column, so no DBNull wrapping; on a new row whose value has not been set
                ' yet, the DBNull value makes the cast raise InvalidCastException directly.
                Return CType(Me(Me.tableM105_GDS_COUNTRY.GDS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM105_GDS_COUNTRY.GDS_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CD() As String
            Get
                ' Same as GDS_KBN: a non-null key column read without a DBNull guard.
                Return CType(Me(Me.tableM105_GDS_COUNTRY.COUNTRY_CDColumn),String)
            End Get
            Set
                Me(Me.tableM105_GDS_COUNTRY.COUNTRY_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LANGUAGE_KBN() As String
            Get
                ' Third key column; reading it before it is set fails in the same unwrapped way.
                Return CType(Me(Me.tableM105_GDS_COUNTRY.LANGUAGE_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM105_GDS_COUNTRY.LANGUAGE_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_NM() As String
            Get
                ' The column allows DBNull, and the cast fails on it; the catch turns that into a
                ' StrongTypingException whose message reports the DBNull value, so callers should
                ' check IsCOUNTRY_NMNull first.
                Try 
                    Return CType(Me(Me.tableM105_GDS_COUNTRY.COUNTRY_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M105_GDS_COUNTRY' にある列 'COUNTRY_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Writing a string longer than MaxLength 200 is rejected by the column.
                Me(Me.tableM105_GDS_COUNTRY.COUNTRY_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_CD() As String
            Get
                Try 
                    ' Nullable column; reading DBNull raises StrongTypingException, so check
                    ' IsAREA_CDNull first.
                    Return CType(Me(Me.tableM105_GDS_COUNTRY.AREA_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M105_GDS_COUNTRY' にある列 'AREA_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM105_GDS_COUNTRY.AREA_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' The Date property cannot represent DBNull, so the read fails unless
                    ' IsEDIT_TIMENull is False.
                    Return CType(Me(Me.tableM105_GDS_COUNTRY.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M105_GDS_COUNTRY' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' Clearing the value needs SetEDIT_TIMENull, because a Date value can never be
                ' DBNull.
                Me(Me.tableM105_GDS_COUNTRY.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' Nullable column with MaxLength 20; check IsEDIT_MGR_CDNull before reading.
                    Return CType(Me(Me.tableM105_GDS_COUNTRY.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M105_GDS_COUNTRY' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM105_GDS_COUNTRY.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_NMNull() As Boolean
            ' Pairs with the COUNTRY_NM getter: a True result means reading the property would
            ' throw.
            Return Me.IsNull(Me.tableM105_GDS_COUNTRY.COUNTRY_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_NMNull()
            ' DBNull is the stored null marker that IsCOUNTRY_NMNull tests for.
            Me(Me.tableM105_GDS_COUNTRY.COUNTRY_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_CDNull() As Boolean
            ' True means the AREA_CD getter would throw StrongTypingException.
            Return Me.IsNull(Me.tableM105_GDS_COUNTRY.AREA_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_CDNull()
            ' Stores DBNull, which the column allows because AllowDBNull was not turned off for
            ' it.
            Me(Me.tableM105_GDS_COUNTRY.AREA_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' True means the EDIT_TIME getter would throw.
            Return Me.IsNull(Me.tableM105_GDS_COUNTRY.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' The only way through the typed API to clear EDIT_TIME, since the property takes a
            ' non-nullable Date.
            Me(Me.tableM105_GDS_COUNTRY.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            ' True means the EDIT_MGR_CD getter would throw.
            Return Me.IsNull(Me.tableM105_GDS_COUNTRY.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            ' Stores DBNull in EDIT_MGR_CD, which permits it.
            Me(Me.tableM105_GDS_COUNTRY.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M105_GDS_COUNTRYRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and exposed read-only through Row.
        ''' </summary>
        Private eventRow As M105_GDS_COUNTRYRow
        
        ''' <summary>
        ''' Action taken on the row, copied from the base event arguments.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M105_GDS_COUNTRYRow, ByVal action As System.Data.DataRowAction)
            ' The table's On... overrides create one instance per event, passing the row already
            ' cast to the typed class.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M105_GDS_COUNTRYRow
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
