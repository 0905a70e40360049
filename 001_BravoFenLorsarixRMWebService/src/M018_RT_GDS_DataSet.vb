' Holds an in-memory DataSet with one table, M018_RT_GDS, of sixteen columns keyed on RT_CD,
' GDS_KBN and SEQ, plus a typed row class and a row event-argument class. The outer set creates
' the table in InitClass and caches a reference to it. InitVars looks that reference and the
' table's column fields up again by name whenever the table may have been replaced, as after
' deserialization, cloning, XML loading or removal from Tables. The table's NewRow goes through
' NewRowFromBuilder, so its rows are the typed class, and each typed row reads and writes its
' values through the column objects its table cached. Both Shared schema methods add the set's XML
' schema to a schema set, unless a copy that compares equal is already registered under the same
' target namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("M018_RT_GDS_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0")>  _
Partial Public Class M018_RT_GDS_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table. InitVars reloads it from Tables by name, so it is
    ''' Nothing whenever no table named M018_RT_GDS is present, and everything reached through the
    ''' M018_RT_GDS property depends on it being current.
    ''' </summary>
    Private tableM018_RT_GDS As M018_RT_GDSDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema, and
    ''' Clone copies it onto the copy explicitly.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so the table, its columns and its key are set up as
    ''' one initialisation. The SchemaChanged handler is attached only after InitClass has added the
    ''' table, so later removals of a table or relation rebind the cached field.
    ''' </summary>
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
    
    ''' <summary>
    ''' Deserialization constructor. False is passed to the base so this constructor, not the base,
    ''' decides how the schema is rebuilt. For a binary payload only the cached field is rebound.
    ''' Otherwise the schema text stored under "XmlSchema" is read, either into a scratch DataSet
    ''' whose matching table is rewrapped as the typed table, or straight into this set.
    ''' GetSerializationData then loads the rows into that schema.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' InitVars(false) rebinds tableM018_RT_GDS but does not call the table's InitVars, so the
        ' table's column fields stay as the table's own deserialization left them. The handlers
        ' are attached here because this branch returns before the shared tail of the constructor.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema string is read before the mode test because both branches below consume it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode the schema goes into a plain DataSet first. Its table is passed to
        ' the typed table's Friend constructor, which copies table-level settings but no columns.
        ' Merge with MissingSchemaAction.Add then supplies the columns and constraints, and
        ' InitVars binds the cached fields to them.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M018_RT_GDS")) Is Nothing) Then
                MyBase.Tables.Add(New M018_RT_GDSDataTable(ds.Tables("M018_RT_GDS")))
            End If
            ' Set-level settings are taken from the scratch set, so this set reports the
            ' serialized name, prefix, namespace, locale, case rule and constraint setting.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' The False argument is preserveChanges, so incoming values are not held back in
            ' favour of current ones. The table added just above is matched by name, and any other
            ' tables in the scratch set are added as plain DataTables.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' In any other mode the schema text is read directly into this set.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Must follow the schema step, because the serialized rows are loaded into whichever
        ' tables and columns the branch above created.
        Me.GetSerializationData(info, context)
        ' Attached last so the table additions made during deserialization do not pass through
        ' SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without a lookup, so it is Nothing after the table is removed or
    ''' after loading a schema that lacked a table of this name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M018_RT_GDS() As M018_RT_GDSDataTable
        Get
            Return Me.tableM018_RT_GDS
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in _schemaSerializationMode. InitClass sets it to
    ''' IncludeSchema, and the getter and setter read and write that field directly.
    ''' </summary>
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
    
    ''' <summary>
    ''' Shadowed only to hide the collection from designer serialization. It returns the same base
    ''' collection, so additions and removals still raise SchemaChanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadowed for the same designer reason as Tables. InitClass declares no relations, so this
    ''' collection stays empty unless a caller or a merged schema adds some.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' Runs the same InitClass set-up as the public constructor inside BeginInit and EndInit, but
    ''' attaches no SchemaChanged handler. It expects Tables to be empty, since InitClass adds the
    ''' table without checking for one already present.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base clone copies structure, not rows, into a new instance of this type. InitVars then
    ''' rebinds the copy's cached table and column fields by name to its own objects. The
    ''' serialization mode is copied by hand because it lives only in this class's field.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As M018_RT_GDS_DataSet = CType(MyBase.Clone,M018_RT_GDS_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps design-time code serialization from writing the Tables collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps design-time code serialization from writing the Relations collection,
    ''' matching ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Entry point used when the set is read through XmlSerializer. If the incoming XML carries an
    ''' inline schema, the set is emptied and rebuilt from that schema and data. Otherwise ReadXml
    ''' fills the existing typed schema. Both branches end with InitVars, because the table or its
    ''' columns may have been replaced.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset discards the table InitClass made. Without it, adding the rewrapped table
            ' below would collide with the existing table of the same name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            ' If the XML holds no table named M018_RT_GDS, nothing is wrapped. Merge still adds
            ' whatever tables it does hold as plain DataTables, and after InitVars the cached
            ' field is Nothing.
            If (Not (ds.Tables("M018_RT_GDS")) Is Nothing) Then
                MyBase.Tables.Add(New M018_RT_GDSDataTable(ds.Tables("M018_RT_GDS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' As in the deserialization constructor, this Merge supplies the wrapped table's
            ' columns and constraints, then its rows, since the Friend constructor copied no
            ' columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' The XML is read into the tables and columns already defined by InitClass. InitVars
            ' afterwards refreshes the cached references in case the read changed the schema.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Writes this set's schema as XSD into a memory stream and parses it back into an XmlSchema
    ''' object. Both Shared schema methods call it on a fresh instance, so it reflects the schema
    ''' InitClass builds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Writing leaves the stream positioned at its end, so it is rewound here. Without the
        ' rewind the reader would start past the content and find nothing to parse.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full rebind of the table field and of the table's column fields. It is called after every
    ''' operation in this class that can replace the table or its columns.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' With initTable False, only the set's field is refreshed. The cast raises
    ''' InvalidCastException if a table of this name exists but is not the typed class, and yields
    ''' Nothing if no such table exists.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM018_RT_GDS = CType(MyBase.Tables("M018_RT_GDS"),M018_RT_GDSDataTable)
        If (initTable = true) Then
            ' The column fields can only be refreshed when the table exists. After a removal the
            ' field is Nothing and the call is skipped.
            If (Not (Me.tableM018_RT_GDS) Is Nothing) Then
                Me.tableM018_RT_GDS.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set's name, prefix, namespace and constraint setting, which appear in written XML
    ''' and schemas. It then creates the typed table, whose constructor builds its columns and key,
    ''' and adds it. EnforceConstraints True makes the three-column key and the non-null rules apply
    ''' to each row added. Both callers wrap it in BeginInit and EndInit on an empty set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M018_RT_GDS_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M018_RT_GDS_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM018_RT_GDS = New M018_RT_GDSDataTable()
        MyBase.Tables.Add(Me.tableM018_RT_GDS)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps design-time code serialization from writing the typed table property,
    ''' in line with ShouldSerializeTables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM018_RT_GDS() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only Remove triggers a rebind. When the table leaves Tables, InitVars sets the cached field
    ''' to Nothing, so the M018_RT_GDS property no longer hands out a detached table. Add and
    ''' Refresh actions are ignored.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named by the XmlSchemaProvider attribute on the set class, which
    ''' XmlSerializer calls when it describes this type. It returns a complex type whose content is
    ''' a single xs:any element in the set's namespace. It also ensures the full set schema is
    ''' present in xs. A throwaway instance supplies the namespace and schema, so the result does
    ''' not depend on any particular instance's data.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M018_RT_GDS_DataSet = New M018_RT_GDS_DataSet()
        ' The returned type is only a wildcard wrapper. The detailed column layout lives in the
        ' set schema added to xs below.
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' Each schema already registered under the same target namespace is checked. Serialized
        ' lengths are compared first. For example, a 1200-byte set schema against a 1180-byte
        ' candidate is skipped without reading. Against a 1200-byte candidate, the bytes are
        ' compared from position 0.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The set's own schema is written once into s1 and compared against every
                ' candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for each candidate. Truncating it first discards the previous
                    ' candidate's bytes, otherwise its length would grow with every schema
                    ' written.
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Each ReadByte advances its own stream, so both streams move in step. The
                        ' loop ends at the end of s1 or after the first pair of bytes that differ.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Having read s1 to its end counts as a match. xs keeps its existing
                        ' schema, and only the wrapper type is returned, so the same schema is not
                        ' added twice.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Closing in Finally releases both streams on the early Return and also when
                ' writing or reading a schema throws.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has nothing under this namespace or no candidate matched. The set's
        ' schema is then added to xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature shared by all four typed row events of the table. The argument carries the
    ''' typed row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M018_RT_GDSRowChangeEventHandler(ByVal sender As Object, ByVal e As M018_RT_GDSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class M018_RT_GDSDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' InitClass fills the column fields when a new table is built, and InitVars refreshes them
        ''' by name. The typed row properties index through them on every access, so a field left
        ''' Nothing breaks every read and write of that column.
        ''' </summary>
        Private columnRT_CD As Global.System.Data.DataColumn
        
        Private columnGDS_KBN As Global.System.Data.DataColumn
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnUSER_ID As Global.System.Data.DataColumn
        
        Private columnPASSWORD As Global.System.Data.DataColumn
        
        Private columnCOMPANY_CD_1 As Global.System.Data.DataColumn
        
        Private columnCOMPANY_CD_2 As Global.System.Data.DataColumn
        
        Private columnGDS_USERID As Global.System.Data.DataColumn
        
        Private columnGDS_PASSWORD As Global.System.Data.DataColumn
        
        Private columnURL As Global.System.Data.DataColumn
        
        Private columnCARRIER_CD As Global.System.Data.DataColumn
        
        Private columnDEP_PLACE_CD As Global.System.Data.DataColumn
        
        Private columnARR_PLACE_CD As Global.System.Data.DataColumn
        
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_RT_CD As Global.System.Data.DataColumn
        
        Private columnEDIT_EMP_CD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' TableName is set before InitClass, so the columns and the key are created on a table
        ''' already called M018_RT_GDS, the name the set's InitVars looks up.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M018_RT_GDS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps the table-level settings of an untyped table read from a schema or XML. Columns
        ''' and rows are not copied here; the set's Merge supplies them afterwards. The source table
        ''' must belong to a DataSet, because table.DataSet is dereferenced without a check.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case, locale and namespace are copied only when they differ from the owning set's
            ' values, so equal values stay inherited from whichever set this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their name strings. For example, en-US on both the table and
            ' its set counts as equal, and no locale is pinned on this table.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, so the wrapped table keeps
            ' the source's XML prefix and initial row capacity.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base restores columns and rows from the payload, and InitClass does not run on this
        ''' path. InitVars then points the column fields at the restored columns, which the typed
        ''' row properties need.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Returns the cached column, not a lookup. The typed row uses these accessors as indexers,
        ''' and they also serve callers building filters or bindings. Like every column accessor
        ''' here, it returns Nothing if InitVars ran on a table that lacks the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        ''' <summary>
        ''' GDS_KBN is the second key part and holds at most 2 characters, per InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GDS_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGDS_KBN
            End Get
        End Property
        
        ''' <summary>
        ''' SEQ is the only Integer column and the third key part. Passing the column object instead
        ''' of its name avoids a name lookup.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        ''' <summary>
        ''' USER_ID holds at most 20 characters and, unlike the key columns, may be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property USER_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUSER_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPASSWORD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPANY_CD_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY_CD_1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMPANY_CD_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCOMPANY_CD_2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GDS_USERIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGDS_USERID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GDS_PASSWORDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGDS_PASSWORD
            End Get
        End Property
        
        ''' <summary>
        ''' URL is the widest code column after the three place and carrier columns, at 200
        ''' characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        ''' <summary>
        ''' CARRIER_CD, DEP_PLACE_CD and ARR_PLACE_CD each allow up to 500 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARRIER_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARRIER_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEP_PLACE_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEP_PLACE_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ARR_PLACE_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_PLACE_CD
            End Get
        End Property
        
        ''' <summary>
        ''' EDIT_TIME is the only Date column and has no length limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_RT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_RT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EDIT_EMP_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDIT_EMP_CD
            End Get
        End Property
        
        ''' <summary>
        ''' Counts every entry in Rows. That includes rows in Deleted state that have not yet been
        ''' accepted, so it can exceed the number of live rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the row at the given position to the typed class. An out-of-range index raises the
        ''' collection's own exception, and deleted rows are still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M018_RT_GDSRow
            Get
                Return CType(Me.Rows(index),M018_RT_GDSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging, after the base RowChanging handlers have run, before the
        ''' change is applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M018_RT_GDSRowChanging As M018_RT_GDSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after the base RowChanged handlers have run, once the change is
        ''' applied.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M018_RT_GDSRowChanged As M018_RT_GDSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is deleted or removed.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M018_RT_GDSRowDeleting As M018_RT_GDSRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the deletion.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M018_RT_GDSRowDeleted As M018_RT_GDSRowChangeEventHandler
        
        ''' <summary>
        ''' The row must have been created by this table, through NewM018_RT_GDSRow or NewRow.
        ''' Adding it applies the key and non-null rules. For example, a second row with the same
        ''' RT_CD, GDS_KBN and SEQ raises ConstraintException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM018_RT_GDSRow(ByVal row As M018_RT_GDSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates and adds a row in one call. Parameters are positional and must follow the column
        ''' order of InitClass: the three key values, the ten strings from USER_ID to ARR_PLACE_CD,
        ''' EDIT_TIME, then EDIT_RT_CD and EDIT_EMP_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM018_RT_GDSRow(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal SEQ As Integer, ByVal USER_ID As String, ByVal PASSWORD As String, ByVal COMPANY_CD_1 As String, ByVal COMPANY_CD_2 As String, ByVal GDS_USERID As String, ByVal GDS_PASSWORD As String, ByVal URL As String, ByVal CARRIER_CD As String, ByVal DEP_PLACE_CD As String, ByVal ARR_PLACE_CD As String, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String) As M018_RT_GDSRow
            Dim rowM018_RT_GDSRow As M018_RT_GDSRow = CType(Me.NewRow,M018_RT_GDSRow)
            ' The array is assigned by position. For example, RT_CD "R1", GDS_KBN "01" and SEQ 3
            ' land in columns 0, 1 and 2, and EDIT_TIME lands in column 13. Reordering the columns
            ' in InitClass without changing this array would misplace values or fail the type
            ' conversion.
            Dim columnValuesArray() As Object = New Object() {RT_CD, GDS_KBN, SEQ, USER_ID, PASSWORD, COMPANY_CD_1, COMPANY_CD_2, GDS_USERID, GDS_PASSWORD, URL, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
            rowM018_RT_GDSRow.ItemArray = columnValuesArray
            ' The key check happens here. If the triple already exists, ConstraintException
            ' propagates, the row is not added, and nothing is returned.
            Me.Rows.Add(rowM018_RT_GDSRow)
            Return rowM018_RT_GDSRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches the primary key that InitClass defines as RT_CD, GDS_KBN, SEQ. The
        ''' values must be given in that order, and Nothing is returned when no row matches. For
        ''' example, ("R1", "01", 3) finds the row added with those three values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDGDS_KBNSEQ(ByVal RT_CD As String, ByVal GDS_KBN As String, ByVal SEQ As Integer) As M018_RT_GDSRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, GDS_KBN, SEQ}),M018_RT_GDSRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows as untyped objects, so For Each loops must cast each item to
        ''' M018_RT_GDSRow. Rows in Deleted state are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base clone copies structure only, with no rows, into an instance made by
        ''' CreateInstance. InitVars then rebinds the copy's column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M018_RT_GDSDataTable = CType(MyBase.Clone,M018_RT_GDSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations that create a table of this kind, such as Clone, produce the typed
        ''' class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M018_RT_GDSDataTable()
        End Function
        
        ''' <summary>
        ''' Looks each column up by name, and a missing name leaves its field Nothing. Renaming a
        ''' column in InitClass needs the same change here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnGDS_KBN = MyBase.Columns("GDS_KBN")
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnUSER_ID = MyBase.Columns("USER_ID")
            Me.columnPASSWORD = MyBase.Columns("PASSWORD")
            Me.columnCOMPANY_CD_1 = MyBase.Columns("COMPANY_CD_1")
            Me.columnCOMPANY_CD_2 = MyBase.Columns("COMPANY_CD_2")
            Me.columnGDS_USERID = MyBase.Columns("GDS_USERID")
            Me.columnGDS_PASSWORD = MyBase.Columns("GDS_PASSWORD")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
            Me.columnDEP_PLACE_CD = MyBase.Columns("DEP_PLACE_CD")
            Me.columnARR_PLACE_CD = MyBase.Columns("ARR_PLACE_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
        End Sub
        
        ''' <summary>
        ''' The order in which columns are created fixes their ordinal positions, which the value
        ''' array in AddM018_RT_GDSRow relies on. Length limits and null rules are set after the
        ''' key, on the same column objects.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New Global.System.Data.DataColumn("RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnGDS_KBN = New Global.System.Data.DataColumn("GDS_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGDS_KBN)
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnUSER_ID = New Global.System.Data.DataColumn("USER_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUSER_ID)
            Me.columnPASSWORD = New Global.System.Data.DataColumn("PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPASSWORD)
            Me.columnCOMPANY_CD_1 = New Global.System.Data.DataColumn("COMPANY_CD_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY_CD_1)
            Me.columnCOMPANY_CD_2 = New Global.System.Data.DataColumn("COMPANY_CD_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMPANY_CD_2)
            Me.columnGDS_USERID = New Global.System.Data.DataColumn("GDS_USERID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGDS_USERID)
            Me.columnGDS_PASSWORD = New Global.System.Data.DataColumn("GDS_PASSWORD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGDS_PASSWORD)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnCARRIER_CD = New Global.System.Data.DataColumn("CARRIER_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRIER_CD)
            Me.columnDEP_PLACE_CD = New Global.System.Data.DataColumn("DEP_PLACE_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_PLACE_CD)
            Me.columnARR_PLACE_CD = New Global.System.Data.DataColumn("ARR_PLACE_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_PLACE_CD)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New Global.System.Data.DataColumn("EDIT_RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New Global.System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            ' Declared after all columns exist because it references three of them. The True
            ' argument makes RT_CD, GDS_KBN and SEQ the table's PrimaryKey, which Rows.Find
            ' searches and Merge uses to match rows. The name Constraint1 appears in constraint
            ' errors and in the written schema.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRT_CD, Me.columnGDS_KBN, Me.columnSEQ}, true))
            ' Only RT_CD, GDS_KBN and SEQ reject DBNull; every other column allows it. This is why
            ' only those three row properties have no DBNull handling.
            Me.columnRT_CD.AllowDBNull = false
            Me.columnRT_CD.MaxLength = 20
            Me.columnGDS_KBN.AllowDBNull = false
            ' GDS_KBN accepts at most 2 characters. For example, "01" fits and "001" is rejected.
            Me.columnGDS_KBN.MaxLength = 2
            Me.columnSEQ.AllowDBNull = false
            Me.columnUSER_ID.MaxLength = 20
            Me.columnPASSWORD.MaxLength = 20
            Me.columnCOMPANY_CD_1.MaxLength = 20
            Me.columnCOMPANY_CD_2.MaxLength = 20
            Me.columnGDS_USERID.MaxLength = 20
            Me.columnGDS_PASSWORD.MaxLength = 20
            ' URL is limited to 200 characters. The next three columns allow 500, well above the
            ' 20-character code and text columns.
            Me.columnURL.MaxLength = 200
            Me.columnCARRIER_CD.MaxLength = 500
            Me.columnDEP_PLACE_CD.MaxLength = 500
            Me.columnARR_PLACE_CD.MaxLength = 500
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's columns. It is not in Rows until passed to
        ''' AddM018_RT_GDSRow. Its key columns start as DBNull, so reading RT_CD before setting it
        ''' raises InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM018_RT_GDSRow() As M018_RT_GDSRow
            Return CType(Me.NewRow,M018_RT_GDSRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row this table creates is the typed class,
        ''' including rows loaded by Merge or ReadXml. The casts in Item, the Add and Find methods
        ''' and the event overrides rely on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M018_RT_GDSRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which class to use when it builds arrays of rows, so those arrays can be
        ''' treated as arrays of the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M018_RT_GDSRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first so base RowChanged handlers run before the typed event. The
        ''' check on the event's backing field skips building the argument object when nothing has
        ''' subscribed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.M018_RT_GDSRowChangedEvent) Is Nothing) Then
                RaiseEvent M018_RT_GDSRowChanged(Me, New M018_RT_GDSRowChangeEvent(CType(e.Row,M018_RT_GDSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before the change is applied, after the base RowChanging handlers. The typed event
        ''' is raised only when a handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.M018_RT_GDSRowChangingEvent) Is Nothing) Then
                RaiseEvent M018_RT_GDSRowChanging(Me, New M018_RT_GDSRowChangeEvent(CType(e.Row,M018_RT_GDSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as OnRowChanged for completed deletions. The argument wraps the
        ''' row whose deletion has just completed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.M018_RT_GDSRowDeletedEvent) Is Nothing) Then
                RaiseEvent M018_RT_GDSRowDeleted(Me, New M018_RT_GDSRowChangeEvent(CType(e.Row,M018_RT_GDSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as OnRowChanging, raised before a row is deleted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.M018_RT_GDSRowDeletingEvent) Is Nothing) Then
                RaiseEvent M018_RT_GDSRowDeleting(Me, New M018_RT_GDSRowChangeEvent(CType(e.Row,M018_RT_GDSRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection outright rather than marking it Deleted,
        ''' so no pending deletion is left for later change tracking. Calling the row's Delete keeps
        ''' one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM018_RT_GDSRow(ByVal row As M018_RT_GDSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone, named by the XmlSchemaProvider attribute on the
        ''' table class. The type describes a table serialized as any number of inline XSD elements
        ''' followed by exactly one diffgram element, both validated laxly. Fixed attributes name
        ''' the set's namespace and this table's type. The full set schema is registered in xs as in
        ''' GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M018_RT_GDS_DataSet = New M018_RT_GDS_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let the inline schema part be absent or
            ' repeated without limit.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, with MaxOccurs left at its default of 1, requires exactly one diffgram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed to the namespace a fresh set receives from InitClass, so the attribute cannot
            ' carry any other value.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M018_RT_GDSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Checks for an equal copy the same way as GetTypedDataSetSchema. Lengths are compared
            ' first, then bytes, and the wrapper type is returned without adding anything once s1
            ' has been read to its end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Truncating s2 before each candidate stops bytes from the previous schema
                        ' from inflating its length.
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
                    ' Both streams are closed on every exit path, including the early Return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' No equal copy was found under this namespace, so the set's schema is added before
            ' the wrapper type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class M018_RT_GDSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached from Me.Table when the row is built. The property getters and setters index
        ''' through this table's column fields, so they depend on that table's InitVars having run.
        ''' </summary>
        Private tableM018_RT_GDS As M018_RT_GDSDataTable
        
        ''' <summary>
        ''' Friend, and within the shown code called only from the table's NewRowFromBuilder. The
        ''' cast raises InvalidCastException if the builder belongs to a table of any other class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM018_RT_GDS = CType(Me.Table,M018_RT_GDSDataTable)
        End Sub
        
        ''' <summary>
        ''' Key property without DBNull handling. On a new row whose key has not been set, the cast
        ''' raises InvalidCastException directly rather than StrongTypingException. The setter goes
        ''' through the column, so its 20-character limit applies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM018_RT_GDS.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM018_RT_GDS.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like RT_CD, a key column whose getter lets InvalidCastException escape for DBNull.
        ''' Values longer than 2 characters are rejected through the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GDS_KBN() As String
            Get
                Return CType(Me(Me.tableM018_RT_GDS.GDS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM018_RT_GDS.GDS_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The boxed value is converted to Integer. The column is Integer-typed, so values set
        ''' through the untyped indexer are converted on assignment and read back here as Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEQ() As Integer
            Get
                Return CType(Me(Me.tableM018_RT_GDS.SEQColumn),Integer)
            End Get
            Set
                Me(Me.tableM018_RT_GDS.SEQColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable column. A DBNull value makes the cast fail, and that InvalidCastException is
        ''' rethrown as StrongTypingException with a message naming the table and column, keeping
        ''' the original as the inner exception. Call IsUSER_IDNull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property USER_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.USER_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'USER_ID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.USER_IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as USER_ID. Check IsPASSWORDNull first, and clear the value with
        ''' SetPASSWORDNull rather than assigning Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PASSWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.PASSWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'PASSWORD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.PASSWORDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as USER_ID, and the setter is limited to 20 characters through the
        ''' column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPANY_CD_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.COMPANY_CD_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'COMPANY_CD_1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.COMPANY_CD_1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as COMPANY_CD_1, with its own Is and Set null methods below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMPANY_CD_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.COMPANY_CD_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'COMPANY_CD_2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.COMPANY_CD_2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull-to-StrongTypingException conversion as the other nullable properties. Pair
        ''' it with IsGDS_USERIDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GDS_USERID() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.GDS_USERIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'GDS_USERID' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.GDS_USERIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as GDS_USERID, checked with IsGDS_PASSWORDNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GDS_PASSWORD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.GDS_PASSWORDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'GDS_PASSWORD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.GDS_PASSWORDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Strings of up to 200 characters are accepted by the setter. DBNull on read raises
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'URL' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.URLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Up to 500 characters. DBNull on read raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.CARRIER_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'CARRIER_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.CARRIER_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same 500-character limit and DBNull handling as CARRIER_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_PLACE_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.DEP_PLACE_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'DEP_PLACE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.DEP_PLACE_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same 500-character limit and DBNull handling as CARRIER_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_PLACE_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.ARR_PLACE_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'ARR_PLACE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.ARR_PLACE_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so there is no Nothing to return for DBNull and the getter raises
        ''' StrongTypingException instead. Check IsEDIT_TIMENull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable 20-character column with the same DBNull handling.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.EDIT_RT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as EDIT_RT_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM018_RT_GDS.EDIT_EMP_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M018_RT_GDS' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM018_RT_GDS.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Tests for DBNull through the cached column. Since the getter throws on DBNull, this is
        ''' the check to make before reading USER_ID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsUSER_IDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.USER_IDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull, not Nothing. Afterwards IsUSER_IDNull returns True and reading USER_ID
        ''' raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetUSER_IDNull()
            Me(Me.tableM018_RT_GDS.USER_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for PASSWORD, used before reading the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPASSWORDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.PASSWORDColumn)
        End Function
        
        ''' <summary>
        ''' Clears PASSWORD by storing DBNull, which the column allows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPASSWORDNull()
            Me(Me.tableM018_RT_GDS.PASSWORDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for COMPANY_CD_1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPANY_CD_1Null() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.COMPANY_CD_1Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in COMPANY_CD_1, after which its getter throws until a string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPANY_CD_1Null()
            Me(Me.tableM018_RT_GDS.COMPANY_CD_1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for COMPANY_CD_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCOMPANY_CD_2Null() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.COMPANY_CD_2Column)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in COMPANY_CD_2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCOMPANY_CD_2Null()
            Me(Me.tableM018_RT_GDS.COMPANY_CD_2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for GDS_USERID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGDS_USERIDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.GDS_USERIDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in GDS_USERID.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGDS_USERIDNull()
            Me(Me.tableM018_RT_GDS.GDS_USERIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for GDS_PASSWORD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGDS_PASSWORDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.GDS_PASSWORDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in GDS_PASSWORD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGDS_PASSWORDNull()
            Me(Me.tableM018_RT_GDS.GDS_PASSWORDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for URL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.URLColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in URL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetURLNull()
            Me(Me.tableM018_RT_GDS.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for CARRIER_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARRIER_CDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.CARRIER_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in CARRIER_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARRIER_CDNull()
            Me(Me.tableM018_RT_GDS.CARRIER_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for DEP_PLACE_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_PLACE_CDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.DEP_PLACE_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in DEP_PLACE_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_PLACE_CDNull()
            Me(Me.tableM018_RT_GDS.DEP_PLACE_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for ARR_PLACE_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_PLACE_CDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.ARR_PLACE_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in ARR_PLACE_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_PLACE_CDNull()
            Me(Me.tableM018_RT_GDS.ARR_PLACE_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for EDIT_TIME. It is the only way to detect a missing time, since the Date
        ''' getter cannot return an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EDIT_TIME, after which reading EDIT_TIME throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM018_RT_GDS.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for EDIT_RT_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.EDIT_RT_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EDIT_RT_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM018_RT_GDS.EDIT_RT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DBNull test for EDIT_EMP_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM018_RT_GDS.EDIT_EMP_CDColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in EDIT_EMP_CD, the last column in the table's order.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM018_RT_GDS.EDIT_EMP_CDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M018_RT_GDSRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and action are fixed at construction. The class exposes them read-only, so
        ''' handlers can inspect but not replace them.
        ''' </summary>
        Private eventRow As M018_RT_GDSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Built by the table's four On overrides from the base event's row, cast to the typed
        ''' class, and its action. For example, a row entering Rows arrives with DataRowAction.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M018_RT_GDSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' The typed row the event concerns, already cast, so handlers need no cast of their own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M018_RT_GDSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The DataRowAction copied from the base event, telling handlers what kind of change
        ''' occurred.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
