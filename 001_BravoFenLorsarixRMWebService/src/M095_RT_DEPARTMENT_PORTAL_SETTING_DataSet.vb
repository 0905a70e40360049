' Holds rows of a single table, M095_RT_DEPARTMENT_PORTAL_SETTING, in memory as a strongly typed
' DataSet with eight columns and a primary key made of RT_CD, DEPARTMENT_CD and GOODS_SALE_KBN.
' The outer DataSet owns the typed table, and the table produces typed rows through
' NewRowFromBuilder; each row caches its table so its properties can reach the column objects.
' Both the DataSet and the table keep column and table references in fields, so any path that
' rebuilds the schema (deserialization, XML reading, Clone, table removal) must finish by calling
' InitVars to rebind them. XML schema providers let web service serialization describe the DataSet
' and the table, and they add the DataSet schema to a schema set only when an identical one is not
' already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlSchemaProvider attribute names GetTypedDataSetSchema, so XML serialization asks that
''' shared method for this type's schema instead of reflecting over the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table; InitClass sets it, and InitVars resets it from the
    ''' Tables collection, where it becomes Nothing if the table has been removed.
    ''' </summary>
    Private tableM095_RT_DEPARTMENT_PORTAL_SETTING As M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable
    
    ''' <summary>
    ''' Starts as IncludeSchema so that, unless a caller changes it, serialized output carries the
    ''' schema and the receiving side can rebuild the typed table from it.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket the schema build so the table and its constraint are set
        ' up as one initialization.
        Me.BeginInit
        Me.InitClass
        ' One shared handler watches both the table and relation collections; it only acts on
        ' removals, where it rebinds the cached table field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False tells the base class not to build the schema itself, because the code
        ' below chooses between the binary path and the XML schema path.
        MyBase.New(info, context, false)
        ' For binary serialization the base constructor has already restored the tables, so only
        ' the DataSet's table field needs rebinding; InitVars(False) skips the column rebinding
        ' because the table's own serialization constructor already calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the key XmlSchema; it is read before the mode check
        ' because both branches need it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema the schema is first loaded into a plain DataSet and then copied
        ' across, so that the table that ends up in Tables is this class's typed table and not a
        ' generic DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table with this name, no typed table is added and the cached
            ' field will end up Nothing after InitVars.
            If (Not (ds.Tables("M095_RT_DEPARTMENT_PORTAL_SETTING")) Is Nothing) Then
                ' The copying constructor brings over only table-level settings, not columns; the
                ' Merge further down adds the columns.
                MyBase.Tables.Add(New M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable(ds.Tables("M095_RT_DEPARTMENT_PORTAL_SETTING")))
            End If
            ' DataSet-level settings are copied from the schema so that name, namespace, locale,
            ' case sensitivity and constraint checking match what was serialized, not the
            ' defaults.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add creates the columns and constraints from the
            ' schema inside the typed table, which at this point is still empty of columns.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Runs only after Merge so that the table's column fields can find the columns the
            ' merge just created.
            Me.InitVars
        Else
            ' Without an included schema, the schema string is read straight into this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Loads the serialized row data; it must come after the schema is in place, since rows
        ' need the columns to exist.
        Me.GetSerializationData(info, context)
        ' Handlers are attached at the end of both non-binary branches, matching the parameterless
        ' constructor, so later table or relation removals rebind the cached table field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M095_RT_DEPARTMENT_PORTAL_SETTING() As M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable
        Get
            ' Returns the cached field, which can be Nothing after the table has been removed from
            ' Tables or when a deserialized schema lacked it.
            Return Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING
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
            ' Clone copies this value onto the new instance, so a changed mode carries over to
            ' copies.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization; it returns
            ' the same collection.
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
        ' Rebuilds the fixed schema the same way as the parameterless constructor, but without
        ' attaching the SchemaChanged handlers.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies schema into a new instance of this class; InitVars then rebinds
        ' the clone's table and column fields, which would otherwise still be unset.
        Dim cln As M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet = CType(MyBase.Clone,M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet)
        cln.InitVars
        ' The serialization mode lives in a private field, so it is copied by hand.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps the designer from writing out the table collection, since
        ' InitClass recreates it.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Same as for tables: the relation collection is not persisted by the designer.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' The reader is inspected to see whether it carries an inline schema, which decides
        ' between rebuilding the schema and reading into the existing one.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the current tables and relations first so the table copied in below
            ' does not clash with the one created by InitClass.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Reads schema and data into a plain DataSet; the typed table is then built from that
            ' DataSet and filled by the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M095_RT_DEPARTMENT_PORTAL_SETTING")) Is Nothing) Then
                ' Only a table with the expected name is re-created as the typed table; any other
                ' table reaches this instance through the Merge.
                MyBase.Tables.Add(New M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable(ds.Tables("M095_RT_DEPARTMENT_PORTAL_SETTING")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Here Merge brings both the columns and the rows in, since the plain DataSet read the
            ' data along with the schema.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema the XML is read directly into the existing typed table,
            ' then InitVars refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Writes the schema into memory and reads it back, yielding an XmlSchema object that
        ' GetTypedDataSetSchema and GetTypedTableSchema can compare and add to a schema set.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing, or the reader would start at the end and find
        ' nothing.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form also rebinds the table's column fields.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup is by table name, so the result is Nothing if no table with this name exists;
        ' the cast fails if a table with this name is not the typed class.
        Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING = CType(MyBase.Tables("M095_RT_DEPARTMENT_PORTAL_SETTING"),M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable)
        If (initTable = true) Then
            ' Guards against a missing table so that rebinding after a removal does not throw.
            If (Not (Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING) Is Nothing) Then
                Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the fixed DataSet name, namespace and constraint checking that the XML schema and
        ' the schema providers rely on.
        Me.DataSetName = "M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet.xsd"
        Me.EnforceConstraints = true
        ' Goes through the overridden property, so the private field holds IncludeSchema after
        ' construction.
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the typed table, which builds its own columns and key, and adds it under its
        ' fixed name.
        Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING = New M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable()
        MyBase.Tables.Add(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM095_RT_DEPARTMENT_PORTAL_SETTING() As Boolean
        ' Keeps the designer from persisting the table property; the table is recreated by
        ' InitClass.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals matter: after a table is removed the cached field would point at a
        ' detached table, so InitVars looks it up again and sets it to Nothing if it is gone.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the serialized schema; its data is not
        ' used.
        Dim ds As M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet = New M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The returned type is a sequence with a single xs:any in the DataSet's namespace, so the
        ' DataSet's elements are described by the schema added to the set, not by this type.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When the set already has schemas for this target namespace, each is compared with this
        ' DataSet's schema before anything is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The DataSet schema is written once into s1; each candidate is written into s2,
                ' which is cleared first with SetLength(0).
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different lengths are skipped without a byte scan; for example a
                    ' candidate of 1180 bytes against 1200 bytes goes straight to the next schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Walks both streams one byte at a time from the start, stopping at the
                        ' end of s1 or at the first byte read that differs.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' A match found this way returns the type without adding the schema, so
                        ' the same schema is not added to the set twice.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The memory streams are closed in Finally so they are released on the early
                ' return as well as on the normal path.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is new or no schema in the set matched; the DataSet schema is
        ' then added.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler type for the four typed row events; its argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEventHandler(ByVal sender As Object, ByVal e As M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column fields are filled by InitClass for a new table and by InitVars after cloning or
        ''' deserialization; the row properties reach the data through them.
        ''' </summary>
        Private columnRT_CD As System.Data.DataColumn
        
        Private columnDEPARTMENT_CD As System.Data.DataColumn
        
        Private columnGOODS_SALE_KBN As System.Data.DataColumn
        
        Private columnBLAND_ID As System.Data.DataColumn
        
        Private columnINQUIRY_ID As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_RT_CD As System.Data.DataColumn
        
        Private columnEDIT_EMP_CD As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass because the DataSet and InitVars look the
            ' table up by this exact name.
            Me.TableName = "M095_RT_DEPARTMENT_PORTAL_SETTING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Builds an empty typed table that takes on another table's settings; no columns are
            ' created here, so the caller must add them, as the DataSet does with Merge, before
            ' calling InitVars.
            MyBase.New
            Me.TableName = table.TableName
            ' Reads table.DataSet, so the source table must belong to a DataSet; settings equal to
            ' the DataSet's are left unset so the new table follows whatever DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through their string names, so only a differing culture name is
            ' copied.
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
            ' The base constructor restores columns and rows; InitVars then binds the column
            ' fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As System.Data.DataColumn
            Get
                ' Every column property returns its cached field, which is Nothing if InitVars ran
                ' on a table lacking that column name.
                Return Me.columnRT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPARTMENT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_SALE_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_SALE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BLAND_IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnBLAND_ID
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INQUIRY_IDColumn() As System.Data.DataColumn
            Get
                Return Me.columnINQUIRY_ID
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
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' The same count as Rows.Count, including rows marked as deleted but not yet
                ' accepted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M095_RT_DEPARTMENT_PORTAL_SETTINGRow
            Get
                ' An index outside 0 to Count minus 1 throws from Rows; the cast holds because
                ' every row of this table is created by NewRowFromBuilder.
                Return CType(Me.Rows(index),M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four events are raised by the OnRow overrides below, after the base DataTable
        ''' events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M095_RT_DEPARTMENT_PORTAL_SETTINGRowChanging As M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M095_RT_DEPARTMENT_PORTAL_SETTINGRowChanged As M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M095_RT_DEPARTMENT_PORTAL_SETTINGRowDeleting As M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M095_RT_DEPARTMENT_PORTAL_SETTINGRowDeleted As M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM095_RT_DEPARTMENT_PORTAL_SETTINGRow(ByVal row As M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
            ' The row must have been created by this table, for example with
            ' NewM095_RT_DEPARTMENT_PORTAL_SETTINGRow, and its key columns must be filled before
            ' adding.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM095_RT_DEPARTMENT_PORTAL_SETTINGRow(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal GOODS_SALE_KBN As String, ByVal BLAND_ID As String, ByVal INQUIRY_ID As String, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String) As M095_RT_DEPARTMENT_PORTAL_SETTINGRow
            ' NewRow goes through NewRowFromBuilder, so the created row is already the typed class
            ' and the cast succeeds.
            Dim rowM095_RT_DEPARTMENT_PORTAL_SETTINGRow As M095_RT_DEPARTMENT_PORTAL_SETTINGRow = CType(Me.NewRow,M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
            ' The value order must match the column order in InitClass, since ItemArray assigns by
            ' position: RT_CD first, then DEPARTMENT_CD, GOODS_SALE_KBN, BLAND_ID, INQUIRY_ID,
            ' EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD.
            Dim columnValuesArray() As Object = New Object() {RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN, BLAND_ID, INQUIRY_ID, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
            ' EDIT_TIME is passed as a Date and cannot be DBNull here; to leave it null, build the
            ' row separately and call SetEDIT_TIMENull before adding it.
            rowM095_RT_DEPARTMENT_PORTAL_SETTINGRow.ItemArray = columnValuesArray
            ' Adding checks the constraints: a null key part, a GOODS_SALE_KBN longer than 2
            ' characters, or a key already present throws, and the row is not added.
            Me.Rows.Add(rowM095_RT_DEPARTMENT_PORTAL_SETTINGRow)
            Return rowM095_RT_DEPARTMENT_PORTAL_SETTINGRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDDEPARTMENT_CDGOODS_SALE_KBN(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal GOODS_SALE_KBN As String) As M095_RT_DEPARTMENT_PORTAL_SETTINGRow
            ' Rows.Find relies on the primary key from InitClass and returns Nothing when no row
            ' matches; for example ("A", "B", "01") finds the row with those three key values,
            ' with case ignored while CaseSensitive is False.
            Return CType(Me.Rows.Find(New Object() {RT_CD, DEPARTMENT_CD, GOODS_SALE_KBN}),M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows, so For Each over the table yields its rows; they come back as
            ' Object, or as typed rows when the loop variable is declared as the row type.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone creates a new instance through CreateInstance and copies the schema;
            ' InitVars then binds the clone's column fields.
            Dim cln As M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable = CType(MyBase.Clone,M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base class calls this whenever it needs a fresh table of the same type, such as
            ' in Clone.
            Return New M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Looks columns up by name and does not create them; a missing name leaves its field
            ' Nothing.
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnDEPARTMENT_CD = MyBase.Columns("DEPARTMENT_CD")
            Me.columnGOODS_SALE_KBN = MyBase.Columns("GOODS_SALE_KBN")
            Me.columnBLAND_ID = MyBase.Columns("BLAND_ID")
            Me.columnINQUIRY_ID = MyBase.Columns("INQUIRY_ID")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Creates the eight columns as elements in the order that
            ' AddM095_RT_DEPARTMENT_PORTAL_SETTINGRow and ItemArray rely on.
            Me.columnRT_CD = New System.Data.DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnDEPARTMENT_CD = New System.Data.DataColumn("DEPARTMENT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_CD)
            Me.columnGOODS_SALE_KBN = New System.Data.DataColumn("GOODS_SALE_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_SALE_KBN)
            Me.columnBLAND_ID = New System.Data.DataColumn("BLAND_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLAND_ID)
            Me.columnINQUIRY_ID = New System.Data.DataColumn("INQUIRY_ID", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINQUIRY_ID)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New System.Data.DataColumn("EDIT_RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            ' The final True makes this unique constraint the primary key over RT_CD,
            ' DEPARTMENT_CD and GOODS_SALE_KBN, which FindByRT_CDDEPARTMENT_CDGOODS_SALE_KBN
            ' needs; with CaseSensitive False, keys differing only by case, such as "ab" and "AB",
            ' count as duplicates.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnRT_CD, Me.columnDEPARTMENT_CD, Me.columnGOODS_SALE_KBN}, true))
            ' The three key columns reject DBNull; the remaining columns accept it and are read
            ' through the guarded row getters.
            Me.columnRT_CD.AllowDBNull = false
            Me.columnRT_CD.MaxLength = 20
            Me.columnDEPARTMENT_CD.AllowDBNull = false
            Me.columnDEPARTMENT_CD.MaxLength = 20
            Me.columnGOODS_SALE_KBN.AllowDBNull = false
            ' GOODS_SALE_KBN is limited to 2 characters, so "01" is accepted and "012" is
            ' rejected; RT_CD, DEPARTMENT_CD and the other string columns allow 20.
            Me.columnGOODS_SALE_KBN.MaxLength = 2
            Me.columnBLAND_ID.MaxLength = 20
            Me.columnINQUIRY_ID.MaxLength = 20
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM095_RT_DEPARTMENT_PORTAL_SETTINGRow() As M095_RT_DEPARTMENT_PORTAL_SETTINGRow
            ' Creates a detached typed row; it joins the table only after
            ' AddM095_RT_DEPARTMENT_PORTAL_SETTINGRow or Rows.Add.
            Return CType(Me.NewRow,M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' Every row the table creates, whether through NewRow, loading or merging, passes
            ' through here, which is what makes the casts to the typed row hold.
            Return New M095_RT_DEPARTMENT_PORTAL_SETTINGRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type the table holds, matching NewRowFromBuilder.
            Return GetType(M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers see the change before
            ' subscribers to the typed event.
            MyBase.OnRowChanged(e)
            RaiseEvent M095_RT_DEPARTMENT_PORTAL_SETTINGRowChanged(Me, New M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEvent(CType(e.Row,M095_RT_DEPARTMENT_PORTAL_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the change is committed; exceptions thrown by handlers propagate out
            ' of the base call and the RaiseEvent.
            MyBase.OnRowChanging(e)
            RaiseEvent M095_RT_DEPARTMENT_PORTAL_SETTINGRowChanging(Me, New M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEvent(CType(e.Row,M095_RT_DEPARTMENT_PORTAL_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' After deletion the row is still the typed object, but reading its current values
            ' fails until the change is accepted or rejected.
            MyBase.OnRowDeleted(e)
            RaiseEvent M095_RT_DEPARTMENT_PORTAL_SETTINGRowDeleted(Me, New M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEvent(CType(e.Row,M095_RT_DEPARTMENT_PORTAL_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' Raised before the row is marked deleted, while its values can still be read.
            MyBase.OnRowDeleting(e)
            RaiseEvent M095_RT_DEPARTMENT_PORTAL_SETTINGRowDeleting(Me, New M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEvent(CType(e.Row,M095_RT_DEPARTMENT_PORTAL_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM095_RT_DEPARTMENT_PORTAL_SETTINGRow(ByVal row As M095_RT_DEPARTMENT_PORTAL_SETTINGRow)
            ' Rows.Remove takes the row out of the table at once instead of marking it deleted, so
            ' no deletion is kept for a later update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Describes the table type for XML serialization: an inline schema followed by a
            ' diffgram, with fixed attributes that name the DataSet namespace and the table type.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet = New M095_RT_DEPARTMENT_PORTAL_SETTING_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first xs:any takes elements from the XML Schema namespace, zero or more times,
            ' so an inline schema may appear or be absent.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs stands for an unbounded count.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second xs:any requires exactly one element from the diffgram namespace, since
            ' MinOccurs is 1 and MaxOccurs keeps its default of 1.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The fixed namespace attribute comes from a new DataSet instance, so it matches the
            ' namespace set in the DataSet's InitClass.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Fixed attribute naming this table class, so readers of the schema can tell which
            ' typed table the element holds.
            attribute2.FixedValue = "M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema added to the set is the whole DataSet schema, not a table-only schema.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Uses the same duplicate check as GetTypedDataSetSchema: the set is searched for a
            ' byte-identical schema before adding.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' s2 is emptied for each candidate so bytes left by a longer earlier
                        ' schema do not affect the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only schemas of equal length go on to the byte-by-byte scan.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the end of s1 or at the first byte pair read that
                            ' differs.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' When the scan ends at the end of s1, the schema is treated as
                            ' already present and the type is returned without adding it.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both streams are closed in Finally, on the early return as well as on the
                    ' normal path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Adds the DataSet schema when the namespace is new or no existing schema matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M095_RT_DEPARTMENT_PORTAL_SETTINGRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table that gives each property its column object; it is set once in the
        ''' constructor.
        ''' </summary>
        Private tableM095_RT_DEPARTMENT_PORTAL_SETTING As M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            ' Rows are created only by the table through a DataRowBuilder, which is why this
            ' constructor is Friend.
            MyBase.New(rb)
            ' Me.Table is already the creating table here, and it is a typed table since only that
            ' table's NewRowFromBuilder calls this constructor.
            Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING = CType(Me.Table,M095_RT_DEPARTMENT_PORTAL_SETTINGDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                ' Key columns carry no DBNull guard because the table forbids DBNull for them once
                ' the row is added; on a detached row not yet filled, the cast can still throw.
                Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_CD() As String
            Get
                Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.DEPARTMENT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.DEPARTMENT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_SALE_KBN() As String
            Get
                Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.GOODS_SALE_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.GOODS_SALE_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLAND_ID() As String
            Get
                Try 
                    ' Casting DBNull to String throws InvalidCastException, which is caught and
                    ' rethrown as StrongTypingException with a message naming the column and
                    ' table; check IsBLAND_IDNull before reading.
                    Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.BLAND_IDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M095_RT_DEPARTMENT_PORTAL_SETTING' にある列 'BLAND_ID' の値は DBNull です。" _
                                , e)
                End Try
            End Get
            Set
                ' Assigning a string longer than 20 characters is rejected by the column's
                ' MaxLength; assign DBNull through SetBLAND_IDNull instead.
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.BLAND_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INQUIRY_ID() As String
            Get
                Try 
                    ' Same guard as BLAND_ID: a DBNull value surfaces as StrongTypingException, so
                    ' test IsINQUIRY_IDNull first.
                    Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.INQUIRY_IDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M095_RT_DEPARTMENT_PORTAL_SETTING' にある列 'INQUIRY_ID' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.INQUIRY_IDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' Date is a value type, so a DBNull here cannot come back as Nothing; the cast
                    ' fails and the getter throws StrongTypingException.
                    Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M095_RT_DEPARTMENT_PORTAL_SETTING' にある列 'EDIT_TIME' の値は DBNull で" & _
                            "す。", e)
                End Try
            End Get
            Set
                ' Assigning a Date never stores DBNull; use SetEDIT_TIMENull to clear the value.
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    ' Guarded like the other nullable columns; check IsEDIT_RT_CDNull before
                    ' reading.
                    Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_RT_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M095_RT_DEPARTMENT_PORTAL_SETTING' にある列 'EDIT_RT_CD' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    ' Guarded like the other nullable columns; check IsEDIT_EMP_CDNull before
                    ' reading.
                    Return CType(Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_EMP_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M095_RT_DEPARTMENT_PORTAL_SETTING' にある列 'EDIT_EMP_CD' の値は DBNull " & _
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBLAND_IDNull() As Boolean
            ' IsNull compares with the row's current version, which is the value the getter would
            ' read.
            Return Me.IsNull(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.BLAND_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBLAND_IDNull()
            ' DBNull is the only way to mark the value missing; assigning Nothing through the
            ' property setter is not the same call.
            Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.BLAND_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINQUIRY_IDNull() As Boolean
            ' Returns True when INQUIRY_ID holds DBNull, which is when its getter would throw.
            Return Me.IsNull(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.INQUIRY_IDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINQUIRY_IDNull()
            Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.INQUIRY_IDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' The only path to clearing EDIT_TIME, because its property takes a non-nullable Date.
            Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            ' Returns True when EDIT_EMP_CD holds DBNull, which is when its getter would throw.
            Return Me.IsNull(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM095_RT_DEPARTMENT_PORTAL_SETTING.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M095_RT_DEPARTMENT_PORTAL_SETTINGRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' Row and action are captured at construction and exposed read-only, so handlers cannot
        ''' replace them.
        ''' </summary>
        Private eventRow As M095_RT_DEPARTMENT_PORTAL_SETTINGRow
        
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M095_RT_DEPARTMENT_PORTAL_SETTINGRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            ' The row is the same typed row object held by the table, not a copy, so changes made
            ' through it affect the table.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M095_RT_DEPARTMENT_PORTAL_SETTINGRow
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
