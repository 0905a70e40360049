' Provides a DataSet subclass that carries one strongly typed table of eleven columns, along with
' its typed row and row-event classes, so callers read and write fields as String or Date instead
' of indexing by column name. Construction runs InitClass, which builds the table, its columns and
' a five-column primary key. The deserialization constructor and ReadXmlSerializable instead
' rebuild that table from a schema carried with the data and merge the data in. The dataset, the
' table and each row keep cached references (the table field, the column fields and the owning
' table), and InitVars must refresh them whenever the table set is rebuilt, cloned or
' deserialized. Two shared schema-provider functions let XmlSerializer describe these types while
' adding the dataset schema to a schema set only once.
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
''' The schema-provider attribute makes XmlSerializer call GetTypedDataSetSchema for this type's
''' schema instead of reflecting over its members. The root attribute fixes the element name used
''' when the dataset is the root of a serialized document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M060_RT_TICKET_REGULATION_SETTING_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true)>  _
Public Class M060_RT_TICKET_REGULATION_SETTING_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the one typed table; InitVars refreshes it after the table set changes,
    ''' and it is Nothing when no table of the expected name is present.
    ''' </summary>
    Private tableM060_RT_TICKET_REGULATION_SETTING As M060_RT_TICKET_REGULATION_SETTINGDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. IncludeSchema makes serialized
    ''' output carry the schema, which the deserialization paths below use to recreate the typed
    ''' table.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset with the typed table already in place. BeginInit and EndInit bracket
    ''' InitClass so the table and its constraint are set up as one initialization. The change
    ''' handlers are attached only afterwards, so adding the table inside InitClass never reaches
    ''' SchemaChanged.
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
    ''' Restores the dataset from runtime serialization. Passing false to the base constructor keeps
    ''' the base from building the schema itself, because this constructor chooses between the
    ''' binary path and the schema-string path below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In binary form the base has already restored the tables. InitVars(false) only rebinds
        ' the table field, because the typed table's own deserialization constructor rebinds its
        ' columns.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the key "XmlSchema". It must be applied before
        ' GetSerializationData loads rows, since rows need their columns to exist.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' With an embedded schema, the schema is first read into a scratch DataSet. The typed
        ' table is created from it with only its name and table-level settings. Merge with
        ' MissingSchemaAction.Add then copies the columns and constraints into that typed table,
        ' and InitVars rebinds every cached reference. If the schema has no table of the expected
        ' name, none is added and the table field ends up Nothing.
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M060_RT_TICKET_REGULATION_SETTING")) Is Nothing) Then
                MyBase.Tables.Add(New M060_RT_TICKET_REGULATION_SETTINGDataTable(ds.Tables("M060_RT_TICKET_REGULATION_SETTING")))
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
            ' Without an embedded schema, the schema string is applied directly to this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only now, after the columns exist; reversing these steps would leave
        ' rows with no columns to fill.
        Me.GetSerializationData(info, context)
        ' Attached after every rebuild step, so later removals of tables or relations reset the
        ' cached table field through SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns Nothing after that table has been removed, or
    ''' when a loaded schema lacked it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M060_RT_TICKET_REGULATION_SETTING() As M060_RT_TICKET_REGULATION_SETTINGDataTable
        Get
            Return Me.tableM060_RT_TICKET_REGULATION_SETTING
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the choice is kept in a field that Clone copies. Setting ExcludeSchema makes
    ''' serialized output omit the schema, so whoever reads it must already hold this type's schema.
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
    ''' Shadows the base Tables only to hide it from designer serialization. It returns the same
    ''' collection, so adding or removing through it still raises the events SchemaChanged listens
    ''' to.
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
    ''' Same as Tables, for relations; this dataset defines no relations itself.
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
    ''' Called by the base DataSet when it needs the derived schema rebuilt. It repeats the
    ''' InitClass setup under BeginInit and EndInit without attaching the change handlers again.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Copies the schema only, not the rows. The base copy is of this same type, so the cast holds.
    ''' InitVars then points the clone's cached table and column fields at its own objects. The
    ''' schema mode is copied because it lives in this class's own field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As M060_RT_TICKET_REGULATION_SETTING_DataSet = CType(MyBase.Clone,M060_RT_TICKET_REGULATION_SETTING_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false keeps designer serialization from writing Tables and Relations as separate
    ''' content, since the typed constructor recreates them.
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
    ''' XML read path used when XmlSerializer fills this dataset. With an embedded schema, Reset
    ''' first drops the existing table and settings, so the incoming schema replaces them instead of
    ''' adding to them. The same steps as the deserialization constructor then rebuild the typed
    ''' table with its data: read into a scratch DataSet, wrap the table, and Merge.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M060_RT_TICKET_REGULATION_SETTING")) Is Nothing) Then
                MyBase.Tables.Add(New M060_RT_TICKET_REGULATION_SETTINGDataTable(ds.Tables("M060_RT_TICKET_REGULATION_SETTING")))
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
            ' Without a schema in the stream, the reader is loaded against the existing typed
            ' columns, and InitVars then refreshes the cached references.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset's XSD as an XmlSchema object by writing it to memory and parsing it
    ''' back; both shared schema providers use it. Passing Nothing as the encoding lets the writer
    ''' use its default.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds so parsing starts at the first byte written; without this the reader would start
        ' at the end and find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Shorthand that also rebinds the table's column fields.
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' When initTable is false, only the dataset's table field is rebound. The binary
    ''' deserialization path uses this, because there the table's own deserialization constructor
    ''' rebinds its columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name and gives Nothing when it is absent. A table of that name
        ' that is not the typed class makes the cast throw InvalidCastException.
        Me.tableM060_RT_TICKET_REGULATION_SETTING = CType(MyBase.Tables("M060_RT_TICKET_REGULATION_SETTING"),M060_RT_TICKET_REGULATION_SETTINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM060_RT_TICKET_REGULATION_SETTING) Is Nothing) Then
                Me.tableM060_RT_TICKET_REGULATION_SETTING.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Names the dataset, sets its namespace and schema mode, turns on constraint checking and adds
    ''' a freshly built typed table. With EnforceConstraints true, the table's primary key and
    ''' non-null columns are checked as rows are added or changed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M060_RT_TICKET_REGULATION_SETTING_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M060_RT_TICKET_REGULATION_SETTING_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        Me.tableM060_RT_TICKET_REGULATION_SETTING = New M060_RT_TICKET_REGULATION_SETTINGDataTable()
        MyBase.Tables.Add(Me.tableM060_RT_TICKET_REGULATION_SETTING)
    End Sub
    
    ''' <summary>
    ''' Returning false tells designer serialization not to write the table property, since the
    ''' constructor recreates it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM060_RT_TICKET_REGULATION_SETTING() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reacts only to removals. After a table is removed, InitVars sets the cached table field to
    ''' Nothing, so the property stops returning a table no longer in the dataset. Additions are not
    ''' handled, so a table added later under the same name is not picked up until InitVars runs
    ''' from elsewhere.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named on the class attribute. It returns a complex type whose content is any
    ''' element in the dataset's namespace. It also adds the dataset's full XSD to the given set,
    ''' unless a schema for that namespace is already there with the same bytes, so repeated calls
    ''' on one set do not register it twice.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to read its namespace and schema.
        Dim ds As M060_RT_TICKET_REGULATION_SETTING_DataSet = New M060_RT_TICKET_REGULATION_SETTING_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Only schemas already registered under the same target namespace are candidates for the
        ' comparison.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this dataset's schema bytes and is written once; s2 is emptied and
                ' rewritten for each candidate.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of unequal length cannot match, so the byte scan runs only when the
                    ' lengths agree.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances both streams while their bytes agree. It stops at the end of s1
                        ' when everything matched, or just past the first differing byte. For two
                        ' 100-byte schemas that differ at offset 40, the loop stops with
                        ' s1.Position at 41, so no match is recorded and the next candidate is
                        ' tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as identical, so the type is returned
                        ' without adding the schema again.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both streams on every exit, including the early Return from
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No candidate compared equal, so this dataset's schema is added alongside whatever the
        ' set already held.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the four typed row events. The argument carries the typed row and the
    ''' DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M060_RT_TICKET_REGULATION_SETTINGRowChangeEventHandler(ByVal sender As Object, ByVal e As M060_RT_TICKET_REGULATION_SETTINGRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M060_RT_TICKET_REGULATION_SETTINGDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references, filled by InitClass on construction and by InitVars after
        ''' cloning or deserialization. The typed row properties index through them, so a field left
        ''' Nothing breaks the matching accessor.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnCOMMON_SUP_CD As DataColumn
        
        Private columnCARRIER_CD As DataColumn
        
        Private columnFARE_TYPE As DataColumn
        
        Private columnCLASS_KBN As DataColumn
        
        Private columnTITLE As DataColumn
        
        Private columnREMARKS As DataColumn
        
        Private columnADD_REPLACE_KBN As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_RT_CD As DataColumn
        
        Private columnEDIT_EMP_CD As DataColumn
        
        ''' <summary>
        ''' Creates the empty table with its eleven columns and key. The name set here is the one
        ''' the dataset's InitVars looks up.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M060_RT_TICKET_REGULATION_SETTING"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Used when rebuilding from a scratch DataSet: it copies only the name and table-level
        ''' settings, not columns or rows, which Merge then supplies. Case sensitivity, locale and
        ''' namespace are copied only where they differ from the source's own dataset; otherwise the
        ''' table follows the dataset it joins. The source table must belong to a DataSet, since its
        ''' DataSet is read without a check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, that is, by culture name.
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
        ''' The base restores the columns and rows. InitVars then rebinds the column fields, which
        ''' that restore does not set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached references, which are Nothing until InitClass or
        ''' InitVars has run.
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
        Public ReadOnly Property COMMON_SUP_CDColumn() As DataColumn
            Get
                Return Me.columnCOMMON_SUP_CD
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
        Public ReadOnly Property FARE_TYPEColumn() As DataColumn
            Get
                Return Me.columnFARE_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CLASS_KBNColumn() As DataColumn
            Get
                Return Me.columnCLASS_KBN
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
        Public ReadOnly Property REMARKSColumn() As DataColumn
            Get
                Return Me.columnREMARKS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADD_REPLACE_KBNColumn() As DataColumn
            Get
                Return Me.columnADD_REPLACE_KBN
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
        
        ''' <summary>
        ''' Counts every row in Rows, which includes rows marked Deleted until their changes are
        ''' accepted.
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
        ''' Indexes Rows by position, so an out-of-range index throws from the row collection. The
        ''' cast succeeds for rows made by this table's NewRow, which NewRowFromBuilder makes typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M060_RT_TICKET_REGULATION_SETTINGRow
            Get
                Return CType(Me.Rows(index),M060_RT_TICKET_REGULATION_SETTINGRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by the OnRow overrides below, each after the base handlers, with the row already
        ''' cast to the typed class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M060_RT_TICKET_REGULATION_SETTINGRowChanging As M060_RT_TICKET_REGULATION_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M060_RT_TICKET_REGULATION_SETTINGRowChanged As M060_RT_TICKET_REGULATION_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M060_RT_TICKET_REGULATION_SETTINGRowDeleting As M060_RT_TICKET_REGULATION_SETTINGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M060_RT_TICKET_REGULATION_SETTINGRowDeleted As M060_RT_TICKET_REGULATION_SETTINGRowChangeEventHandler
        
        ''' <summary>
        ''' The row must be a detached row created by this table. Adding it checks the primary key
        ''' and the non-null columns while constraints are enforced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM060_RT_TICKET_REGULATION_SETTINGRow(ByVal row As M060_RT_TICKET_REGULATION_SETTINGRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one call. The array order must match the column order fixed in
        ''' InitClass: EDIT_TIME sits at index 8 because it is the ninth column added, so the Date
        ''' argument lands in the DateTime column. A duplicate of five key values already present
        ''' fails on Add. A value longer than its column's MaxLength is rejected when the values are
        ''' assigned; for example, a three-character CARRIER_CD fails against a limit of 2.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM060_RT_TICKET_REGULATION_SETTINGRow(ByVal RT_CD As String, ByVal COMMON_SUP_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String, ByVal TITLE As String, ByVal REMARKS As String, ByVal ADD_REPLACE_KBN As String, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String) As M060_RT_TICKET_REGULATION_SETTINGRow
            Dim rowM060_RT_TICKET_REGULATION_SETTINGRow As M060_RT_TICKET_REGULATION_SETTINGRow = CType(Me.NewRow,M060_RT_TICKET_REGULATION_SETTINGRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, COMMON_SUP_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, TITLE, REMARKS, ADD_REPLACE_KBN, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
            rowM060_RT_TICKET_REGULATION_SETTINGRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowM060_RT_TICKET_REGULATION_SETTINGRow)
            Return rowM060_RT_TICKET_REGULATION_SETTINGRow
        End Function
        
        ''' <summary>
        ''' Searches by the primary key set in InitClass, so the values must be given in key order:
        ''' RT_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, TITLE. COMMON_SUP_CD is not part of the key.
        ''' Returns Nothing when no row matches.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDCARRIER_CDFARE_TYPECLASS_KBNTITLE(ByVal RT_CD As String, ByVal CARRIER_CD As String, ByVal FARE_TYPE As String, ByVal CLASS_KBN As String, ByVal TITLE As String) As M060_RT_TICKET_REGULATION_SETTINGRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, CARRIER_CD, FARE_TYPE, CLASS_KBN, TITLE}),M060_RT_TICKET_REGULATION_SETTINGRow)
        End Function
        
        ''' <summary>
        ''' Enumerates the untyped Rows collection, so items come back as Object and need a cast to
        ''' the typed row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' Copies structure, not rows. InitVars rebinds the clone's column fields so they refer to
        ''' the clone's own columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As M060_RT_TICKET_REGULATION_SETTINGDataTable = CType(MyBase.Clone,M060_RT_TICKET_REGULATION_SETTINGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base create this typed class whenever it needs a new empty instance, as when
        ''' cloning.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New M060_RT_TICKET_REGULATION_SETTINGDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name; a name missing from the current schema leaves its
        ''' field Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
            Me.columnFARE_TYPE = MyBase.Columns("FARE_TYPE")
            Me.columnCLASS_KBN = MyBase.Columns("CLASS_KBN")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnREMARKS = MyBase.Columns("REMARKS")
            Me.columnADD_REPLACE_KBN = MyBase.Columns("ADD_REPLACE_KBN")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
        End Sub
        
        ''' <summary>
        ''' Builds the columns in a fixed order, which is the index order that
        ''' AddM060_RT_TICKET_REGULATION_SETTINGRow's value array follows. It then applies the key
        ''' and the column limits.
        ''' </summary>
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
            Me.columnTITLE = New DataColumn("TITLE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnREMARKS = New DataColumn("REMARKS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREMARKS)
            Me.columnADD_REPLACE_KBN = New DataColumn("ADD_REPLACE_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADD_REPLACE_KBN)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New DataColumn("EDIT_RT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New DataColumn("EDIT_EMP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            ' The final true makes this constraint the table's primary key over the five columns.
            ' That enforces their uniqueness and lets FindByRT_CDCARRIER_CDFARE_TYPECLASS_KBNTITLE
            ' search by them.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnCARRIER_CD, Me.columnFARE_TYPE, Me.columnCLASS_KBN, Me.columnTITLE}, true))
            ' Key columns reject DBNull. The other six columns allow it and have matching
            ' null-test and null-set methods on the row.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength bounds the string length of each column; assigning a longer string throws.
            Me.columnRT_CD.MaxLength = 20
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnCARRIER_CD.AllowDBNull = false
            Me.columnCARRIER_CD.MaxLength = 2
            Me.columnFARE_TYPE.AllowDBNull = false
            Me.columnFARE_TYPE.MaxLength = 2
            Me.columnCLASS_KBN.AllowDBNull = false
            Me.columnCLASS_KBN.MaxLength = 1
            Me.columnTITLE.AllowDBNull = false
            Me.columnTITLE.MaxLength = 200
            ' Integer.MaxValue leaves REMARKS effectively unbounded. EDIT_TIME has no limit
            ' because it holds DateTime.
            Me.columnREMARKS.MaxLength = 2147483647
            Me.columnADD_REPLACE_KBN.MaxLength = 2
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' The new row stays detached until it is passed to
        ''' AddM060_RT_TICKET_REGULATION_SETTINGRow, and its columns start as DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM060_RT_TICKET_REGULATION_SETTINGRow() As M060_RT_TICKET_REGULATION_SETTINGRow
            Return CType(Me.NewRow,M060_RT_TICKET_REGULATION_SETTINGRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow produce the typed row class, which the casts in this table and in the row
        ''' constructor depend on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M060_RT_TICKET_REGULATION_SETTINGRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base, which uses it when creating arrays of rows.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M060_RT_TICKET_REGULATION_SETTINGRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so its RowChanged subscribers hear of the change before the typed
        ''' event is raised.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M060_RT_TICKET_REGULATION_SETTINGRowChanged(Me, New M060_RT_TICKET_REGULATION_SETTINGRowChangeEvent(CType(e.Row,M060_RT_TICKET_REGULATION_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M060_RT_TICKET_REGULATION_SETTINGRowChanging(Me, New M060_RT_TICKET_REGULATION_SETTINGRowChangeEvent(CType(e.Row,M060_RT_TICKET_REGULATION_SETTINGRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised after deletion with the deleted row, whose current values the typed getters can
        ''' no longer read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M060_RT_TICKET_REGULATION_SETTINGRowDeleted(Me, New M060_RT_TICKET_REGULATION_SETTINGRowChangeEvent(CType(e.Row,M060_RT_TICKET_REGULATION_SETTINGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M060_RT_TICKET_REGULATION_SETTINGRowDeleting(Me, New M060_RT_TICKET_REGULATION_SETTINGRowChangeEvent(CType(e.Row,M060_RT_TICKET_REGULATION_SETTINGRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Removes the row from the collection at once instead of marking it Deleted, so no pending
        ''' deletion is left in the table's changes.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM060_RT_TICKET_REGULATION_SETTINGRow(ByVal row As M060_RT_TICKET_REGULATION_SETTINGRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider named on the table class. The type it returns is a sequence of any
        ''' number of elements from the XML Schema namespace, followed by exactly one element from
        ''' the diffgram namespace, both validated laxly. Fixed attributes name the dataset
        ''' namespace and the table's class. It then adds the dataset schema to the set the same way
        ''' GetTypedDataSetSchema does.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M060_RT_TICKET_REGULATION_SETTING_DataSet = New M060_RT_TICKET_REGULATION_SETTING_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue stands for an unbounded maximum number of occurrences.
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
            attribute2.FixedValue = "M060_RT_TICKET_REGULATION_SETTINGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same byte-for-byte check as in GetTypedDataSetSchema: when a registered schema for
            ' the namespace compares equal, nothing is added.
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
    Public Class M060_RT_TICKET_REGULATION_SETTINGRow
        Inherits DataRow
        
        ''' <summary>
        ''' Owning typed table, captured once when the row is built; every property reaches its
        ''' column through it.
        ''' </summary>
        Private tableM060_RT_TICKET_REGULATION_SETTING As M060_RT_TICKET_REGULATION_SETTINGDataTable
        
        ''' <summary>
        ''' Rows come from the typed table's NewRowFromBuilder, so Me.Table is already that typed
        ''' class and the cast succeeds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM060_RT_TICKET_REGULATION_SETTING = CType(Me.Table,M060_RT_TICKET_REGULATION_SETTINGDataTable)
        End Sub
        
        ''' <summary>
        ''' Key columns such as this one have no DBNull handling in the getter, since the table
        ''' rejects DBNull for them once a row is added. Reading a detached row before the value is
        ''' set fails the cast instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column: reading DBNull makes the cast throw InvalidCastException. That is
        ''' rethrown as StrongTypingException, with a message naming the table and column and the
        ''' original exception kept as the inner one. Call IsCOMMON_SUP_CDNull first to avoid it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.COMMON_SUP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M060_RT_TICKET_REGULATION_SETTING' にある列 'COMMON_SUP_CD' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                ' Use SetCOMMON_SUP_CDNull to store DBNull. Strings over 20 characters are
                ' rejected by the column's MaxLength.
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the key and limited to 2 characters by its column; assigning "ABC", for example,
        ''' is rejected.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_CD() As String
            Get
                Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.CARRIER_CDColumn),String)
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.CARRIER_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the key and limited to 2 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FARE_TYPE() As String
            Get
                Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.FARE_TYPEColumn),String)
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.FARE_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the key and limited to a single character.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CLASS_KBN() As String
            Get
                Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.CLASS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.CLASS_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Part of the key and up to 200 characters. Changing it on a row already in the table is
        ''' checked against the primary key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TITLE() As String
            Get
                Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.TITLEColumn),String)
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.TITLEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException handling as COMMON_SUP_CD, with no practical length
        ''' limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REMARKS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.REMARKSColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M060_RT_TICKET_REGULATION_SETTING' にある列 'REMARKS' の値は DBNull"& _ 
                            " です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.REMARKSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling, up to 2 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADD_REPLACE_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.ADD_REPLACE_KBNColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M060_RT_TICKET_REGULATION_SETTING' にある列 'ADD_REPLACE_KBN' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.ADD_REPLACE_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unboxes the stored DateTime. DBNull fails the Date cast and surfaces as
        ''' StrongTypingException, so check IsEDIT_TIMENull first.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M060_RT_TICKET_REGULATION_SETTING' にある列 'EDIT_TIME' の値は DBNul"& _ 
                            "l です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling, up to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_RT_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M060_RT_TICKET_REGULATION_SETTING' にある列 'EDIT_RT_CD' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling, up to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M060_RT_TICKET_REGULATION_SETTING' にある列 'EDIT_EMP_CD' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each null-test and null-set pair exists only for the nullable columns. IsNull reports
        ''' whether the current value is DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMMON_SUP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM060_RT_TICKET_REGULATION_SETTING.COMMON_SUP_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull so the column reads as null; the typed getter then throws until a value is
        ''' set again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMMON_SUP_CDNull()
            Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.COMMON_SUP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREMARKSNull() As Boolean
            Return Me.IsNull(Me.tableM060_RT_TICKET_REGULATION_SETTING.REMARKSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREMARKSNull()
            Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.REMARKSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADD_REPLACE_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM060_RT_TICKET_REGULATION_SETTING.ADD_REPLACE_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADD_REPLACE_KBNNull()
            Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.ADD_REPLACE_KBNColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard to call before reading EDIT_TIME, whose Date getter cannot return DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM060_RT_TICKET_REGULATION_SETTING.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M060_RT_TICKET_REGULATION_SETTINGRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row and action captured when the table raises one of its typed events; both are exposed
        ''' read-only.
        ''' </summary>
        Private eventRow As M060_RT_TICKET_REGULATION_SETTINGRow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M060_RT_TICKET_REGULATION_SETTINGRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M060_RT_TICKET_REGULATION_SETTINGRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Tells handlers which change raised the event, such as Add, Change or Delete.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
