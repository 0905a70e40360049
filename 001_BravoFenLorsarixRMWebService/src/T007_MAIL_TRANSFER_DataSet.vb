' Holds records of one table, T007_MAIL_TRANSFER, in memory, with typed access to its nine
' columns, keyed by the pair (RT_CD, SEQ). The outer DataSet owns a single
' T007_MAIL_TRANSFERDataTable. That table builds every row as a T007_MAIL_TRANSFERRow through
' NewRowFromBuilder and republishes the base row events as typed events carrying
' T007_MAIL_TRANSFERRowChangeEvent. The typed table field on the DataSet and the column fields on
' the table are only cached references into the base Tables and Columns collections. InitVars must
' rebind them after anything that rebuilds those collections: deserialization, Clone, XML reads,
' or removal of a table. The two Shared schema-provider functions give XmlSerializer a type
' description and add this DataSet's schema to the caller's XmlSchemaSet unless a byte-identical
' copy is already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("T007_MAIL_TRANSFER_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class T007_MAIL_TRANSFER_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it, and InitVars re-reads it by
    ''' name from MyBase.Tables. It is Nothing when a deserialized schema contained no table of that
    ''' name.
    ''' </summary>
    Private tableT007_MAIL_TRANSFER As T007_MAIL_TRANSFERDataTable
    
    ''' <summary>
    ''' Backing value for the overridden SchemaSerializationMode. It starts as IncludeSchema;
    ''' InitClass sets it again, and Clone copies it because it is not part of the schema.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty DataSet with the table and its constraints. InitClass runs inside
    ''' BeginInit/EndInit, and the collection-change handlers are attached only afterwards, so
    ''' adding the table during InitClass never reaches SchemaChanged.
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
    ''' Deserialization constructor with three paths. In the binary form the base has already
    ''' restored the tables. In the XML form the schema string is rebuilt either through a scratch
    ''' DataSet (IncludeSchema) or read straight into this instance (ExcludeSchema). In every path
    ''' the row data is loaded only after the schema exists.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False asks the base constructor not to build the schema itself, because the
        ' branches below do that work.
        MyBase.New(info, context, false)
        ' In the binary form the table is already typed and restored, so only the DataSet's table
        ' field is rebound. InitVars(False) skips the table's own InitVars because the table's
        ' serialization constructor already calls it.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML form stores the schema text under the "XmlSchema" key. Both branches below parse
        ' it from this string.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the schema is parsed into a plain DataSet first so that the named
        ' table can be rewrapped in the typed table class before anything is merged into this
        ' instance.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("T007_MAIL_TRANSFER")) Is Nothing) Then
                ' The typed constructor copies only the table name and table-level settings, not
                ' columns. The columns arrive through the Merge below.
                MyBase.Tables.Add(New T007_MAIL_TRANSFERDataTable(ds.Tables("T007_MAIL_TRANSFER")))
            End If
            ' The DataSet-level properties are copied by hand from the scratch DataSet, because
            ' Merge carries only tables, rows and relations.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add fills the empty typed
            ' table with the columns and constraints from the scratch schema.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' The column fields are rebound only now, because before the Merge the typed table had
            ' no columns to look up.
            Me.InitVars
        Else
            ' With ExcludeSchema, the schema text is read directly into this instance.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored after the schema is in place; reading it earlier would have no
        ' columns to land in.
        Me.GetSerializationData(info, context)
        ' Hooked last so that the tables added above do not trigger SchemaChanged. From here on,
        ' removing a table rebinds the cached field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the table. Not browsable and persisted by content, so a designer serializes
    ''' the table's contents, not the reference.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property T007_MAIL_TRANSFER() As T007_MAIL_TRANSFERDataTable
        Get
            ' This can return Nothing after a deserialization whose schema lacked
            ' T007_MAIL_TRANSFER.
            Return Me.tableT007_MAIL_TRANSFER
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so that the mode chosen for this instance is what the base reads when it
    ''' serializes. Setting ExcludeSchema makes both deserialization paths read data into the
    ''' existing structure.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadows the base property only to hide it from designer serialization; it returns the same
    ''' collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Hidden from designer serialization like Tables. This DataSet defines no relations of its
    ''' own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' The base class calls this to re-establish the typed structure. It repeats the constructor's
    ''' schema setup inside BeginInit/EndInit but attaches no change handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema into a new instance of this type, but the clone's cached
    ''' fields must be rebound to the clone's own table and columns. Otherwise they would be missing
    ''' or stale.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As T007_MAIL_TRANSFER_DataSet = CType(MyBase.Clone,T007_MAIL_TRANSFER_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps code serialization from writing the Tables collection, which InitClass
    ''' rebuilds anyway.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for relations.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads this DataSet back from XML in place. With an embedded schema it discards the current
    ''' structure and rebuilds the typed table from a scratch DataSet. Otherwise it reads into the
    ''' table InitClass already built. Both paths end with InitVars so the cached fields match the
    ''' new collections.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the table created by InitClass, so the Add below does not fail on a
            ' duplicate table name.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' The scratch DataSet takes both the schema and the rows from the reader. The Merge
            ' below moves them into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("T007_MAIL_TRANSFER")) Is Nothing) Then
                MyBase.Tables.Add(New T007_MAIL_TRANSFERDataTable(ds.Tables("T007_MAIL_TRANSFER")))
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
            ' Without an embedded schema, rows are read into the existing typed table. InitVars
            ' then rebinds the fields in case the read added columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Turns the DataSet's XML schema into an XmlSchema object by writing it to memory and parsing
    ''' it back. Both schema-provider functions call this.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; without this the reader would start at the end of the written schema
        ' and find nothing to parse.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Shorthand that also rebinds the table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Re-reads the table by name. If no table has that name the field becomes Nothing. If the
    ''' table is a plain DataTable rather than the typed class, the cast throws
    ''' InvalidCastException. initTable False skips the column rebind for callers whose table has
    ''' already done it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableT007_MAIL_TRANSFER = CType(MyBase.Tables("T007_MAIL_TRANSFER"),T007_MAIL_TRANSFERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableT007_MAIL_TRANSFER) Is Nothing) Then
                Me.tableT007_MAIL_TRANSFER.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the DataSet name, namespace and constraint enforcement, then creates and registers the
    ''' only table. EnforceConstraints True is what makes the table's (RT_CD, SEQ) key reject
    ''' duplicates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "T007_MAIL_TRANSFER_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/T007_MAIL_TRANSFER_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableT007_MAIL_TRANSFER = New T007_MAIL_TRANSFERDataTable()
        MyBase.Tables.Add(Me.tableT007_MAIL_TRANSFER)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the typed table property out of designer code serialization.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeT007_MAIL_TRANSFER() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals trigger a rebind, so a removed table leaves the field Nothing instead of a
    ''' detached table. Adding a table does not rebind; the code paths that add one call InitVars
    ''' themselves.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute. It returns a complex type holding one xs:any
    ''' in this DataSet's namespace. It adds the DataSet's schema to xs unless a byte-identical
    ''' schema already exists there under the same target namespace.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As T007_MAIL_TRANSFER_DataSet = New T007_MAIL_TRANSFER_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The DataSet's schema is serialized once to s1. Each candidate schema is
                ' serialized into s2 for comparison.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' Truncating s2 before each write ensures it holds only the current candidate,
                    ' not leftovers from a longer earlier one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Streams of different lengths cannot match, so they skip the byte loop. For
                    ' example, s1 at 900 bytes and s2 at 880 bytes moves straight on to the next
                    ' schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams advance one byte per pass. For example, with two 900-byte
                        ' schemas that differ at byte 10, the loop stops with s1.Position at 11,
                        ' not 900, so this candidate is not a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means the schemas compared equal, so the existing
                        ' schema is reused and nothing is added to xs.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both streams even when the early Return above is taken.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for this namespace or none of them matched, so the
        ' DataSet's schema is registered now.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events; the event argument carries the typed
    ''' row and the DataRowAction.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub T007_MAIL_TRANSFERRowChangeEventHandler(ByVal sender As Object, ByVal e As T007_MAIL_TRANSFERRowChangeEvent)
    
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class T007_MAIL_TRANSFERDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field is set in InitClass when the table is built, and again by InitVars
        ''' after cloning or deserialization. The row properties read columns only through these
        ''' fields.
        ''' </summary>
        Private columnRT_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' SEQ and RT_CD together form the table's primary key; see the UniqueConstraint in
        ''' InitClass.
        ''' </summary>
        Private columnSEQ As System.Data.DataColumn
        
        Private columnRES_NO As System.Data.DataColumn
        
        Private columnMAIL_KBN As System.Data.DataColumn
        
        Private columnE_MAIL As System.Data.DataColumn
        
        Private columnUSECASE_XML As System.Data.DataColumn
        
        Private columnSEND_END_FLG As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' Builds a stand-alone table with all nine columns and the key. The name is set first so
        ''' it is in place before InitClass adds columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "T007_MAIL_TRANSFER"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table read from a schema. It copies case sensitivity, locale and namespace only
        ''' where they differ from the source DataSet's, so values that were inherited stay
        ''' inherited. Columns and rows are not copied here. The source table must belong to a
        ''' DataSet, because table.DataSet is dereferenced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their names, not by object identity.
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
        ''' The base constructor restores columns and rows from the serialized data; InitVars then
        ''' points the cached column fields at them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column; it is Nothing until InitClass or InitVars has run. The row
        ''' accessors depend on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        ''' <summary>
        ''' Integer column; its values combine with RT_CD to identify a row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        ''' <summary>
        ''' Optional string column, up to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RES_NOColumn() As System.Data.DataColumn
            Get
                Return Me.columnRES_NO
            End Get
        End Property
        
        ''' <summary>
        ''' Optional string column, up to 3 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MAIL_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnMAIL_KBN
            End Get
        End Property
        
        ''' <summary>
        ''' Optional string column, up to 200 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property E_MAILColumn() As System.Data.DataColumn
            Get
                Return Me.columnE_MAIL
            End Get
        End Property
        
        ''' <summary>
        ''' Optional string column with a far larger MaxLength than the others.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USECASE_XMLColumn() As System.Data.DataColumn
            Get
                Return Me.columnUSECASE_XML
            End Get
        End Property
        
        ''' <summary>
        ''' Optional Boolean column; the row getter fails on DBNull instead of returning False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEND_END_FLGColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEND_END_FLG
            End Get
        End Property
        
        ''' <summary>
        ''' Optional Date column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        ''' <summary>
        ''' Optional string column, up to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_MGR_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        ''' <summary>
        ''' Mirrors Rows.Count. This includes rows marked Deleted until AcceptChanges removes them.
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
        ''' The cast always holds for rows of this table, because NewRowFromBuilder makes every row
        ''' typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As T007_MAIL_TRANSFERRow
            Get
                Return CType(Me.Rows(index),T007_MAIL_TRANSFERRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised after the base RowChanging event, and only when a handler is attached.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T007_MAIL_TRANSFERRowChanging As T007_MAIL_TRANSFERRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the base RowChanged event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T007_MAIL_TRANSFERRowChanged As T007_MAIL_TRANSFERRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the base RowDeleting event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T007_MAIL_TRANSFERRowDeleting As T007_MAIL_TRANSFERRowChangeEventHandler
        
        ''' <summary>
        ''' Raised after the base RowDeleted event.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event T007_MAIL_TRANSFERRowDeleted As T007_MAIL_TRANSFERRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewT007_MAIL_TRANSFERRow. The base collection rejects a row
        ''' that belongs to another table or is already attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddT007_MAIL_TRANSFERRow(ByVal row As T007_MAIL_TRANSFERRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Builds and adds a row in one call. The array order must follow the column order in
        ''' InitClass. A duplicate key fails in Rows.Add and the row is not added. For example, a
        ''' second call with RT_CD "A" and SEQ 1 after one with the same pair raises a
        ''' ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddT007_MAIL_TRANSFERRow(ByVal RT_CD As String, ByVal SEQ As Integer, ByVal RES_NO As String, ByVal MAIL_KBN As String, ByVal E_MAIL As String, ByVal USECASE_XML As String, ByVal SEND_END_FLG As Boolean, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As T007_MAIL_TRANSFERRow
            Dim rowT007_MAIL_TRANSFERRow As T007_MAIL_TRANSFERRow = CType(Me.NewRow,T007_MAIL_TRANSFERRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, SEQ, RES_NO, MAIL_KBN, E_MAIL, USECASE_XML, SEND_END_FLG, EDIT_TIME, EDIT_MGR_CD}
            rowT007_MAIL_TRANSFERRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowT007_MAIL_TRANSFERRow)
            Return rowT007_MAIL_TRANSFERRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDSEQ(ByVal RT_CD As String, ByVal SEQ As Integer) As T007_MAIL_TRANSFERRow
            ' Find works because the UniqueConstraint in InitClass is marked as the primary key.
            ' Values go in key order RT_CD then SEQ, and the result is Nothing when no row
            ' matches.
            Return CType(Me.Rows.Find(New Object() {RT_CD, SEQ}),T007_MAIL_TRANSFERRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Lets For Each run over the table directly. The items are the table's rows, each a
            ' T007_MAIL_TRANSFERRow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' As with the DataSet's Clone, the copy's column fields must be rebound to its own
            ' columns.
            Dim cln As T007_MAIL_TRANSFERDataTable = CType(MyBase.Clone,T007_MAIL_TRANSFERDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base uses this when it needs a fresh empty table, so copies stay of the typed
            ' class.
            Return New T007_MAIL_TRANSFERDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads each column by name. A column missing from the current schema leaves its field
        ''' Nothing, and the row accessor for it then fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnRES_NO = MyBase.Columns("RES_NO")
            Me.columnMAIL_KBN = MyBase.Columns("MAIL_KBN")
            Me.columnE_MAIL = MyBase.Columns("E_MAIL")
            Me.columnUSECASE_XML = MyBase.Columns("USECASE_XML")
            Me.columnSEND_END_FLG = MyBase.Columns("SEND_END_FLG")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        ''' <summary>
        ''' Defines the nine columns in the order that ItemArray and AddT007_MAIL_TRANSFERRow rely
        ''' on, then the key and the limits. Changing the order here requires changing the array in
        ''' AddT007_MAIL_TRANSFERRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New System.Data.DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnSEQ = New System.Data.DataColumn("SEQ", GetType(Integer), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnRES_NO = New System.Data.DataColumn("RES_NO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRES_NO)
            Me.columnMAIL_KBN = New System.Data.DataColumn("MAIL_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAIL_KBN)
            Me.columnE_MAIL = New System.Data.DataColumn("E_MAIL", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_MAIL)
            Me.columnUSECASE_XML = New System.Data.DataColumn("USECASE_XML", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSECASE_XML)
            Me.columnSEND_END_FLG = New System.Data.DataColumn("SEND_END_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEND_END_FLG)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The last argument True makes (RT_CD, SEQ) the primary key. This enables Rows.Find
            ' and forbids duplicate pairs while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnRT_CD, Me.columnSEQ}, true))
            ' Only the two key columns forbid DBNull. Every other column may be null, which is why
            ' the row getters for those columns handle DBNull.
            Me.columnRT_CD.AllowDBNull = false
            ' String limits are checked when a value is stored. For example, a 21-character RT_CD
            ' or a 201-character E_MAIL is rejected with an exception.
            Me.columnRT_CD.MaxLength = 20
            Me.columnSEQ.AllowDBNull = false
            Me.columnRES_NO.MaxLength = 20
            Me.columnMAIL_KBN.MaxLength = 3
            Me.columnE_MAIL.MaxLength = 200
            Me.columnUSECASE_XML.MaxLength = 1073741823
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with the table's schema. It joins the table only through
        ''' AddT007_MAIL_TRANSFERRow or Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewT007_MAIL_TRANSFERRow() As T007_MAIL_TRANSFERRow
            Return CType(Me.NewRow,T007_MAIL_TRANSFERRow)
        End Function
        
        ''' <summary>
        ''' The base calls this for every row it creates, including rows loaded by Merge or ReadXml.
        ''' This is why the casts to T007_MAIL_TRANSFERRow elsewhere hold.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New T007_MAIL_TRANSFERRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type this table produces.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(T007_MAIL_TRANSFERRow)
        End Function
        
        ''' <summary>
        ''' The base handlers run first, then the typed event; the Nothing check skips building the
        ''' argument when nobody is subscribed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.T007_MAIL_TRANSFERRowChangedEvent) Is Nothing) Then
                RaiseEvent T007_MAIL_TRANSFERRowChanged(Me, New T007_MAIL_TRANSFERRowChangeEvent(CType(e.Row,T007_MAIL_TRANSFERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern as OnRowChanged, raised before the change is applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.T007_MAIL_TRANSFERRowChangingEvent) Is Nothing) Then
                RaiseEvent T007_MAIL_TRANSFERRowChanging(Me, New T007_MAIL_TRANSFERRowChangeEvent(CType(e.Row,T007_MAIL_TRANSFERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised after a row is deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.T007_MAIL_TRANSFERRowDeletedEvent) Is Nothing) Then
                RaiseEvent T007_MAIL_TRANSFERRowDeleted(Me, New T007_MAIL_TRANSFERRowChangeEvent(CType(e.Row,T007_MAIL_TRANSFERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Same pattern, raised before a row is deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.T007_MAIL_TRANSFERRowDeletingEvent) Is Nothing) Then
                RaiseEvent T007_MAIL_TRANSFERRowDeleting(Me, New T007_MAIL_TRANSFERRowChangeEvent(CType(e.Row,T007_MAIL_TRANSFERRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted as
        ''' DataRow.Delete would, so the removal leaves no pending change to propagate.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveT007_MAIL_TRANSFERRow(ByVal row As T007_MAIL_TRANSFERRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table on its own. It describes a sequence of any number of XML
        ''' Schema elements followed by one required diffgram element, with fixed attributes naming
        ''' the DataSet namespace and the table type. The DataSet's schema is then registered in xs
        ''' with the same byte-comparison check as GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As T007_MAIL_TRANSFER_DataSet = New T007_MAIL_TRANSFER_DataSet()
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
            attribute2.FixedValue = "T007_MAIL_TRANSFERDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The schema comes from a fresh DataSet, so it reflects InitClass and not any
            ' instance's later changes.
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
                        ' The candidate's previous bytes are cleared before each write, exactly as
                        ' in GetTypedDataSetSchema.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Compares byte by byte; an early mismatch leaves s1.Position short of
                            ' its length, so the candidate is skipped.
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
            ' Registers the schema when no equal copy was found.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class T007_MAIL_TRANSFERRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor, because a row stays with the table that built it. Every
        ''' accessor reaches its column through this field.
        ''' </summary>
        Private tableT007_MAIL_TRANSFER As T007_MAIL_TRANSFERDataTable
        
        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder, so Me.Table is always the typed table
        ''' and the cast holds.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableT007_MAIL_TRANSFER = CType(Me.Table,T007_MAIL_TRANSFERDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column. The table forbids DBNull here, so the getter has no DBNull wrapper.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableT007_MAIL_TRANSFER.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second key column, an Integer. Changing it on an attached row is checked against the
        ''' primary key.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEQ() As Integer
            Get
                Return CType(Me(Me.tableT007_MAIL_TRANSFER.SEQColumn),Integer)
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.SEQColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DBNull cannot be cast to String, so the resulting InvalidCastException is rethrown as
        ''' StrongTypingException naming the column. Callers check IsRES_NONull first to avoid it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RES_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.RES_NOColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'RES_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.RES_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as RES_NO; the setter is still bound by the 3-character limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MAIL_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.MAIL_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'MAIL_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.MAIL_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling; values over 200 characters are rejected on set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property E_MAIL() As String
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.E_MAILColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'E_MAIL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.E_MAILColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as the other optional strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USECASE_XML() As String
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.USECASE_XMLColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'USECASE_XML' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.USECASE_XMLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value raises StrongTypingException here rather than reading as False, so test
        ''' IsSEND_END_FLGNull when the flag may be unset.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEND_END_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.SEND_END_FLGColumn),Boolean)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'SEND_END_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.SEND_END_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value raises StrongTypingException here rather than returning a default Date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as the other optional strings.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableT007_MAIL_TRANSFER.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'T007_MAIL_TRANSFER' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableT007_MAIL_TRANSFER.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Test before reading RES_NO, whose getter throws on DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRES_NONull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.RES_NOColumn)
        End Function
        
        ''' <summary>
        ''' Assigning DBNull is the only way to clear the column through this class; the typed
        ''' setter takes a String.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRES_NONull()
            Me(Me.tableT007_MAIL_TRANSFER.RES_NOColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading MAIL_KBN.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMAIL_KBNNull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.MAIL_KBNColumn)
        End Function
        
        ''' <summary>
        ''' Clears MAIL_KBN to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMAIL_KBNNull()
            Me(Me.tableT007_MAIL_TRANSFER.MAIL_KBNColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading E_MAIL.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsE_MAILNull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.E_MAILColumn)
        End Function
        
        ''' <summary>
        ''' Clears E_MAIL to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetE_MAILNull()
            Me(Me.tableT007_MAIL_TRANSFER.E_MAILColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading USECASE_XML.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSECASE_XMLNull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.USECASE_XMLColumn)
        End Function
        
        ''' <summary>
        ''' Clears USECASE_XML to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSECASE_XMLNull()
            Me(Me.tableT007_MAIL_TRANSFER.USECASE_XMLColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading SEND_END_FLG, which has no null form of its own as a Boolean.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEND_END_FLGNull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.SEND_END_FLGColumn)
        End Function
        
        ''' <summary>
        ''' Clears SEND_END_FLG to DBNull, a third state besides True and False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEND_END_FLGNull()
            Me(Me.tableT007_MAIL_TRANSFER.SEND_END_FLGColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading EDIT_TIME.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears EDIT_TIME to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableT007_MAIL_TRANSFER.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test before reading EDIT_MGR_CD.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableT007_MAIL_TRANSFER.EDIT_MGR_CDColumn)
        End Function
        
        ''' <summary>
        ''' Clears EDIT_MGR_CD to DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableT007_MAIL_TRANSFER.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class T007_MAIL_TRANSFERRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The typed row, taken from the base event argument by a cast in the table's On*
        ''' overrides.
        ''' </summary>
        Private eventRow As T007_MAIL_TRANSFERRow
        
        ''' <summary>
        ''' The base DataRowAction, passed through unchanged.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        ''' <summary>
        ''' Built only by the table's four On* overrides, and only when a handler is attached.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As T007_MAIL_TRANSFERRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The row the event concerns; for delete events it may already be marked Deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As T007_MAIL_TRANSFERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The kind of change as reported by the base DataTable event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
