' Holds rows of one table, M071_RT_DEPARTMENT, in memory as a DataSet whose table, rows and row
' events are strongly typed, and carries that shape through binary, XML and web-service schema
' serialization. The outer DataSet owns one typed table and keeps its tableM071_RT_DEPARTMENT
' field bound to it: InitClass sets the field on a new instance, and InitVars re-looks it up after
' clones, XML reads and table removals. The nested table class defines 32 columns, a primary key
' made of RT_CD and DEPARTMENT_CD, and string length limits. It creates M071_RT_DEPARTMENTRow
' objects, whose properties read and write those columns. It also raises typed change events that
' carry a M071_RT_DEPARTMENTRowChangeEvent.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("M071_RT_DEPARTMENT_DataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0")>  _
Public Class M071_RT_DEPARTMENT_DataSet
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Typed handle to the single table. InitClass sets it for a new instance and InitVars re-looks
    ''' it up by name. It becomes Nothing once the table leaves Tables, because SchemaChanged reruns
    ''' InitVars on every removal.
    ''' </summary>
    Private tableM071_RT_DEPARTMENT As M071_RT_DEPARTMENTDataTable
    
    ''' <summary>
    ''' Backing store for the SchemaSerializationMode override. It is IncludeSchema by default,
    ''' InitClass sets it to IncludeSchema again, and Clone copies it to the new instance. The
    ''' deserializing constructor and ReadXmlSerializable pick their branch from the mode found in
    ''' the incoming data, not from this field.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a new instance. InitClass runs between BeginInit and EndInit, so the schema is laid
    ''' down as one initialization. The handler is attached after InitClass has added the table, so
    ''' that addition never reaches SchemaChanged; in any case, SchemaChanged reacts only to
    ''' removals.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One handler instance serves both the table and relation collections; SchemaChanged
        ' ignores the sender and looks only at the action.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds an instance from serialization data. Passing False to the base constructor stops
    ''' the base from building a schema on its own, so this constructor decides how the schema
    ''' arrives. Binary payloads are handled by a short path. Other payloads carry the schema as an
    ''' XML string and the rows separately, and both are restored here in that order.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' Binary payload: this path only looks the table up, so it relies on the base constructor
        ' having restored the tables already. InitVars(False) rebinds the DataSet's field without
        ' asking the table to rebind its columns. Returning here skips the XML schema handling and
        ' GetSerializationData below, so handlers are attached in this branch instead.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string stored under the key XmlSchema;
        ' SerializationInfo.GetValue throws if that key is absent.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' IncludeSchema: the schema is parsed into a scratch DataSet first, so the typed table can
        ' be in place before any columns arrive.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            ' Wraps the parsed table in the typed class before merging. The wrapper constructor
            ' copies table-level settings only, not columns. Merge below then finds a table of
            ' that name already present and adds the columns into the typed object instead of
            ' creating a plain DataTable. If the schema holds no table of this name, nothing is
            ' added and InitVars later leaves the field Nothing.
            If (Not (ds.Tables("M071_RT_DEPARTMENT")) Is Nothing) Then
                MyBase.Tables.Add(New M071_RT_DEPARTMENTDataTable(ds.Tables("M071_RT_DEPARTMENT")))
            End If
            ' InitClass never ran on this path, so the DataSet-level name, prefix, namespace,
            ' locale, case rule and constraint setting are taken from the sender's schema.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' With preserveChanges False and MissingSchemaAction.Add, any table, column or
            ' constraint present in ds but missing here is added. On this path, that is how the
            ' typed table receives its columns.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' Must follow Merge: the column fields bind by name, and before the merge those
            ' columns do not exist yet, so every field would come back Nothing.
            Me.InitVars
        Else
            ' ExcludeSchema: the schema string is read straight into this instance rather than
            ' through a scratch DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Loads the row data from the serialization info into the schema just built. It has to
        ' follow the schema work, because rows need their tables and columns to exist first.
        Me.GetSerializationData(info, context)
        ' Attached last, after schema and data are in place, so only later removals of tables or
        ' relations reach SchemaChanged.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table; it returns the cached field. That field is Nothing after
    ''' the table is removed from Tables, or when a deserialized schema lacked the table. Browsable
    ''' False hides the property from property grids, while Content visibility lets designer
    ''' serialization walk into the table's contents.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M071_RT_DEPARTMENT() As M071_RT_DEPARTMENTDataTable
        Get
            Return Me.tableM071_RT_DEPARTMENT
        End Get
    End Property
    
    ''' <summary>
    ''' The mode is kept in a field of this class, and that field is what Clone copies to a new
    ''' instance.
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
    ''' Shadows the base property and returns the same collection. It only adds Hidden designer
    ''' visibility, so designers persist the table through the typed property instead;
    ''' ShouldSerializeTables below also returns False.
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
    ''' Same pattern as Tables, applied to the relation collection; InitClass defines no relations
    ''' of its own.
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
    ''' Repeats the constructor's BeginInit, InitClass and EndInit sequence when the base DataSet
    ''' calls this override to lay down the typed schema. Unlike the public constructor, it attaches
    ''' no SchemaChanged handlers.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the schema, without rows, into a new instance of this class. InitVars
    ''' then points the clone's field at the clone's own table, so typed access on the copy never
    ''' touches the source's table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As M071_RT_DEPARTMENT_DataSet = CType(MyBase.Clone,M071_RT_DEPARTMENT_DataSet)
        cln.InitVars
        ' Copied explicitly so the clone serializes with the same schema mode as its source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False tells designer serialization to skip the Tables collection; the typed table
    ''' is exposed through its own property instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same for Relations: designers leave the collection out, and InitClass adds no relations.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Restores this DataSet from XML through the IXmlSerializable path, for example as a
    ''' web-service parameter or return value. DetermineSchemaSerializationMode inspects the
    ''' incoming XML to choose the branch. The IncludeSchema branch follows the same steps as the
    ''' deserializing constructor, but reads schema and data together.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the tables that InitClass created. Without it, adding the typed wrapper
            ' below would meet an existing table with the same name and namespace and throw
            ' DuplicateNameException.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ' ReadXml on a scratch DataSet reads both the inline schema and the rows; the rows
            ' then reach this instance through the Merge below.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M071_RT_DEPARTMENT")) Is Nothing) Then
                ' As in the deserializing constructor, the typed wrapper must be in Tables before
                ' Merge, so that incoming columns land in it rather than in a new plain table.
                MyBase.Tables.Add(New M071_RT_DEPARTMENTDataTable(ds.Tables("M071_RT_DEPARTMENT")))
            End If
            ' DataSet-level settings come from what was read, replacing the values InitClass had
            ' set before Reset.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Brings the scratch DataSet's columns and rows into the typed table.
            ' MissingSchemaAction.Add means columns that are absent here are added rather than
            ' dropped.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' ExcludeSchema: the XML carries no schema, so it is read directly into the existing
            ' typed table. InitVars then refreshes the table field and the column fields from
            ' whatever the read left in place.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces this DataSet's XSD as an XmlSchema object by writing it into a memory stream and
    ''' parsing it back. GetTypedDataSetSchema and GetTypedTableSchema both call it on a new
    ''' instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinds the stream; otherwise XmlSchema.Read would start at the end of what was just
        ' written. With Nothing as the validation handler, schema errors are raised as exceptions
        ' instead of being reported to a callback.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Default overload: rebinds the DataSet's field and then the table's column fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the table up by name in the base collection. If the table is absent, the field becomes
    ''' Nothing. If a table of that name exists but is a plain DataTable, CType throws
    ''' InvalidCastException. With initTable True, the table's own InitVars also rebinds its column
    ''' fields.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM071_RT_DEPARTMENT = CType(MyBase.Tables("M071_RT_DEPARTMENT"),M071_RT_DEPARTMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM071_RT_DEPARTMENT) Is Nothing) Then
                Me.tableM071_RT_DEPARTMENT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Lays down the fixed schema for a new instance: DataSet name and namespace, enforced
    ''' constraints, schema included in serialization, and a new typed table added to Tables. The
    ''' deserializing paths do not call this and take these values from the incoming schema instead.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M071_RT_DEPARTMENT_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M071_RT_DEPARTMENT_DataSet.xsd"
        ' With EnforceConstraints True, the key constraint on RT_CD and DEPARTMENT_CD is checked
        ' as rows are added or changed instead of being deferred.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM071_RT_DEPARTMENT = New M071_RT_DEPARTMENTDataTable()
        MyBase.Tables.Add(Me.tableM071_RT_DEPARTMENT)
    End Sub
    
    ''' <summary>
    ''' Follows the ShouldSerialize&lt;PropertyName&gt; convention of component designers: returning
    ''' False keeps the M071_RT_DEPARTMENT property out of designer-persisted code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM071_RT_DEPARTMENT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Additions are ignored. On any removal from Tables or Relations, InitVars reruns. If the
    ''' typed table itself was removed, the field becomes Nothing instead of pointing at a table
    ''' that no longer belongs to this DataSet.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute; XML serialization calls it
    ''' to describe this type. It returns a complex type holding a sequence with one wildcard
    ''' element in the DataSet's namespace. It also makes sure the DataSet's own XSD is registered
    ''' in xs, so the namespace the wildcard refers to is described there.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies both the namespace and the XSD; its InitClass sets them.
        Dim ds As M071_RT_DEPARTMENT_DataSet = New M071_RT_DEPARTMENT_DataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        ' The wildcard admits elements of the DataSet's own namespace, which is where the
        ' DataSet's XML content appears.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for this target namespace, the serialized forms are
        ' compared before anything is added. Otherwise control falls straight through to xs.Add.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' The DataSet's schema is written to s1 once. Each candidate from xs is written to
                ' s2, and s2 is emptied with SetLength(0) before every candidate.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Candidates of a different length are skipped. For equal lengths, both
                    ' streams rewind and the loop reads one byte from each until s1 is exhausted
                    ' or a pair differs. Example: both streams are 1200 bytes and differ at index
                    ' 10; ReadByte leaves s1.Position at 11, which is not 1200, so the next
                    ' candidate is tried. When the scan ends with s1.Position equal to s1.Length,
                    ' the existing schema is accepted and type is returned without adding
                    ' anything.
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
                ' Runs both when a match returns early from inside the Try and when the candidates
                ' run out; each stream is closed either way.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs held nothing for the namespace or when no candidate passed the scan.
        ' Adding dsSchema means the namespace referenced by the returned type is described in xs.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. Handlers receive the table as sender
    ''' and a M071_RT_DEPARTMENTRowChangeEvent carrying the typed row and its DataRowAction.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M071_RT_DEPARTMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As M071_RT_DEPARTMENTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M071_RT_DEPARTMENTDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column field caches one DataColumn, so row properties and the Column properties
        ''' avoid a lookup by name on every access. InitClass creates and assigns them. InitVars
        ''' reassigns them by name after cloning or deserialization, leaving Nothing for any name
        ''' the table lacks.
        ''' </summary>
        Private columnRT_CD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Second half of the primary key. Together with columnRT_CD it forms Constraint1, and
        ''' FindByRT_CDDEPARTMENT_CD passes its value second.
        ''' </summary>
        Private columnDEPARTMENT_CD As Global.System.Data.DataColumn
        
        Private columnDEPARTMENT_NM_JP As Global.System.Data.DataColumn
        
        Private columnDEPARTMENT_NM_KANA As Global.System.Data.DataColumn
        
        Private columnDEPARTMENT_NM_E As Global.System.Data.DataColumn
        
        Private columnZIPCODE As Global.System.Data.DataColumn
        
        Private columnPREFECTURE As Global.System.Data.DataColumn
        
        Private columnADDRESS1 As Global.System.Data.DataColumn
        
        Private columnADDRESS2 As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' First of the five GOODS_UPPERBOUND columns, the only Integer columns in the table. They
        ''' have no MaxLength, and their row getters turn DBNull into StrongTypingException the same
        ''' way the string getters do.
        ''' </summary>
        Private columnGOODS_UPPERBOUND_01 As Global.System.Data.DataColumn
        
        Private columnGOODS_UPPERBOUND_02 As Global.System.Data.DataColumn
        
        Private columnGOODS_UPPERBOUND_03 As Global.System.Data.DataColumn
        
        Private columnGOODS_UPPERBOUND_04 As Global.System.Data.DataColumn
        
        Private columnGOODS_UPPERBOUND_05 As Global.System.Data.DataColumn
        
        Private columnDEP_PLACE_CD As Global.System.Data.DataColumn
        
        Private columnARR_PLACE_COUNTRY_CD As Global.System.Data.DataColumn
        
        Private columnCARRIER_CD As Global.System.Data.DataColumn
        
        Private columnBELONG_SOCIETY As Global.System.Data.DataColumn
        
        Private columnSALES_TIME As Global.System.Data.DataColumn
        
        Private columnHANDLE_CHIEF_NAME As Global.System.Data.DataColumn
        
        Private columnNO_IMAGE_IMAGE_URL As Global.System.Data.DataColumn
        
        Private columnSITE_CD As Global.System.Data.DataColumn
        
        Private columnPARENT_DEPARTMENT_CD As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' EDIT_TIME is the table's only Date column.
        ''' </summary>
        Private columnEDIT_TIME As Global.System.Data.DataColumn
        
        Private columnEDIT_RT_CD As Global.System.Data.DataColumn
        
        Private columnEDIT_EMP_CD As Global.System.Data.DataColumn
        
        Private columnTRVL_ADD_NO As Global.System.Data.DataColumn
        
        Private columnTOUR_INQUIRY_CD_PREFIX As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' REPLY_TO is the table's only Boolean column.
        ''' </summary>
        Private columnREPLY_TO As Global.System.Data.DataColumn
        
        Private columnOVERSEAS_DOMESTIC_KBN As Global.System.Data.DataColumn
        
        Private columnLAT_LONG As Global.System.Data.DataColumn
        
        Private columnMANAGER_NM As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates an empty typed table with the fixed name and all columns. TableName is set
        ''' before InitClass runs, and BeginInit and EndInit bracket the setup of columns and
        ''' constraints.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M071_RT_DEPARTMENT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Wraps a table parsed from a schema so it can join the typed DataSet before Merge
        ''' supplies its columns; it copies table settings only, with no columns, rows or
        ''' constraints. CaseSensitive, Locale and Namespace are copied only where the source table
        ''' differs from its own DataSet, so otherwise the typed table takes them from the DataSet
        ''' it joins. The source must belong to a DataSet, or the first comparison throws
        ''' NullReferenceException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names. Example: two CultureInfo objects both
            ' named ja-JP count as equal, so nothing is copied.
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
        ''' Serialization constructor. Once the base has restored the columns, InitVars binds the
        ''' column fields to them by name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The Column properties return the cached column objects, for uses such as filters,
        ''' sorting or binding. Each one is Nothing if InitVars last ran on a table that lacked that
        ''' name.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPARTMENT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPARTMENT_NM_JPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT_NM_JP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPARTMENT_NM_KANAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT_NM_KANA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DEPARTMENT_NM_EColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPARTMENT_NM_E
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZIPCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZIPCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PREFECTUREColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPREFECTURE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ADDRESS2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnADDRESS2
            End Get
        End Property
        
        ''' <summary>
        ''' The GOODS_UPPERBOUND columns occupy ordinals 9 through 13, the positions filled by the
        ''' five Integer arguments of AddM071_RT_DEPARTMENTRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_UPPERBOUND_01Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOODS_UPPERBOUND_01
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_UPPERBOUND_02Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOODS_UPPERBOUND_02
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_UPPERBOUND_03Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOODS_UPPERBOUND_03
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_UPPERBOUND_04Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOODS_UPPERBOUND_04
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_UPPERBOUND_05Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnGOODS_UPPERBOUND_05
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
        Public ReadOnly Property ARR_PLACE_COUNTRY_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARR_PLACE_COUNTRY_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CARRIER_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCARRIER_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BELONG_SOCIETYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBELONG_SOCIETY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALES_TIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSALES_TIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HANDLE_CHIEF_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHANDLE_CHIEF_NAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NO_IMAGE_IMAGE_URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_IMAGE_IMAGE_URL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SITE_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSITE_CD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PARENT_DEPARTMENT_CDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPARENT_DEPARTMENT_CD
            End Get
        End Property
        
        ''' <summary>
        ''' EDIT_TIME sits at ordinal 23 and holds Date values.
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TRVL_ADD_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRVL_ADD_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOUR_INQUIRY_CD_PREFIXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOUR_INQUIRY_CD_PREFIX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REPLY_TOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREPLY_TO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OVERSEAS_DOMESTIC_KBNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOVERSEAS_DOMESTIC_KBN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LAT_LONGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLAT_LONG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MANAGER_NMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANAGER_NM
            End Get
        End Property
        
        ''' <summary>
        ''' Same as Rows.Count and hidden from property grids. Rows marked Deleted but not yet
        ''' accepted are still in Rows, so they are counted.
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
        ''' Indexes into Rows and casts the result to the typed row. An index outside 0 to Count-1
        ''' throws from the underlying collection, and rows marked Deleted are still returned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M071_RT_DEPARTMENTRow
            Get
                Return CType(Me.Rows(index),M071_RT_DEPARTMENTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base RowChanging event, while the change to the
        ''' typed row is still pending.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M071_RT_DEPARTMENTRowChanging As M071_RT_DEPARTMENTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once the change is in place, after listeners of the untyped
        ''' RowChanged event have run.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M071_RT_DEPARTMENTRowChanged As M071_RT_DEPARTMENTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting, before the row's state becomes Deleted.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M071_RT_DEPARTMENTRowDeleting As M071_RT_DEPARTMENTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted. By then the row is in the Deleted state, so handlers that read
        ''' its current values get an exception.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M071_RT_DEPARTMENTRowDeleted As M071_RT_DEPARTMENTRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row built with NewM071_RT_DEPARTMENTRow. Constraint checks happen here, so a row
        ''' with DBNull in RT_CD or DEPARTMENT_CD, or with a key pair that already exists, is
        ''' rejected.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM071_RT_DEPARTMENTRow(ByVal row As M071_RT_DEPARTMENTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Arguments map by position to columns in the
        ''' order InitClass added them, so reordering the columns there would misplace values here.
        ''' The Integer, Date and Boolean parameters cannot carry DBNull; rows that need those
        ''' columns null must be built with NewM071_RT_DEPARTMENTRow and the Set...Null methods.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM071_RT_DEPARTMENTRow( _
                    ByVal RT_CD As String,  _
                    ByVal DEPARTMENT_CD As String,  _
                    ByVal DEPARTMENT_NM_JP As String,  _
                    ByVal DEPARTMENT_NM_KANA As String,  _
                    ByVal DEPARTMENT_NM_E As String,  _
                    ByVal ZIPCODE As String,  _
                    ByVal PREFECTURE As String,  _
                    ByVal ADDRESS1 As String,  _
                    ByVal ADDRESS2 As String,  _
                    ByVal GOODS_UPPERBOUND_01 As Integer,  _
                    ByVal GOODS_UPPERBOUND_02 As Integer,  _
                    ByVal GOODS_UPPERBOUND_03 As Integer,  _
                    ByVal GOODS_UPPERBOUND_04 As Integer,  _
                    ByVal GOODS_UPPERBOUND_05 As Integer,  _
                    ByVal DEP_PLACE_CD As String,  _
                    ByVal ARR_PLACE_COUNTRY_CD As String,  _
                    ByVal CARRIER_CD As String,  _
                    ByVal BELONG_SOCIETY As String,  _
                    ByVal SALES_TIME As String,  _
                    ByVal HANDLE_CHIEF_NAME As String,  _
                    ByVal NO_IMAGE_IMAGE_URL As String,  _
                    ByVal SITE_CD As String,  _
                    ByVal PARENT_DEPARTMENT_CD As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_RT_CD As String,  _
                    ByVal EDIT_EMP_CD As String,  _
                    ByVal TRVL_ADD_NO As String,  _
                    ByVal TOUR_INQUIRY_CD_PREFIX As String,  _
                    ByVal REPLY_TO As Boolean,  _
                    ByVal OVERSEAS_DOMESTIC_KBN As String,  _
                    ByVal LAT_LONG As String,  _
                    ByVal MANAGER_NM As String) As M071_RT_DEPARTMENTRow
            Dim rowM071_RT_DEPARTMENTRow As M071_RT_DEPARTMENTRow = CType(Me.NewRow,M071_RT_DEPARTMENTRow)
            ' Example: GOODS_UPPERBOUND_01 sits at index 9 of this array, EDIT_TIME at 23 and
            ' REPLY_TO at 28, matching their column ordinals, so ItemArray stores each value in
            ' the column of the same position.
            Dim columnValuesArray() As Object = New Object() {RT_CD, DEPARTMENT_CD, DEPARTMENT_NM_JP, DEPARTMENT_NM_KANA, DEPARTMENT_NM_E, ZIPCODE, PREFECTURE, ADDRESS1, ADDRESS2, GOODS_UPPERBOUND_01, GOODS_UPPERBOUND_02, GOODS_UPPERBOUND_03, GOODS_UPPERBOUND_04, GOODS_UPPERBOUND_05, DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD, CARRIER_CD, BELONG_SOCIETY, SALES_TIME, HANDLE_CHIEF_NAME, NO_IMAGE_IMAGE_URL, SITE_CD, PARENT_DEPARTMENT_CD, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD, TRVL_ADD_NO, TOUR_INQUIRY_CD_PREFIX, REPLY_TO, OVERSEAS_DOMESTIC_KBN, LAT_LONG, MANAGER_NM}
            rowM071_RT_DEPARTMENTRow.ItemArray = columnValuesArray
            ' Constraint checks run on Rows.Add. A key pair already present fails here, the row is
            ' not added, and nothing is returned.
            Me.Rows.Add(rowM071_RT_DEPARTMENTRow)
            Return rowM071_RT_DEPARTMENTRow
        End Function
        
        ''' <summary>
        ''' Looks up a row by primary key, which InitClass defines through Constraint1 with
        ''' isPrimaryKey True. Values go in key order, RT_CD first, and the result is Nothing when
        ''' no row has the pair. Example: passing "A" and "B" matches the row whose RT_CD is "A" and
        ''' DEPARTMENT_CD is "B"; case sensitivity follows the table's CaseSensitive setting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDDEPARTMENT_CD(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String) As M071_RT_DEPARTMENTRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, DEPARTMENT_CD}),M071_RT_DEPARTMENTRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows directly. For Each over the table therefore yields DataRow objects,
        ''' which callers cast to M071_RT_DEPARTMENTRow; deleted rows are included.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the new table through CreateInstance and copies the schema without
        ''' rows. InitVars then binds the clone's column fields to its own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As M071_RT_DEPARTMENTDataTable = CType(MyBase.Clone,M071_RT_DEPARTMENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets base operations such as Clone create this typed class instead of a plain DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New M071_RT_DEPARTMENTDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A missing name yields Nothing without any error, so
        ''' the failure appears later, when a row property or Column property uses that field.
        ''' Called after Clone, after serialization and from the DataSet's InitVars.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnDEPARTMENT_CD = MyBase.Columns("DEPARTMENT_CD")
            Me.columnDEPARTMENT_NM_JP = MyBase.Columns("DEPARTMENT_NM_JP")
            Me.columnDEPARTMENT_NM_KANA = MyBase.Columns("DEPARTMENT_NM_KANA")
            Me.columnDEPARTMENT_NM_E = MyBase.Columns("DEPARTMENT_NM_E")
            Me.columnZIPCODE = MyBase.Columns("ZIPCODE")
            Me.columnPREFECTURE = MyBase.Columns("PREFECTURE")
            Me.columnADDRESS1 = MyBase.Columns("ADDRESS1")
            Me.columnADDRESS2 = MyBase.Columns("ADDRESS2")
            Me.columnGOODS_UPPERBOUND_01 = MyBase.Columns("GOODS_UPPERBOUND_01")
            Me.columnGOODS_UPPERBOUND_02 = MyBase.Columns("GOODS_UPPERBOUND_02")
            Me.columnGOODS_UPPERBOUND_03 = MyBase.Columns("GOODS_UPPERBOUND_03")
            Me.columnGOODS_UPPERBOUND_04 = MyBase.Columns("GOODS_UPPERBOUND_04")
            Me.columnGOODS_UPPERBOUND_05 = MyBase.Columns("GOODS_UPPERBOUND_05")
            Me.columnDEP_PLACE_CD = MyBase.Columns("DEP_PLACE_CD")
            Me.columnARR_PLACE_COUNTRY_CD = MyBase.Columns("ARR_PLACE_COUNTRY_CD")
            Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
            Me.columnBELONG_SOCIETY = MyBase.Columns("BELONG_SOCIETY")
            Me.columnSALES_TIME = MyBase.Columns("SALES_TIME")
            Me.columnHANDLE_CHIEF_NAME = MyBase.Columns("HANDLE_CHIEF_NAME")
            Me.columnNO_IMAGE_IMAGE_URL = MyBase.Columns("NO_IMAGE_IMAGE_URL")
            Me.columnSITE_CD = MyBase.Columns("SITE_CD")
            Me.columnPARENT_DEPARTMENT_CD = MyBase.Columns("PARENT_DEPARTMENT_CD")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
            Me.columnTRVL_ADD_NO = MyBase.Columns("TRVL_ADD_NO")
            Me.columnTOUR_INQUIRY_CD_PREFIX = MyBase.Columns("TOUR_INQUIRY_CD_PREFIX")
            Me.columnREPLY_TO = MyBase.Columns("REPLY_TO")
            Me.columnOVERSEAS_DOMESTIC_KBN = MyBase.Columns("OVERSEAS_DOMESTIC_KBN")
            Me.columnLAT_LONG = MyBase.Columns("LAT_LONG")
            Me.columnMANAGER_NM = MyBase.Columns("MANAGER_NM")
        End Sub
        
        ''' <summary>
        ''' Creates the 32 columns in a fixed order, which gives them the ordinals 0 to 31 used by
        ''' ItemArray in AddM071_RT_DEPARTMENTRow. The key constraint follows, then the null and
        ''' length rules. Each column maps to an XML element and has no expression.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New Global.System.Data.DataColumn("RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnDEPARTMENT_CD = New Global.System.Data.DataColumn("DEPARTMENT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_CD)
            Me.columnDEPARTMENT_NM_JP = New Global.System.Data.DataColumn("DEPARTMENT_NM_JP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_NM_JP)
            Me.columnDEPARTMENT_NM_KANA = New Global.System.Data.DataColumn("DEPARTMENT_NM_KANA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_NM_KANA)
            Me.columnDEPARTMENT_NM_E = New Global.System.Data.DataColumn("DEPARTMENT_NM_E", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_NM_E)
            Me.columnZIPCODE = New Global.System.Data.DataColumn("ZIPCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZIPCODE)
            Me.columnPREFECTURE = New Global.System.Data.DataColumn("PREFECTURE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPREFECTURE)
            Me.columnADDRESS1 = New Global.System.Data.DataColumn("ADDRESS1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS1)
            Me.columnADDRESS2 = New Global.System.Data.DataColumn("ADDRESS2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADDRESS2)
            Me.columnGOODS_UPPERBOUND_01 = New Global.System.Data.DataColumn("GOODS_UPPERBOUND_01", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_UPPERBOUND_01)
            Me.columnGOODS_UPPERBOUND_02 = New Global.System.Data.DataColumn("GOODS_UPPERBOUND_02", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_UPPERBOUND_02)
            Me.columnGOODS_UPPERBOUND_03 = New Global.System.Data.DataColumn("GOODS_UPPERBOUND_03", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_UPPERBOUND_03)
            Me.columnGOODS_UPPERBOUND_04 = New Global.System.Data.DataColumn("GOODS_UPPERBOUND_04", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_UPPERBOUND_04)
            Me.columnGOODS_UPPERBOUND_05 = New Global.System.Data.DataColumn("GOODS_UPPERBOUND_05", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_UPPERBOUND_05)
            Me.columnDEP_PLACE_CD = New Global.System.Data.DataColumn("DEP_PLACE_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEP_PLACE_CD)
            Me.columnARR_PLACE_COUNTRY_CD = New Global.System.Data.DataColumn("ARR_PLACE_COUNTRY_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARR_PLACE_COUNTRY_CD)
            Me.columnCARRIER_CD = New Global.System.Data.DataColumn("CARRIER_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCARRIER_CD)
            Me.columnBELONG_SOCIETY = New Global.System.Data.DataColumn("BELONG_SOCIETY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBELONG_SOCIETY)
            Me.columnSALES_TIME = New Global.System.Data.DataColumn("SALES_TIME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALES_TIME)
            Me.columnHANDLE_CHIEF_NAME = New Global.System.Data.DataColumn("HANDLE_CHIEF_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHANDLE_CHIEF_NAME)
            Me.columnNO_IMAGE_IMAGE_URL = New Global.System.Data.DataColumn("NO_IMAGE_IMAGE_URL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_IMAGE_IMAGE_URL)
            Me.columnSITE_CD = New Global.System.Data.DataColumn("SITE_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSITE_CD)
            Me.columnPARENT_DEPARTMENT_CD = New Global.System.Data.DataColumn("PARENT_DEPARTMENT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPARENT_DEPARTMENT_CD)
            Me.columnEDIT_TIME = New Global.System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New Global.System.Data.DataColumn("EDIT_RT_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New Global.System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            Me.columnTRVL_ADD_NO = New Global.System.Data.DataColumn("TRVL_ADD_NO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRVL_ADD_NO)
            Me.columnTOUR_INQUIRY_CD_PREFIX = New Global.System.Data.DataColumn("TOUR_INQUIRY_CD_PREFIX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOUR_INQUIRY_CD_PREFIX)
            Me.columnREPLY_TO = New Global.System.Data.DataColumn("REPLY_TO", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREPLY_TO)
            Me.columnOVERSEAS_DOMESTIC_KBN = New Global.System.Data.DataColumn("OVERSEAS_DOMESTIC_KBN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVERSEAS_DOMESTIC_KBN)
            Me.columnLAT_LONG = New Global.System.Data.DataColumn("LAT_LONG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLAT_LONG)
            Me.columnMANAGER_NM = New Global.System.Data.DataColumn("MANAGER_NM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANAGER_NM)
            ' Constraint1 spans RT_CD and DEPARTMENT_CD; with isPrimaryKey True it also becomes
            ' the table's PrimaryKey, which Rows.Find relies on. Uniqueness applies to the pair:
            ' rows (A, X) and (A, Y) can coexist, but a second (A, X) cannot.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRT_CD, Me.columnDEPARTMENT_CD}, true))
            ' Only the two key columns reject DBNull. The other 30 columns allow it, which is why
            ' each of them has an IsNull and SetNull helper in the row class.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength limits string values by character count, and assigning a longer string
            ' throws. Example: ZIPCODE allows 7 characters, so a 7-character value is accepted and
            ' an 8-character one is rejected. PREFECTURE and OVERSEAS_DOMESTIC_KBN allow only 2.
            Me.columnRT_CD.MaxLength = 20
            Me.columnDEPARTMENT_CD.AllowDBNull = false
            Me.columnDEPARTMENT_CD.MaxLength = 20
            Me.columnDEPARTMENT_NM_JP.MaxLength = 200
            Me.columnDEPARTMENT_NM_KANA.MaxLength = 200
            Me.columnDEPARTMENT_NM_E.MaxLength = 200
            Me.columnZIPCODE.MaxLength = 7
            Me.columnPREFECTURE.MaxLength = 2
            Me.columnADDRESS1.MaxLength = 200
            Me.columnADDRESS2.MaxLength = 200
            ' DEP_PLACE_CD, ARR_PLACE_COUNTRY_CD and CARRIER_CD have the table's largest limit,
            ' 1000 characters.
            Me.columnDEP_PLACE_CD.MaxLength = 1000
            Me.columnARR_PLACE_COUNTRY_CD.MaxLength = 1000
            Me.columnCARRIER_CD.MaxLength = 1000
            Me.columnBELONG_SOCIETY.MaxLength = 200
            Me.columnSALES_TIME.MaxLength = 200
            Me.columnHANDLE_CHIEF_NAME.MaxLength = 200
            Me.columnNO_IMAGE_IMAGE_URL.MaxLength = 500
            Me.columnSITE_CD.MaxLength = 100
            ' PARENT_DEPARTMENT_CD has the same 20-character limit as DEPARTMENT_CD, so any
            ' DEPARTMENT_CD value fits here; no constraint in this table links the two columns.
            Me.columnPARENT_DEPARTMENT_CD.MaxLength = 20
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
            Me.columnTRVL_ADD_NO.MaxLength = 40
            Me.columnTOUR_INQUIRY_CD_PREFIX.MaxLength = 40
            Me.columnOVERSEAS_DOMESTIC_KBN.MaxLength = 2
            Me.columnLAT_LONG.MaxLength = 200
            Me.columnMANAGER_NM.MaxLength = 200
        End Sub
        
        ''' <summary>
        ''' Returns a detached typed row in which every column is DBNull, since no defaults are set.
        ''' The row joins the table only through AddM071_RT_DEPARTMENTRow or Rows.Add, and both key
        ''' columns must be assigned before that.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM071_RT_DEPARTMENTRow() As M071_RT_DEPARTMENTRow
            Return CType(Me.NewRow,M071_RT_DEPARTMENTRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this to construct rows. Returning the typed row is what lets the
        ''' CType casts in NewM071_RT_DEPARTMENTRow, Item and the event overrides succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New M071_RT_DEPARTMENTRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to the base table, which matches what NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(M071_RT_DEPARTMENTRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so listeners of the untyped RowChanged event run before the
        ''' typed one. e.Row is cast to the typed row, and e.Action is passed through unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M071_RT_DEPARTMENTRowChanged(Me, New M071_RT_DEPARTMENTRowChangeEvent(CType(e.Row,M071_RT_DEPARTMENTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Same order for the pending change: the base RowChanging event first, then
        ''' M071_RT_DEPARTMENTRowChanging with the typed row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M071_RT_DEPARTMENTRowChanging(Me, New M071_RT_DEPARTMENTRowChangeEvent(CType(e.Row,M071_RT_DEPARTMENTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The base RowDeleted event fires first, then the typed one. The row passed along is
        ''' already in the Deleted state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M071_RT_DEPARTMENTRowDeleted(Me, New M071_RT_DEPARTMENTRowChangeEvent(CType(e.Row,M071_RT_DEPARTMENTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the deletion is still pending, so handlers can still read the row's current
        ''' values here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M071_RT_DEPARTMENTRowDeleting(Me, New M071_RT_DEPARTMENTRowChangeEvent(CType(e.Row,M071_RT_DEPARTMENTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of Rows instead of marking it Deleted, so no pending
        ''' deletion remains for a later update to act on. Calling Delete on the row keeps the
        ''' deletion pending instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM071_RT_DEPARTMENTRow(ByVal row As M071_RT_DEPARTMENTRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table class. The returned complex type is a sequence of any
        ''' number of elements from the XML Schema namespace, which carry the inline XSD. These are
        ''' followed by one element from the DiffGram namespace, which carries the data; both
        ''' wildcards are processed laxly. Two fixed attributes name the DataSet namespace and this
        ''' table class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new DataSet instance supplies the namespace for the fixed attribute and the XSD
            ' registered in xs; the table's schema is published as part of the DataSet's schema.
            Dim ds As M071_RT_DEPARTMENT_DataSet = New M071_RT_DEPARTMENT_DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue makes the schema elements optional and
            ' unbounded in number.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1, combined with the default MaxOccurs of 1, requires exactly one DiffGram
            ' element.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values let a reader of the schema recover which DataSet namespace and which
            ' typed table class it describes.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M071_RT_DEPARTMENTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same check as in GetTypedDataSetSchema. The XSD goes into s1 and each registered
            ' schema of that namespace into s2. The new schema is added only if no candidate has
            ' the same length and passes the byte scan.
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
            ' Reached when xs had no schema for this namespace or no candidate matched, so the
            ' DataSet's XSD is registered here.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M071_RT_DEPARTMENTRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table cached when the row is built, so each accessor reaches the column fields
        ''' without casting Table again.
        ''' </summary>
        Private tableM071_RT_DEPARTMENT As M071_RT_DEPARTMENTDataTable
        
        ''' <summary>
        ''' Rows come from the typed table's NewRowFromBuilder, so Table is the typed table and the
        ''' cast succeeds. A builder from any other table would make the cast throw
        ''' InvalidCastException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM071_RT_DEPARTMENT = CType(Me.Table,M071_RT_DEPARTMENTDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column, ordinal 0, up to 20 characters. The getter has no DBNull handling: on a new
        ''' row whose key is still unset, the cast throws a plain InvalidCastException rather than
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM071_RT_DEPARTMENT.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second key column, ordinal 1, up to 20 characters. Changing it on a row already in the
        ''' table rechecks the key pair against every other row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_CD() As String
            Get
                Return CType(Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable columns follow this pattern: casting DBNull raises InvalidCastException, which
        ''' is rethrown as StrongTypingException. The new exception carries a message naming the
        ''' table and column, with the original as inner exception. Callers test
        ''' IsDEPARTMENT_NM_JPNull before reading. Ordinal 2, up to 200 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_NM_JP() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_JPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'DEPARTMENT_NM_JP' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_JPColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 3, up to 200 characters; an unset value throws StrongTypingException, so check
        ''' IsDEPARTMENT_NM_KANANull before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_NM_KANA() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_KANAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'DEPARTMENT_NM_KANA' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_KANAColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 4, same 200-character limit as the other two name columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_NM_E() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_EColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'DEPARTMENT_NM_E' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_EColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 5, at most 7 characters. An 8-character assignment through the setter throws
        ''' before the row changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZIPCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.ZIPCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'ZIPCODE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.ZIPCODEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 6, limited to 2 characters, one of the two narrowest columns alongside
        ''' OVERSEAS_DOMESTIC_KBN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PREFECTURE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.PREFECTUREColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'PREFECTURE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.PREFECTUREColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 7, up to 200 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS1() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.ADDRESS1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'ADDRESS1' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.ADDRESS1Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 8, up to 200 characters, with the same DBNull handling as ADDRESS1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ADDRESS2() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.ADDRESS2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'ADDRESS2' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.ADDRESS2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column, ordinal 9. Casting DBNull to Integer also throws InvalidCastException,
        ''' so an unset value surfaces as StrongTypingException instead of reading as 0. Clearing
        ''' the value requires SetGOODS_UPPERBOUND_01Null, because the setter only accepts an
        ''' Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_UPPERBOUND_01() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_01Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'GOODS_UPPERBOUND_01' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_01Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, ordinal 10, with the same unset-value behaviour as GOODS_UPPERBOUND_01.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_UPPERBOUND_02() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_02Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'GOODS_UPPERBOUND_02' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_02Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, ordinal 11; test IsGOODS_UPPERBOUND_03Null first to tell unset from 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_UPPERBOUND_03() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_03Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'GOODS_UPPERBOUND_03' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_03Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, ordinal 12.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_UPPERBOUND_04() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_04Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'GOODS_UPPERBOUND_04' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_04Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer, ordinal 13, the last of the five GOODS_UPPERBOUND columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_UPPERBOUND_05() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_05Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'GOODS_UPPERBOUND_05' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_05Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 14, up to 1000 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEP_PLACE_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.DEP_PLACE_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'DEP_PLACE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.DEP_PLACE_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 15, up to 1000 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ARR_PLACE_COUNTRY_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.ARR_PLACE_COUNTRY_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'ARR_PLACE_COUNTRY_CD' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.ARR_PLACE_COUNTRY_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 16, up to 1000 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CARRIER_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.CARRIER_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'CARRIER_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.CARRIER_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 17, up to 200 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BELONG_SOCIETY() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.BELONG_SOCIETYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'BELONG_SOCIETY' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.BELONG_SOCIETYColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 18. Despite its name it holds a String of up to 200 characters, not a Date, so
        ''' no date conversion happens here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALES_TIME() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.SALES_TIMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'SALES_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.SALES_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 19, up to 200 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HANDLE_CHIEF_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.HANDLE_CHIEF_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'HANDLE_CHIEF_NAME' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.HANDLE_CHIEF_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 20, up to 500 characters; the value is stored as text and never checked as an
        ''' address.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NO_IMAGE_IMAGE_URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.NO_IMAGE_IMAGE_URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'NO_IMAGE_IMAGE_URL' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.NO_IMAGE_IMAGE_URLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 21, up to 100 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SITE_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.SITE_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'SITE_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.SITE_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 22, up to 20 characters; a value here is not required to match any DEPARTMENT_CD
        ''' in the table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PARENT_DEPARTMENT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.PARENT_DEPARTMENT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'PARENT_DEPARTMENT_CD' の値は DBNu"& _ 
                            "ll です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.PARENT_DEPARTMENT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column, ordinal 23. An unset value throws StrongTypingException rather than
        ''' returning Date's default, so IsEDIT_TIMENull is the way to detect it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.EDIT_TIMEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 24, up to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.EDIT_RT_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 25, up to 20 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.EDIT_EMP_CDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 26, up to 40 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRVL_ADD_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.TRVL_ADD_NOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'TRVL_ADD_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.TRVL_ADD_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 27, up to 40 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOUR_INQUIRY_CD_PREFIX() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.TOUR_INQUIRY_CD_PREFIXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'TOUR_INQUIRY_CD_PREFIX' の値は DB"& _ 
                            "Null です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.TOUR_INQUIRY_CD_PREFIXColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column, ordinal 28. An unset value throws StrongTypingException instead of
        ''' reading as False, so IsREPLY_TONull separates unset from False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REPLY_TO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.REPLY_TOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'REPLY_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.REPLY_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 29, limited to 2 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERSEAS_DOMESTIC_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.OVERSEAS_DOMESTIC_KBNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'OVERSEAS_DOMESTIC_KBN' の値は DBN"& _ 
                            "ull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.OVERSEAS_DOMESTIC_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 30. A single String of up to 200 characters; nothing here splits or parses it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LAT_LONG() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.LAT_LONGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'LAT_LONG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.LAT_LONGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Ordinal 31, the last column, up to 200 characters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MANAGER_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM071_RT_DEPARTMENT.MANAGER_NMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("テーブル 'M071_RT_DEPARTMENT' にある列 'MANAGER_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM071_RT_DEPARTMENT.MANAGER_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull compares the stored value with DBNull; an empty string counts as a value, not as
        ''' null. After SetDEPARTMENT_NM_JPNull this returns True, and the getter throws until a new
        ''' value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPARTMENT_NM_JPNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_JPColumn)
        End Function
        
        ''' <summary>
        ''' Stores Convert.DBNull, which is DBNull.Value; allowed because the column permits nulls,
        ''' unlike the key columns, which have no such method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPARTMENT_NM_JPNull()
            Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_JPColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when DEPARTMENT_NM_KANA holds DBNull, including on a new row where it was never
        ''' set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPARTMENT_NM_KANANull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_KANAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPARTMENT_NM_KANANull()
            Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_KANAColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for the DEPARTMENT_NM_E getter, which throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEPARTMENT_NM_ENull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_EColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEPARTMENT_NM_ENull()
            Me(Me.tableM071_RT_DEPARTMENT.DEPARTMENT_NM_EColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The only way to tell an unset ZIPCODE from a stored value without catching
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZIPCODENull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.ZIPCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZIPCODENull()
            Me(Me.tableM071_RT_DEPARTMENT.ZIPCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for PREFECTURE; an unset row reports True here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPREFECTURENull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.PREFECTUREColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPREFECTURENull()
            Me(Me.tableM071_RT_DEPARTMENT.PREFECTUREColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ADDRESS1.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS1Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.ADDRESS1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS1Null()
            Me(Me.tableM071_RT_DEPARTMENT.ADDRESS1Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ADDRESS2.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsADDRESS2Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.ADDRESS2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetADDRESS2Null()
            Me(Me.tableM071_RT_DEPARTMENT.ADDRESS2Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an unset GOODS_UPPERBOUND_01 from a stored 0, which the getter cannot do.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_UPPERBOUND_01Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_01Column)
        End Function
        
        ''' <summary>
        ''' After this call GOODS_UPPERBOUND_01 reads as null again. It can only be refilled through
        ''' the Integer setter or ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_UPPERBOUND_01Null()
            Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_01Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Unset versus 0 for GOODS_UPPERBOUND_02.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_UPPERBOUND_02Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_UPPERBOUND_02Null()
            Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_02Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Unset versus 0 for GOODS_UPPERBOUND_03.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_UPPERBOUND_03Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_UPPERBOUND_03Null()
            Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_03Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Unset versus 0 for GOODS_UPPERBOUND_04.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_UPPERBOUND_04Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_UPPERBOUND_04Null()
            Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_04Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Unset versus 0 for GOODS_UPPERBOUND_05.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_UPPERBOUND_05Null() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_05Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_UPPERBOUND_05Null()
            Me(Me.tableM071_RT_DEPARTMENT.GOODS_UPPERBOUND_05Column) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for DEP_PLACE_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDEP_PLACE_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.DEP_PLACE_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDEP_PLACE_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.DEP_PLACE_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for ARR_PLACE_COUNTRY_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsARR_PLACE_COUNTRY_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.ARR_PLACE_COUNTRY_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetARR_PLACE_COUNTRY_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.ARR_PLACE_COUNTRY_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for CARRIER_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCARRIER_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.CARRIER_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCARRIER_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.CARRIER_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for BELONG_SOCIETY.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBELONG_SOCIETYNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.BELONG_SOCIETYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBELONG_SOCIETYNull()
            Me(Me.tableM071_RT_DEPARTMENT.BELONG_SOCIETYColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for SALES_TIME; an empty string is a value, not DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALES_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.SALES_TIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALES_TIMENull()
            Me(Me.tableM071_RT_DEPARTMENT.SALES_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for HANDLE_CHIEF_NAME.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsHANDLE_CHIEF_NAMENull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.HANDLE_CHIEF_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetHANDLE_CHIEF_NAMENull()
            Me(Me.tableM071_RT_DEPARTMENT.HANDLE_CHIEF_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for NO_IMAGE_IMAGE_URL.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNO_IMAGE_IMAGE_URLNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.NO_IMAGE_IMAGE_URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNO_IMAGE_IMAGE_URLNull()
            Me(Me.tableM071_RT_DEPARTMENT.NO_IMAGE_IMAGE_URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for SITE_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSITE_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.SITE_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSITE_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.SITE_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for PARENT_DEPARTMENT_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPARENT_DEPARTMENT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.PARENT_DEPARTMENT_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPARENT_DEPARTMENT_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.PARENT_DEPARTMENT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tells an unset EDIT_TIME apart from any stored Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' Clears EDIT_TIME. AddM071_RT_DEPARTMENTRow cannot leave this column null, because its
        ''' EDIT_TIME parameter is a Date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM071_RT_DEPARTMENT.EDIT_TIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for EDIT_RT_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.EDIT_RT_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.EDIT_RT_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for EDIT_EMP_CD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.EDIT_EMP_CDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM071_RT_DEPARTMENT.EDIT_EMP_CDColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for TRVL_ADD_NO.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTRVL_ADD_NONull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.TRVL_ADD_NOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTRVL_ADD_NONull()
            Me(Me.tableM071_RT_DEPARTMENT.TRVL_ADD_NOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for TOUR_INQUIRY_CD_PREFIX.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTOUR_INQUIRY_CD_PREFIXNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.TOUR_INQUIRY_CD_PREFIXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTOUR_INQUIRY_CD_PREFIXNull()
            Me(Me.tableM071_RT_DEPARTMENT.TOUR_INQUIRY_CD_PREFIXColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates unset from False for REPLY_TO; the Boolean getter alone cannot make that
        ''' distinction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREPLY_TONull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.REPLY_TOColumn)
        End Function
        
        ''' <summary>
        ''' Puts REPLY_TO back to unset, a third state beside True and False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREPLY_TONull()
            Me(Me.tableM071_RT_DEPARTMENT.REPLY_TOColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for OVERSEAS_DOMESTIC_KBN.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOVERSEAS_DOMESTIC_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.OVERSEAS_DOMESTIC_KBNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOVERSEAS_DOMESTIC_KBNNull()
            Me(Me.tableM071_RT_DEPARTMENT.OVERSEAS_DOMESTIC_KBNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for LAT_LONG.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLAT_LONGNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.LAT_LONGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLAT_LONGNull()
            Me(Me.tableM071_RT_DEPARTMENT.LAT_LONGColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Guard for MANAGER_NM, the last nullable column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMANAGER_NMNull() As Boolean
            Return Me.IsNull(Me.tableM071_RT_DEPARTMENT.MANAGER_NMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMANAGER_NMNull()
            Me(Me.tableM071_RT_DEPARTMENT.MANAGER_NMColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M071_RT_DEPARTMENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns. For the RowDeleted event the row is already in the Deleted
        ''' state, and reading its current values throws.
        ''' </summary>
        Private eventRow As M071_RT_DEPARTMENTRow
        
        ''' <summary>
        ''' The DataRowAction copied from the base event arguments, such as Add, Change or Delete.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Stores row and action as given. Each of the table's four On... overrides creates one
        ''' instance per event raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M071_RT_DEPARTMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed row as passed by the table; no copy is made, so changes made through it affect the
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M071_RT_DEPARTMENTRow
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
