' Holds rows of M082_RT_SPECIAL in a typed DataSet that carries one table of thirteen columns,
' keyed on RT_CD, GOODS_KBN and DISP_RANK together. The outer DataSet class builds that table in
' InitClass. Whenever the schema is rebuilt from a stream, cloned or loses a table, it calls
' InitVars so its cached table reference points at the live table again. The nested table class
' creates the columns and the key constraint and caches the column objects. It also turns NewRow
' into typed rows and re-raises row events with typed arguments. The row class reads and writes
' through those cached columns. Two shared schema-provider functions give XmlSerializer the
' dataset schema, comparing it with schemas already in the set before adding it.
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProviderAttribute makes XmlSerializer call the shared GetTypedDataSetSchema for this
''' type's schema instead of reflecting over its members, and XmlRootAttribute fixes the root
''' element name used when the whole dataset is serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M082_RT_SPECIAL_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M082_RT_SPECIAL_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached typed reference to the single table. InitClass sets it and InitVars refreshes it. It
    ''' becomes Nothing when the table is removed or when a deserialized schema has no table of that
    ''' name, so callers of the M082_RT_SPECIAL property must allow for Nothing.
    ''' </summary>
    Private tableM082_RT_SPECIAL As M082_RT_SPECIALDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
    ''' serialized output embeds the schema unless a caller changes it. Clone copies it by hand
    ''' because it lives in this private field.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds the default schema between BeginInit and EndInit. The collection handlers are
    ''' attached only after InitClass has added the table. SchemaChanged reacts only to removals, so
    ''' a later removal of a table or relation re-runs InitVars and the cached field cannot keep
    ''' pointing at a detached table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Runtime-serialization constructor. The base call passes False so the base class does not
    ''' build the schema itself; this body rebuilds it either from the binary payload or from the
    ''' XML schema string stored in the SerializationInfo.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the base has already restored the tables, and the table's own
        ' serialization constructor has already cached its columns. InitVars(False) therefore only
        ' re-points the table field. The early Return skips the XML schema path below.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' Every non-binary payload carries the schema text under the key "XmlSchema". It is read
        ' before the mode check because both branches parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema branch: the schema goes into a scratch DataSet first. If the named table
        ' exists, a typed table is added under the same name, carrying over only table-level
        ' settings. Merge with MissingSchemaAction.Add then finds that typed table by name and
        ' adds the missing columns and constraints to it, instead of creating a plain DataTable.
        ' InitVars finally caches the columns. The typed table has to be added before Merge for
        ' this to work.
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema holds no table with this name, nothing typed is added. InitVars then
            ' leaves the cached field as Nothing.
            If (Not (ds.Tables("M082_RT_SPECIAL")) Is Nothing) Then
                MyBase.Tables.Add(New M082_RT_SPECIALDataTable(ds.Tables("M082_RT_SPECIAL")))
            End If
            ' These dataset-level settings are copied from the scratch DataSet before Merge, so
            ' the merged content is checked with the received case sensitivity, locale and
            ' constraint setting rather than the defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ExcludeSchema branch: the schema text is read straight into this instance with no
            ' scratch DataSet and no typed wrapping step.
            Me.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists, because the rows need their columns to
        ' be present already.
        Me.GetSerializationData(info, context)
        ' Removal handlers are attached last, as in the public constructor, so the schema work
        ' above does not trigger them.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field, not a lookup by name, so it
    ''' is only as current as the last InitVars call. Browsable(False) keeps it out of property
    ''' grids.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M082_RT_SPECIAL() As M082_RT_SPECIALDataTable
        Get
            Return Me.tableM082_RT_SPECIAL
        End Get
    End Property
    
    ''' <summary>
    ''' Override backed by _schemaSerializationMode. The serialization constructor and
    ''' ReadXmlSerializable check the incoming mode through DetermineSchemaSerializationMode, not
    ''' through this property.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(true),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base collection only to add the Hidden designer attribute. It returns the same
    ''' collection object, so adding or removing through it still fires SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Same purpose as Tables: hides the relations collection from designer serialization without
    ''' changing what it returns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Override the base DataSet calls when it needs the typed schema rebuilt. It repeats the
    ''' constructor's BeginInit, InitClass and EndInit sequence but attaches no collection handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type. InitVars then re-points
    ''' the clone's cached table and column fields at the clone's own tables, so they do not refer
    ''' to this instance's tables. The serialization mode is copied by hand because it lives in a
    ''' private field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As M082_RT_SPECIAL_DataSet = CType(MyBase.Clone,M082_RT_SPECIAL_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps the designer from writing out the table collection; InitClass rebuilds
    ''' it at run time instead.
    ''' </summary>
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
    
    ''' <summary>
    ''' Read path used when XmlSerializer deserializes this type. Reset clears existing tables
    ''' first; its removal events run SchemaChanged, which sets the cached field to Nothing. With an
    ''' embedded schema, the whole document goes into a scratch DataSet and the same wrap-then-merge
    ''' steps as the serialization constructor follow. Otherwise ReadXml loads straight into this
    ''' instance, and InitVars runs afterwards in both branches.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet
            ' The scratch DataSet reads schema and data together, so Merge below brings in rows as
            ' well as columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M082_RT_SPECIAL")) Is Nothing) Then
                MyBase.Tables.Add(New M082_RT_SPECIALDataTable(ds.Tables("M082_RT_SPECIAL")))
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes the current schema into a memory stream and parses it back as an XmlSchema object for
    ''' the schema-provider functions. The stream has to be rewound to 0 before reading, because
    ''' writing leaves the position at the end and the reader would otherwise see no content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that refreshes both the table reference and the table's column fields.
    ''' It is used after Clone, Merge, ReadXml and by SchemaChanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by name. CType returns Nothing when the table is absent, and it throws
    ''' InvalidCastException if a table of that name exists but is not the typed class. Column
    ''' fields are refreshed only when initTable is True and a table was found.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM082_RT_SPECIAL = CType(MyBase.Tables("M082_RT_SPECIAL"),M082_RT_SPECIALDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM082_RT_SPECIAL) Is Nothing) Then
                Me.tableM082_RT_SPECIAL.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the dataset name, namespace and constraint enforcement, then creates the typed table
    ''' and registers it. It runs only from the public constructor and InitializeDerivedDataSet,
    ''' each time inside BeginInit and EndInit.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M082_RT_SPECIAL_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M082_RT_SPECIAL_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM082_RT_SPECIAL = New M082_RT_SPECIALDataTable
        MyBase.Tables.Add(Me.tableM082_RT_SPECIAL)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize naming pattern for the M082_RT_SPECIAL property, so designers
    ''' never persist that property's content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM082_RT_SPECIAL() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to Remove actions on the table or relation collections. For example, removing
    ''' the M082_RT_SPECIAL table runs InitVars, the lookup returns Nothing, and the typed property
    ''' then reports Nothing. Adds are ignored here because the code that adds tables calls InitVars
    ''' itself.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the class attribute. It returns a complex type whose content is a
    ''' single xs:any in the dataset's namespace, and it makes sure the full dataset schema is
    ''' present in the schema set. A fresh instance is built only to read its namespace and produce
    ''' its schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M082_RT_SPECIAL_DataSet = New M082_RT_SPECIAL_DataSet
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' An Add is needed only when the set already holds schemas in the same target namespace
        ' and none of them compares as matching. An unknown namespace falls straight through to
        ' xs.Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is written once into s1. Each existing schema in that
                ' namespace is then written into s2 so the two can be compared as byte sequences.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' s2 is cleared for each candidate so bytes from the previous schema cannot
                    ' remain at the end of the stream.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different serialized length are passed over without reading any
                    ' bytes, since the byte loop below only runs when the lengths agree.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads matching byte pairs until a pair differs or s1 is used up. If s1's
                        ' position has reached its length afterwards, the method returns without
                        ' adding, so calling it twice with the same set does not register the
                        ' schema twice.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams whether the method returns early from the
                ' loop, ends normally or throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was new or no existing schema compared as matching, so the
        ' dataset schema is registered for the serializer.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The event argument carries the typed
    ''' row and the DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M082_RT_SPECIALRowChangeEventHandler(ByVal sender As Object, ByVal e As M082_RT_SPECIALRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M082_RT_SPECIALDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields that the row properties read through. InitClass fills them for a new
        ''' table, and InitVars fills them after the schema comes from elsewhere. A field left as
        ''' Nothing makes the matching row property fail.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnGOODS_KBN As DataColumn
        
        Private columnDISP_RANK As DataColumn
        
        Private columnTITLE As DataColumn
        
        Private columnCONTENTS As DataColumn
        
        Private columnURL As DataColumn
        
        Private columnIMAGE As DataColumn
        
        Private columnAREA_CD As DataColumn
        
        Private columnCOUNTRY_CD As DataColumn
        
        Private columnCITY_CD As DataColumn
        
        Private columnEDIT_EMP_CD As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_MGR_CD As DataColumn
        
        ''' <summary>
        ''' Default table: the name is set before InitClass so the columns are created on a table
        ''' that already has its final name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M082_RT_SPECIAL"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from a schema. It copies CaseSensitive, Locale and Namespace only
        ''' when they differ from the source table's own DataSet, so matching values are inherited
        ''' from whichever DataSet this table joins. It reads table.DataSet, so the source must
        ''' belong to a DataSet, as the scratch DataSets in the callers do. No columns are copied;
        ''' the caller's Merge supplies them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, that is by culture name, not by object
            ' identity.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns and rows from the payload. InitVars then binds the
        ''' cached column fields to those restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field, giving callers the DataColumn for
        ''' expressions, sorting or DataRow indexing. The values are only as current as the last
        ''' InitClass or InitVars.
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
        Public ReadOnly Property GOODS_KBNColumn() As DataColumn
            Get
                Return Me.columnGOODS_KBN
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
        Public ReadOnly Property CONTENTSColumn() As DataColumn
            Get
                Return Me.columnCONTENTS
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
        Public ReadOnly Property IMAGEColumn() As DataColumn
            Get
                Return Me.columnIMAGE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AREA_CDColumn() As DataColumn
            Get
                Return Me.columnAREA_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COUNTRY_CDColumn() As DataColumn
            Get
                Return Me.columnCOUNTRY_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CITY_CDColumn() As DataColumn
            Get
                Return Me.columnCITY_CD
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
        
        ''' <summary>
        ''' Same as Rows.Count, including rows marked deleted but not yet accepted.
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
        ''' Indexes the Rows collection and casts to the typed row. An index outside 0 to Count-1
        ''' throws from the collection indexer.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M082_RT_SPECIALRow
            Get
                Return CType(Me.Rows(index),M082_RT_SPECIALRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base handlers
        ''' have run, so untyped RowChanged subscribers see a change before typed subscribers do.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M082_RT_SPECIALRowChanging As M082_RT_SPECIALRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M082_RT_SPECIALRowChanged As M082_RT_SPECIALRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M082_RT_SPECIALRowDeleting As M082_RT_SPECIALRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M082_RT_SPECIALRowDeleted As M082_RT_SPECIALRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row from NewM082_RT_SPECIALRow of this table; Rows.Add
        ''' refuses a row that already belongs to a table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM082_RT_SPECIALRow(ByVal row As M082_RT_SPECIALRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds a row from one value per column. The array order must match the column order of
        ''' InitClass, from RT_CD at position 0 to EDIT_MGR_CD at position 12. Setting ItemArray
        ''' applies the MaxLength limits; for example, a 3-character GOODS_KBN is rejected because
        ''' that column allows 2. Rows.Add applies the key rule, so a second row with the same
        ''' RT_CD, GOODS_KBN and DISP_RANK throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM082_RT_SPECIALRow( _
                    ByVal RT_CD As String,  _
                    ByVal GOODS_KBN As String,  _
                    ByVal DISP_RANK As Integer,  _
                    ByVal TITLE As String,  _
                    ByVal CONTENTS As String,  _
                    ByVal URL As String,  _
                    ByVal IMAGE As String,  _
                    ByVal AREA_CD As String,  _
                    ByVal COUNTRY_CD As String,  _
                    ByVal CITY_CD As String,  _
                    ByVal EDIT_EMP_CD As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_MGR_CD As String) As M082_RT_SPECIALRow
            Dim rowM082_RT_SPECIALRow As M082_RT_SPECIALRow = CType(Me.NewRow,M082_RT_SPECIALRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, GOODS_KBN, DISP_RANK, TITLE, CONTENTS, URL, IMAGE, AREA_CD, COUNTRY_CD, CITY_CD, EDIT_EMP_CD, EDIT_TIME, EDIT_MGR_CD}
            rowM082_RT_SPECIALRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM082_RT_SPECIALRow)
            Return rowM082_RT_SPECIALRow
        End Function
        
        ''' <summary>
        ''' Primary-key lookup; the key values must be passed in the constraint's order RT_CD,
        ''' GOODS_KBN, DISP_RANK. Rows.Find returns Nothing when no row matches, and CType passes
        ''' that Nothing through.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDGOODS_KBNDISP_RANK(ByVal RT_CD As String, ByVal GOODS_KBN As String, ByVal DISP_RANK As Integer) As M082_RT_SPECIALRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, GOODS_KBN, DISP_RANK}),M082_RT_SPECIALRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the row collection. Items come back as Object, so loops cast each one to
        ''' M082_RT_SPECIALRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone creates the copy through CreateInstance and copies the columns but not
        ''' these private fields. InitVars binds the copy's fields to its own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As M082_RT_SPECIALDataTable = CType(MyBase.Clone,M082_RT_SPECIALDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Ensures that clones and copies made by the base class are of this typed class, so the
        ''' casts in Clone and in the row accessors succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New M082_RT_SPECIALDataTable
        End Function
        
        ''' <summary>
        ''' Looks up each column by name. A name missing from the current schema leaves its field as
        ''' Nothing, and the matching row property fails when it is used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnGOODS_KBN = MyBase.Columns("GOODS_KBN")
            Me.columnDISP_RANK = MyBase.Columns("DISP_RANK")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnCONTENTS = MyBase.Columns("CONTENTS")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnIMAGE = MyBase.Columns("IMAGE")
            Me.columnAREA_CD = MyBase.Columns("AREA_CD")
            Me.columnCOUNTRY_CD = MyBase.Columns("COUNTRY_CD")
            Me.columnCITY_CD = MyBase.Columns("CITY_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        ''' <summary>
        ''' The order of the Columns.Add calls fixes the ItemArray order used by the value-list Add
        ''' overload. MappingType.Element makes each value a child element in the XML output.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnGOODS_KBN = New DataColumn("GOODS_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_KBN)
            Me.columnDISP_RANK = New DataColumn("DISP_RANK", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDISP_RANK)
            Me.columnTITLE = New DataColumn("TITLE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnCONTENTS = New DataColumn("CONTENTS", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCONTENTS)
            Me.columnURL = New DataColumn("URL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnIMAGE = New DataColumn("IMAGE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMAGE)
            Me.columnAREA_CD = New DataColumn("AREA_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_CD)
            Me.columnCOUNTRY_CD = New DataColumn("COUNTRY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOUNTRY_CD)
            Me.columnCITY_CD = New DataColumn("CITY_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCITY_CD)
            Me.columnEDIT_EMP_CD = New DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' Passing True makes this three-column unique constraint the table's PrimaryKey, which
            ' Rows.Find depends on. For example, rows keyed ("X","01",1) and ("X","01",2) can
            ' coexist, while a second ("X","01",1) is rejected.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnGOODS_KBN, Me.columnDISP_RANK}, true))
            ' Only the three key columns refuse DBNull. The other ten accept it, which is why
            ' their row getters guard against DBNull and have Is and Set Null helpers. MaxLength
            ' applies to the string columns only; DISP_RANK is an Integer and EDIT_TIME a Date.
            Me.columnRT_CD.AllowDBNull = false
            Me.columnRT_CD.MaxLength = 20
            Me.columnGOODS_KBN.AllowDBNull = false
            Me.columnGOODS_KBN.MaxLength = 2
            Me.columnDISP_RANK.AllowDBNull = false
            Me.columnTITLE.MaxLength = 200
            Me.columnCONTENTS.MaxLength = 2000
            Me.columnURL.MaxLength = 200
            Me.columnIMAGE.MaxLength = 200
            Me.columnAREA_CD.MaxLength = 50
            Me.columnCOUNTRY_CD.MaxLength = 50
            Me.columnCITY_CD.MaxLength = 50
            Me.columnEDIT_EMP_CD.MaxLength = 20
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row with this table's schema. It becomes part of the table only
        ''' after AddM082_RT_SPECIALRow or Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM082_RT_SPECIALRow() As M082_RT_SPECIALRow
            Return CType(Me.NewRow,M082_RT_SPECIALRow)
        End Function
        
        ''' <summary>
        ''' Hook through which NewRow and data loading create rows. Returning the typed row here is
        ''' what lets the casts in Item, AddM082_RT_SPECIALRow and the event overrides succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M082_RT_SPECIALRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which uses it when it needs the row type,
        ''' for example to allocate row arrays.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M082_RT_SPECIALRow)
        End Function
        
        ''' <summary>
        ''' The base method runs first so untyped subscribers are notified. The typed event then
        ''' wraps the same row and action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M082_RT_SPECIALRowChanged(Me, New M082_RT_SPECIALRowChangeEvent(CType(e.Row,M082_RT_SPECIALRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a change is committed, so a handler that throws here can cancel the
        ''' change, as with the base RowChanging.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M082_RT_SPECIALRowChanging(Me, New M082_RT_SPECIALRowChangeEvent(CType(e.Row,M082_RT_SPECIALRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' After deletion the row is in the Deleted state, so handlers should not read its current
        ''' values through the typed properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M082_RT_SPECIALRowDeleted(Me, New M082_RT_SPECIALRowChangeEvent(CType(e.Row,M082_RT_SPECIALRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before a row is marked deleted, while its values can still be read through the
        ''' typed properties.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M082_RT_SPECIALRowDeleting(Me, New M082_RT_SPECIALRowChangeEvent(CType(e.Row,M082_RT_SPECIALRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright. Unlike calling Delete on the
        ''' row, it leaves no Deleted row behind for a data adapter to send as a delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM082_RT_SPECIALRow(ByVal row As M082_RT_SPECIALRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type. Its content is any number of elements from the XML
        ''' Schema namespace, then one element from the diffgram namespace, that is an inline schema
        ''' followed by diffgram data. Two fixed attributes record the dataset namespace and the
        ''' table type name. The rest repeats the dataset function's check of the schema set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As M082_RT_SPECIAL_DataSet = New M082_RT_SPECIAL_DataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue express an optional, unbounded repeat in
            ' the XmlSchema object model. Lax processing validates only content whose schema is
            ' known.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' Exactly one diffgram element is required. MaxOccurs is left at its default, which
            ' allows no more than one.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M082_RT_SPECIALDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same check as in GetTypedDataSetSchema: existing schemas in this namespace are
            ' written out and compared with the dataset schema byte by byte, and the Add below is
            ' skipped when the comparison reaches the end of s1.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clearing s2 before each write keeps an earlier, longer schema from
                        ' leaving stale bytes that would disturb the length test.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte pair or when s1 is used up.
                            ' Reaching the end of s1 returns the type without adding a schema.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed on the early return as well as on the normal path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Registers the dataset schema when no schema in the set for its namespace compared as
            ' matching.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M082_RT_SPECIALRow
        Inherits DataRow
        
        ''' <summary>
        ''' Typed table that owns this row. It is set once in the constructor, and every property
        ''' reads the column objects through it.
        ''' </summary>
        Private tableM082_RT_SPECIAL As M082_RT_SPECIALDataTable
        
        ''' <summary>
        ''' Only the table's NewRowFromBuilder supplies the builder. The cast of Me.Table assumes
        ''' the owning table is the typed class, which CreateInstance and NewRowFromBuilder keep
        ''' true.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM082_RT_SPECIAL = CType(Me.Table,M082_RT_SPECIALDataTable)
        End Sub
        
        ''' <summary>
        ''' No DBNull guard here because the column refuses DBNull once the row is in the table. On
        ''' a new detached row that has not been given a value, the stored value is DBNull and the
        ''' cast throws InvalidCastException, so set the key columns before reading them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM082_RT_SPECIAL.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the primary key. The setter is checked against MaxLength 2, so longer codes are
        ''' rejected when assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_KBN() As String
            Get
                Return CType(Me(Me.tableM082_RT_SPECIAL.GOODS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.GOODS_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer part of the primary key. The getter casts the stored value to Integer directly,
        ''' so the value must be set before it is read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DISP_RANK() As Integer
            Get
                Return CType(Me(Me.tableM082_RT_SPECIAL.DISP_RANKColumn),Integer)
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.DISP_RANKColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TITLE may hold DBNull. Casting DBNull to String raises InvalidCastException, which is
        ''' rethrown as StrongTypingException with a message naming the table and column and the
        ''' original exception kept as inner. Call IsTITLENull first to avoid the exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.TITLEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'TITLE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.TITLEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as TITLE. The setter is checked against MaxLength 2000, the largest
        ''' limit among the columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CONTENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.CONTENTSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'CONTENTS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.CONTENTSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException handling as TITLE, with a 200-character limit on
        ''' assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.URLColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.URLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as TITLE. The column is a string limited to 200 characters, not binary
        ''' data.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IMAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.IMAGEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'IMAGE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.IMAGEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling. The 50-character limit is shared with COUNTRY_CD and CITY_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.AREA_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'AREA_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.AREA_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling and 50-character limit as AREA_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COUNTRY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.COUNTRY_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'COUNTRY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.COUNTRY_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling and 50-character limit as AREA_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CITY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.CITY_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'CITY_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.CITY_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling, with the 20-character limit shared with RT_CD and EDIT_MGR_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type and cannot hold DBNull, so the cast fails and is rethrown as
        ''' StrongTypingException. Check IsEDIT_TIMENull before reading a row whose time was never
        ''' set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling and 20-character limit as EDIT_EMP_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM082_RT_SPECIAL.EDIT_MGR_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M082_RT_SPECIAL' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM082_RT_SPECIAL.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests the stored value for DBNull without casting, so it never throws. Each nullable
        ''' column has one of these Is and Set Null pairs.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTITLENull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.TITLEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, which the column allows. A later TITLE read throws until a string is
        ''' assigned again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTITLENull()
            Me(Me.tableM082_RT_SPECIAL.TITLEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null check for CONTENTS; call it before reading the getter on rows loaded with missing
        ''' content.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCONTENTSNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.CONTENTSColumn)
        End Function
        
        ''' <summary>
        ''' Clears CONTENTS to DBNull. Assigning an empty string instead keeps the value non-null.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCONTENTSNull()
            Me(Me.tableM082_RT_SPECIAL.CONTENTSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.URLColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetURLNull()
            Me(Me.tableM082_RT_SPECIAL.URLColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIMAGENull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.IMAGEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIMAGENull()
            Me(Me.tableM082_RT_SPECIAL.IMAGEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_CDNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.AREA_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_CDNull()
            Me(Me.tableM082_RT_SPECIAL.AREA_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOUNTRY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.COUNTRY_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOUNTRY_CDNull()
            Me(Me.tableM082_RT_SPECIAL.COUNTRY_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCITY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.CITY_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCITY_CDNull()
            Me(Me.tableM082_RT_SPECIAL.CITY_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM082_RT_SPECIAL.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Needed before reading EDIT_TIME, because a missing date cannot be returned as a Date and
        ''' the getter throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears the edit time to DBNull, since a Date property cannot be assigned Nothing to mean
        ''' missing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM082_RT_SPECIAL.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM082_RT_SPECIAL.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM082_RT_SPECIAL.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M082_RT_SPECIALRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The typed row and action captured when the event is raised. Handlers get them through
        ''' the read-only properties, so a handler cannot replace them on the argument.
        ''' </summary>
        Private eventRow As M082_RT_SPECIALRow
        
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Built by the table's OnRow overrides from the base event's row, cast to the typed class,
        ''' and its action.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M082_RT_SPECIALRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M082_RT_SPECIALRow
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
