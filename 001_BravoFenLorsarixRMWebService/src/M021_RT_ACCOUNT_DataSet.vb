' Defines a strongly typed ADO.NET DataSet that holds one table, M021_RT_ACCOUNT, with 22 columns
' and a primary key on the pair RT_CD and ACCOUNT_CD. The outer class builds its schema in
' InitClass by creating the nested table class, which creates its own columns, key and length
' limits. Rows come out of that table as M021_RT_ACCOUNTRow objects, whose properties read and
' write through the table's cached DataColumn fields. Those cached references are shared state:
' the dataset's table field and the table's column fields must be re-read by InitVars whenever the
' schema is rebuilt, as happens after deserialization, cloning, XML reading or removal of the
' table. Two shared schema-provider functions describe the dataset and the table to XmlSerializer,
' adding the dataset's XSD to the caller's schema set unless a matching one is already there.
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
''' Typed DataSet with a single table. Serializable, together with the protected (info, context)
''' constructor, supports runtime serialization, and XmlSchemaProvider names GetTypedDataSetSchema
''' as the method XmlSerializer calls to describe this type instead of reflecting over its public
''' members; XmlRoot fixes the root element name to M021_RT_ACCOUNT_DataSet.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M021_RT_ACCOUNT_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M021_RT_ACCOUNT_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the typed table inside MyBase.Tables, returned by the M021_RT_ACCOUNT
    ''' property. InitClass sets it to the new table and InitVars re-reads it by name; if no table
    ''' of that name is present the lookup yields Nothing and so does the property, and if a plain
    ''' DataTable of that name is present the CType fails with InvalidCastException.
    ''' </summary>
    Private tableM021_RT_ACCOUNT As M021_RT_ACCOUNTDataTable
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode; it starts as IncludeSchema,
    ''' InitClass assigns the same value again, and Clone copies it to the new instance. The
    ''' deserialization paths choose their branch from the mode recorded in the incoming data, not
    ''' from this field.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds an empty dataset containing the table and its columns. BeginInit and EndInit bracket
    ''' the schema setup so the DataSet treats it as one initialization. The SchemaChanged handler
    ''' is attached only after InitClass has added the table, and because it reacts only to
    ''' removals, later additions of tables never refresh the cached field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        ' The same delegate is attached to both the Tables and the Relations collections, so
        ' removing a relation also triggers an InitVars pass.
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Serialization constructor. Passing False as the third base argument stops the base DataSet
    ''' from building the schema itself, so this constructor reconstructs it: by binding fields for
    ''' the binary format, or from the "XmlSchema" entry of the SerializationInfo otherwise. Both
    ''' paths end by attaching the SchemaChanged handler so removal tracking also works on the
    ''' deserialized instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary format the base constructor has already restored the tables, each through
        ' the table's own serialization constructor, which runs the table's InitVars; so only the
        ' dataset-level field needs binding, InitVars(False) skips re-binding the columns, and the
        ' method returns before any schema string is read.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema text is read before the mode check because both branches parse it; a missing
        ' "XmlSchema" entry makes GetValue throw SerializationException.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' IncludeSchema path: the schema is first loaded into a scratch untyped DataSet so
            ' that its table can be replaced by a typed M021_RT_ACCOUNTDataTable, which a plain
            ' ReadXmlSchema into Me would not produce.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' When the incoming schema has no table with this name, nothing typed is added and the
            ' later InitVars leaves the table field Nothing; any other tables in the schema still
            ' arrive through the Merge below as plain DataTables.
            If (Not (ds.Tables("M021_RT_ACCOUNT")) Is Nothing) Then
                ' The copy constructor takes only the table name, prefix, minimum capacity and
                ' those case, locale and namespace settings that differ from the source dataset;
                ' no columns are copied here, they come in through the Merge.
                MyBase.Tables.Add(New M021_RT_ACCOUNTDataTable(ds.Tables("M021_RT_ACCOUNT")))
            End If
            ' Dataset-level settings are copied before the Merge so the merged schema uses the
            ' incoming name, namespace, locale and case rules; EnforceConstraints is copied too,
            ' so a sender that had constraints switched off keeps them off here.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add adds to the typed table
            ' every column it lacks, which at this point is all of them, plus any other tables and
            ' relations in ds; ds holds schema only here, so no rows move.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' The columns now exist, so the full InitVars binds both the dataset field and the
            ' table's 22 column fields.
            Me.InitVars
        Else
            ' ExcludeSchema path: the schema is applied straight to Me, without a scratch dataset
            ' and without an InitVars call in this branch.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema is in place, because GetSerializationData fills
        ' the existing tables and needs their columns.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed access to the single table. It returns the cached field rather than looking the table
    ''' up, so it reflects the last InitClass or InitVars call and becomes Nothing after the table
    ''' is removed from Tables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M021_RT_ACCOUNT() As M021_RT_ACCOUNTDataTable
        Get
            Return Me.tableM021_RT_ACCOUNT
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode is browsable and so Clone and InitClass can carry it; the getter and
    ''' setter only move the value in and out of _schemaSerializationMode.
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
    ''' Shadows the base Tables only to hide it from designer serialization; it returns the same
    ''' collection, so adding or removing tables through it has exactly the effect of MyBase.Tables.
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
    ''' Same as Tables, for relations; removing a relation through this collection raises
    ''' CollectionChanged and so runs SchemaChanged.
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
    ''' Override the base DataSet calls when it needs the derived schema built, as in
    ''' deserialization that asks the base to construct the schema. It repeats InitClass inside
    ''' BeginInit and EndInit but, unlike the public constructor, attaches no SchemaChanged
    ''' handlers.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone yields an instance of this type carrying the same schema and no rows.
    ''' InitVars then re-reads the table by name from the clone's own Tables so its typed fields
    ''' point at the clone's table and columns; the mode is copied explicitly because it lives in a
    ''' private field the base Clone does not copy.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As M021_RT_ACCOUNT_DataSet = CType(MyBase.Clone,M021_RT_ACCOUNT_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing out the Tables collection;
    ''' the table is rebuilt by InitClass instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing out the Relations collection,
    ''' which InitClass never populates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Called when XmlSerializer reads this dataset from XML. With an inline schema the reader's
    ''' content replaces everything: Reset empties the dataset, the XML is parsed into a scratch
    ''' DataSet, and the typed table and settings are rebuilt the same way as in the serialization
    ''' constructor. Without an inline schema the XML is read into the existing schema and InitVars
    ''' rebinds the fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset removes the existing typed table first; without it, adding a second table
            ' named M021_RT_ACCOUNT below would throw DuplicateNameException.
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M021_RT_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New M021_RT_ACCOUNTDataTable(ds.Tables("M021_RT_ACCOUNT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Unlike the constructor's Merge, ds here holds rows as well as schema, so this call
            ' both adds the missing columns to the empty typed table and copies the data.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Reads into the current schema, so the existing typed table receives the rows;
            ' InitVars afterwards rebinds the fields in case ReadXml changed the columns.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the dataset's schema as an XmlSchema object by writing the XSD text into memory and
    ''' parsing it back; both schema-provider functions use it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The rewind is required: after writing, the stream position is at the end and
        ' XmlSchema.Read would find no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full binding pass: rebinds the dataset field and then the table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' initTable False is used only by the binary deserialization path, where the table has already
    ''' bound its own columns.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' A lookup by name rather than a kept reference, so after deserialization, Clone or Merge
        ' the field follows whichever table now holds that name.
        Me.tableM021_RT_ACCOUNT = CType(MyBase.Tables("M021_RT_ACCOUNT"),M021_RT_ACCOUNTDataTable)
        If (initTable = true) Then
            ' Guard for the absent-table case: the field is then Nothing and calling InitVars on
            ' it would throw NullReferenceException.
            If (Not (Me.tableM021_RT_ACCOUNT) Is Nothing) Then
                Me.tableM021_RT_ACCOUNT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Schema setup shared by the public constructor and InitializeDerivedDataSet. Namespace sets
    ''' the XML namespace of written documents and is the value both schema-provider functions
    ''' publish; EnforceConstraints True makes the table's primary key reject duplicates as rows are
    ''' added.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M021_RT_ACCOUNT_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M021_RT_ACCOUNT_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' The typed table's own constructor builds its columns and key, so the full schema already
        ' exists when the table is added here.
        Me.tableM021_RT_ACCOUNT = New M021_RT_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableM021_RT_ACCOUNT)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from writing out the M021_RT_ACCOUNT
    ''' property's content.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM021_RT_ACCOUNT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Handler for CollectionChanged on both Tables and Relations. Only Remove triggers work:
    ''' InitVars re-looks up the table, so after Tables.Remove("M021_RT_ACCOUNT") the field and the
    ''' property become Nothing instead of pointing at a table no longer in the dataset; Add and
    ''' Refresh actions are ignored.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class attribute. It returns a complex type whose content is an
    ''' xs:any in the dataset's namespace, and makes sure the dataset's full XSD is in the schema
    ''' set xs so that content can be resolved against it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A throwaway instance supplies the namespace and the schema; nothing else from it is
        ' kept.
        Dim ds As M021_RT_ACCOUNT_DataSet = New M021_RT_ACCOUNT_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The set may already hold schemas for this namespace, for example when several serialized
        ' types share this dataset; each is compared with this one before anything is added.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' This dataset's schema is written once into s1; each candidate is written in turn
                ' into s2, which is reused.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) discards the previous candidate's bytes so s2 holds only the
                    ' current one.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length mismatch means the written texts differ, so the byte comparison is
                    ' skipped for that candidate.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams in step until s1 ends or a read pair differs.
                        ' Example: both 500 bytes long with the first difference at index 120;
                        ' that read moves s1 to position 121 and the loop stops, and since 121 is
                        ' not 500 the candidate is not treated as a match.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' s1 at its end counts as a match: the existing schema is kept, nothing is
                        ' added, and the Finally block still closes both streams.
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
        ' Reached when the set held no schema for this namespace or no candidate matched; the
        ' dataset's schema is then added to the set.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature for the four typed row events the table raises; the argument carries the row
    ''' already cast to M021_RT_ACCOUNTRow.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M021_RT_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As M021_RT_ACCOUNTRowChangeEvent)
    
    ''' <summary>
    ''' Typed table class. XmlSchemaProvider points XmlSerializer at GetTypedTableSchema, and
    ''' IEnumerable lets callers use For Each directly on the table to walk its rows.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M021_RT_ACCOUNTDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached DataColumn references, one field per column, 22 in all. InitClass creates them
        ''' and InitVars re-reads them by name; the column properties and every typed row accessor
        ''' go through these fields, so a field left Nothing makes the matching row property throw.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnACCOUNT_CD As DataColumn
        
        Private columnACCOUNT_NM As DataColumn
        
        Private columnFROM_DATE As DataColumn
        
        Private columnTO_DATE As DataColumn
        
        Private columnFROM_ACCOUNT_NM As DataColumn
        
        Private columnACCOUNT_KBN As DataColumn
        
        Private columnACCOUNT_NO As DataColumn
        
        Private columnACCOUNT_TYPE As DataColumn
        
        Private columnACCOUNT_NAME As DataColumn
        
        Private columnZENGIN_BANK_CD As DataColumn
        
        Private columnZENGIN_BRANCH_CD As DataColumn
        
        Private columnEXCLUSIVE_ACCOUNT_NO As DataColumn
        
        Private columnBANK_NM As DataColumn
        
        Private columnBRANCH_NM As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_RT_CD As DataColumn
        
        Private columnEDIT_EMP_CD As DataColumn
        
        Private columnRECEIPT_ERASURE_TYPE As DataColumn
        
        Private columnRECEIPT_ERASURE_ACCOUNT_NO_FROM As DataColumn
        
        Private columnRECEIPT_ERASURE_ACCOUNT_NO_TO As DataColumn
        
        Private columnINVOICE_HIDDEN_FLG As DataColumn
        
        ''' <summary>
        ''' Builds a standalone table. TableName is set before InitClass so the columns and the
        ''' "Constraint1" key are created on a table that already has its final name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M021_RT_ACCOUNT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Settings-copy constructor used when rebuilding from a parsed schema; it needs
        ''' table.DataSet to be non-Nothing because it compares against the owner's settings. Each
        ''' of case, locale and namespace is copied only when it differs from the owning dataset, so
        ''' matching values stay inherited from whichever dataset the new table joins.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives culture names: a table on "en-US"
            ' inside a dataset on "ja-JP" keeps its own locale, while equal names leave the locale
            ' inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, with no comparison against
            ' the dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores columns, rows and constraints from the serialization data;
        ''' InitVars then points the column fields at those restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column properties expose the cached fields for use with row indexers, expressions or
        ''' views; each returns Nothing until InitClass or InitVars has run.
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
        Public ReadOnly Property ACCOUNT_CDColumn() As DataColumn
            Get
                Return Me.columnACCOUNT_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_NMColumn() As DataColumn
            Get
                Return Me.columnACCOUNT_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_DATEColumn() As DataColumn
            Get
                Return Me.columnFROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_DATEColumn() As DataColumn
            Get
                Return Me.columnTO_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_ACCOUNT_NMColumn() As DataColumn
            Get
                Return Me.columnFROM_ACCOUNT_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_KBNColumn() As DataColumn
            Get
                Return Me.columnACCOUNT_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_NOColumn() As DataColumn
            Get
                Return Me.columnACCOUNT_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_TYPEColumn() As DataColumn
            Get
                Return Me.columnACCOUNT_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ACCOUNT_NAMEColumn() As DataColumn
            Get
                Return Me.columnACCOUNT_NAME
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZENGIN_BANK_CDColumn() As DataColumn
            Get
                Return Me.columnZENGIN_BANK_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ZENGIN_BRANCH_CDColumn() As DataColumn
            Get
                Return Me.columnZENGIN_BRANCH_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EXCLUSIVE_ACCOUNT_NOColumn() As DataColumn
            Get
                Return Me.columnEXCLUSIVE_ACCOUNT_NO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BANK_NMColumn() As DataColumn
            Get
                Return Me.columnBANK_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BRANCH_NMColumn() As DataColumn
            Get
                Return Me.columnBRANCH_NM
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECEIPT_ERASURE_TYPEColumn() As DataColumn
            Get
                Return Me.columnRECEIPT_ERASURE_TYPE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECEIPT_ERASURE_ACCOUNT_NO_FROMColumn() As DataColumn
            Get
                Return Me.columnRECEIPT_ERASURE_ACCOUNT_NO_FROM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RECEIPT_ERASURE_ACCOUNT_NO_TOColumn() As DataColumn
            Get
                Return Me.columnRECEIPT_ERASURE_ACCOUNT_NO_TO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_HIDDEN_FLGColumn() As DataColumn
            Get
                Return Me.columnINVOICE_HIDDEN_FLG
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count, exposed on the table itself and hidden from the property
        ''' browser.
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
        ''' Indexer over Rows; an index outside 0 to Count-1 throws IndexOutOfRangeException from
        ''' Rows. The cast holds because NewRowFromBuilder makes every row this table creates an
        ''' M021_RT_ACCOUNTRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M021_RT_ACCOUNTRow
            Get
                Return CType(Me.Rows(index),M021_RT_ACCOUNTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging after the base handling, with the row cast to the typed class.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M021_RT_ACCOUNTRowChanging As M021_RT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged once a change to a row has been applied.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M021_RT_ACCOUNTRowChanged As M021_RT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M021_RT_ACCOUNTRowDeleting As M021_RT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M021_RT_ACCOUNTRowDeleted As M021_RT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that was already built, normally by NewM021_RT_ACCOUNTRow; Rows.Add rejects a
        ''' row that belongs to another table or was already added, and the key and non-null rules
        ''' are checked at this point.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM021_RT_ACCOUNTRow(ByVal row As M021_RT_ACCOUNTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are positional: the array order must
        ''' match the order in which InitClass adds the columns, so inserting or reordering a column
        ''' there without changing this array puts values into the wrong columns. The Date and
        ''' Boolean parameters cannot be Nothing, so rows made here always have FROM_DATE, TO_DATE,
        ''' EDIT_TIME and INVOICE_HIDDEN_FLG set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM021_RT_ACCOUNTRow( _
                    ByVal RT_CD As String,  _
                    ByVal ACCOUNT_CD As String,  _
                    ByVal ACCOUNT_NM As String,  _
                    ByVal FROM_DATE As Date,  _
                    ByVal TO_DATE As Date,  _
                    ByVal FROM_ACCOUNT_NM As String,  _
                    ByVal ACCOUNT_KBN As String,  _
                    ByVal ACCOUNT_NO As String,  _
                    ByVal ACCOUNT_TYPE As String,  _
                    ByVal ACCOUNT_NAME As String,  _
                    ByVal ZENGIN_BANK_CD As String,  _
                    ByVal ZENGIN_BRANCH_CD As String,  _
                    ByVal EXCLUSIVE_ACCOUNT_NO As String,  _
                    ByVal BANK_NM As String,  _
                    ByVal BRANCH_NM As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_RT_CD As String,  _
                    ByVal EDIT_EMP_CD As String,  _
                    ByVal RECEIPT_ERASURE_TYPE As String,  _
                    ByVal RECEIPT_ERASURE_ACCOUNT_NO_FROM As String,  _
                    ByVal RECEIPT_ERASURE_ACCOUNT_NO_TO As String,  _
                    ByVal INVOICE_HIDDEN_FLG As Boolean) As M021_RT_ACCOUNTRow
            Dim rowM021_RT_ACCOUNTRow As M021_RT_ACCOUNTRow = CType(Me.NewRow,M021_RT_ACCOUNTRow)
            Dim columnValuesArray() As Object = New Object() {RT_CD, ACCOUNT_CD, ACCOUNT_NM, FROM_DATE, TO_DATE, FROM_ACCOUNT_NM, ACCOUNT_KBN, ACCOUNT_NO, ACCOUNT_TYPE, ACCOUNT_NAME, ZENGIN_BANK_CD, ZENGIN_BRANCH_CD, EXCLUSIVE_ACCOUNT_NO, BANK_NM, BRANCH_NM, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD, RECEIPT_ERASURE_TYPE, RECEIPT_ERASURE_ACCOUNT_NO_FROM, RECEIPT_ERASURE_ACCOUNT_NO_TO, INVOICE_HIDDEN_FLG}
            ' ItemArray assigns all 22 values in one step with type conversion and MaxLength
            ' checks, so a string longer than its column limit fails here, before the row joins
            ' the table.
            rowM021_RT_ACCOUNTRow.ItemArray = columnValuesArray
            ' The key is checked when the row is added: after a row with RT_CD "01" and ACCOUNT_CD
            ' "A1", another ("01", "A1") throws ConstraintException, while ("01", "A2") is
            ' accepted.
            Me.Rows.Add(rowM021_RT_ACCOUNTRow)
            Return rowM021_RT_ACCOUNTRow
        End Function
        
        ''' <summary>
        ''' Uses the primary key set in InitClass, so values must be given in key order, RT_CD then
        ''' ACCOUNT_CD; returns Nothing when no row has that pair. With CaseSensitive left at its
        ''' default of False, looking up ("01", "a1") also finds a row keyed ("01", "A1").
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDACCOUNT_CD(ByVal RT_CD As String, ByVal ACCOUNT_CD As String) As M021_RT_ACCOUNTRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, ACCOUNT_CD}),M021_RT_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows; items come back as Object and can be cast to M021_RT_ACCOUNTRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance made through CreateInstance;
        ''' InitVars then binds that instance's column fields to its copied columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As M021_RT_ACCOUNTDataTable = CType(MyBase.Clone,M021_RT_ACCOUNTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Makes the base Clone and Copy create tables of this class, which the CType in Clone
        ''' depends on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New M021_RT_ACCOUNTDataTable()
        End Function
        
        ''' <summary>
        ''' Re-reads each column by name; any column missing from the current schema leaves its
        ''' field Nothing. It runs after deserialization and cloning, and from the dataset's
        ''' InitVars.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnACCOUNT_CD = MyBase.Columns("ACCOUNT_CD")
            Me.columnACCOUNT_NM = MyBase.Columns("ACCOUNT_NM")
            Me.columnFROM_DATE = MyBase.Columns("FROM_DATE")
            Me.columnTO_DATE = MyBase.Columns("TO_DATE")
            Me.columnFROM_ACCOUNT_NM = MyBase.Columns("FROM_ACCOUNT_NM")
            Me.columnACCOUNT_KBN = MyBase.Columns("ACCOUNT_KBN")
            Me.columnACCOUNT_NO = MyBase.Columns("ACCOUNT_NO")
            Me.columnACCOUNT_TYPE = MyBase.Columns("ACCOUNT_TYPE")
            Me.columnACCOUNT_NAME = MyBase.Columns("ACCOUNT_NAME")
            Me.columnZENGIN_BANK_CD = MyBase.Columns("ZENGIN_BANK_CD")
            Me.columnZENGIN_BRANCH_CD = MyBase.Columns("ZENGIN_BRANCH_CD")
            Me.columnEXCLUSIVE_ACCOUNT_NO = MyBase.Columns("EXCLUSIVE_ACCOUNT_NO")
            Me.columnBANK_NM = MyBase.Columns("BANK_NM")
            Me.columnBRANCH_NM = MyBase.Columns("BRANCH_NM")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
            Me.columnRECEIPT_ERASURE_TYPE = MyBase.Columns("RECEIPT_ERASURE_TYPE")
            Me.columnRECEIPT_ERASURE_ACCOUNT_NO_FROM = MyBase.Columns("RECEIPT_ERASURE_ACCOUNT_NO_FROM")
            Me.columnRECEIPT_ERASURE_ACCOUNT_NO_TO = MyBase.Columns("RECEIPT_ERASURE_ACCOUNT_NO_TO")
            Me.columnINVOICE_HIDDEN_FLG = MyBase.Columns("INVOICE_HIDDEN_FLG")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: 22 columns added in a fixed order that the positional
        ''' AddM021_RT_ACCOUNTRow overload relies on, then the key, then per-column rules.
        ''' MappingType.Element writes each column as a child element in XML rather than as an
        ''' attribute.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRT_CD = New DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnACCOUNT_CD = New DataColumn("ACCOUNT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_CD)
            Me.columnACCOUNT_NM = New DataColumn("ACCOUNT_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_NM)
            Me.columnFROM_DATE = New DataColumn("FROM_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_DATE)
            Me.columnTO_DATE = New DataColumn("TO_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_DATE)
            Me.columnFROM_ACCOUNT_NM = New DataColumn("FROM_ACCOUNT_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_ACCOUNT_NM)
            Me.columnACCOUNT_KBN = New DataColumn("ACCOUNT_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_KBN)
            Me.columnACCOUNT_NO = New DataColumn("ACCOUNT_NO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_NO)
            Me.columnACCOUNT_TYPE = New DataColumn("ACCOUNT_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_TYPE)
            Me.columnACCOUNT_NAME = New DataColumn("ACCOUNT_NAME", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_NAME)
            Me.columnZENGIN_BANK_CD = New DataColumn("ZENGIN_BANK_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZENGIN_BANK_CD)
            Me.columnZENGIN_BRANCH_CD = New DataColumn("ZENGIN_BRANCH_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZENGIN_BRANCH_CD)
            Me.columnEXCLUSIVE_ACCOUNT_NO = New DataColumn("EXCLUSIVE_ACCOUNT_NO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEXCLUSIVE_ACCOUNT_NO)
            Me.columnBANK_NM = New DataColumn("BANK_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBANK_NM)
            Me.columnBRANCH_NM = New DataColumn("BRANCH_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBRANCH_NM)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New DataColumn("EDIT_RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_EMP_CD = New DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
            Me.columnRECEIPT_ERASURE_TYPE = New DataColumn("RECEIPT_ERASURE_TYPE", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECEIPT_ERASURE_TYPE)
            Me.columnRECEIPT_ERASURE_ACCOUNT_NO_FROM = New DataColumn("RECEIPT_ERASURE_ACCOUNT_NO_FROM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECEIPT_ERASURE_ACCOUNT_NO_FROM)
            Me.columnRECEIPT_ERASURE_ACCOUNT_NO_TO = New DataColumn("RECEIPT_ERASURE_ACCOUNT_NO_TO", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRECEIPT_ERASURE_ACCOUNT_NO_TO)
            Me.columnINVOICE_HIDDEN_FLG = New DataColumn("INVOICE_HIDDEN_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_HIDDEN_FLG)
            ' isPrimaryKey True makes this unique constraint the table's PrimaryKey, which
            ' Rows.Find uses. The key is composite: the same ACCOUNT_CD may repeat under different
            ' RT_CD values, but each pair may appear only once.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnACCOUNT_CD}, true))
            ' Only the two key columns refuse DBNull; every other column keeps the default
            ' AllowDBNull True, which is why the row class has Is...Null and Set...Null methods
            ' for all columns but these two.
            Me.columnRT_CD.AllowDBNull = false
            ' MaxLength limits are character counts on string columns; a 21-character RT_CD is
            ' rejected with ArgumentException when assigned. ZENGIN_BANK_CD and ZENGIN_BRANCH_CD
            ' get no limit below, and the Date and Boolean columns have none either.
            Me.columnRT_CD.MaxLength = 20
            Me.columnACCOUNT_CD.AllowDBNull = false
            Me.columnACCOUNT_CD.MaxLength = 20
            Me.columnACCOUNT_NM.MaxLength = 40
            Me.columnFROM_ACCOUNT_NM.MaxLength = 40
            Me.columnACCOUNT_KBN.MaxLength = 2
            Me.columnACCOUNT_NO.MaxLength = 8
            Me.columnACCOUNT_TYPE.MaxLength = 12
            Me.columnACCOUNT_NAME.MaxLength = 40
            Me.columnEXCLUSIVE_ACCOUNT_NO.MaxLength = 40
            Me.columnBANK_NM.MaxLength = 200
            Me.columnBRANCH_NM.MaxLength = 200
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
            Me.columnRECEIPT_ERASURE_TYPE.MaxLength = 2
            Me.columnRECEIPT_ERASURE_ACCOUNT_NO_FROM.MaxLength = 8
            Me.columnRECEIPT_ERASURE_ACCOUNT_NO_TO.MaxLength = 8
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with this table's schema; it is not in Rows until passed to
        ''' AddM021_RT_ACCOUNTRow, and its key columns hold DBNull until assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM021_RT_ACCOUNTRow() As M021_RT_ACCOUNTRow
            Return CType(Me.NewRow,M021_RT_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' The hook that makes NewRow, Rows.Add of new rows and data loading produce
        ''' M021_RT_ACCOUNTRow objects; every CType to the row class in this file depends on it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M021_RT_ACCOUNTRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base DataTable which row class this table uses, consistent with
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M021_RT_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' The base runs first, so untyped RowChanged subscribers are notified before the typed
        ''' event; the typed event is raised whether or not anyone listens to the untyped one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M021_RT_ACCOUNTRowChanged(Me, New M021_RT_ACCOUNTRowChangeEvent(CType(e.Row,M021_RT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised before the change is applied; an exception thrown by a handler stops the change
        ''' from being made.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M021_RT_ACCOUNTRowChanging(Me, New M021_RT_ACCOUNTRowChangeEvent(CType(e.Row,M021_RT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' The row is already in the Deleted state here, so a handler reading its current values
        ''' gets DeletedRowInaccessibleException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M021_RT_ACCOUNTRowDeleted(Me, New M021_RT_ACCOUNTRowChangeEvent(CType(e.Row,M021_RT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Raised while the row can still be read, before it is marked deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M021_RT_ACCOUNTRowDeleting(Me, New M021_RT_ACCOUNTRowChangeEvent(CType(e.Row,M021_RT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table entirely instead of marking it Deleted, so no
        ''' pending deletion remains for a later update; the row's own Delete method marks it
        ''' instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM021_RT_ACCOUNTRow(ByVal row As M021_RT_ACCOUNTRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table alone: an optional, repeatable any from the XML Schema
        ''' namespace for an inline XSD, followed by one required diffgram element, which is the
        ''' shape of a table written with its schema as a diffgram. Fixed attributes name the
        ''' dataset namespace and the table type, and the dataset's schema goes into xs through the
        ''' same compare-before-add loop as GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M021_RT_ACCOUNT_DataSet = New M021_RT_ACCOUNT_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with MaxOccurs Decimal.MaxValue means zero or more inline schema
            ' elements, which XSD writes as unbounded.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element must appear once; MaxOccurs stays at its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed values let a consumer of the schema map the XML back to this namespace and to
            ' this table class.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M021_RT_ACCOUNTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The table type still publishes the whole dataset schema, since the table's columns
            ' are defined inside it.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' As in the dataset provider, this schema is written once and each existing
                    ' schema for the namespace is written into s2 for comparison.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different byte length are skipped without reading them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the end of s1 or at the first read pair that differs;
                            ' ending with s1 at its end is taken as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' On a match the existing schema stays in the set and nothing is
                            ' added; the Finally block still closes both streams.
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
            ' Reached when no schema for the namespace existed or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    ''' <summary>
    ''' Typed row class. Each property maps to one column through the owning table's cached column
    ''' fields; getters cast the stored object, and for nullable columns the InvalidCastException
    ''' raised by a DBNull value is rethrown as StrongTypingException.
    ''' </summary>
    Public Class M021_RT_ACCOUNTRow
        Inherits DataRow
        
        ''' <summary>
        ''' The table that created this row, captured once at construction; every accessor goes
        ''' through its column fields.
        ''' </summary>
        Private tableM021_RT_ACCOUNT As M021_RT_ACCOUNTDataTable
        
        ''' <summary>
        ''' Rows are created only through the table's NewRowFromBuilder; the builder has already
        ''' attached the row to its table, so Me.Table can be cast and cached here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM021_RT_ACCOUNT = CType(Me.Table,M021_RT_ACCOUNTDataTable)
        End Sub
        
        ''' <summary>
        ''' First key column. The getter has no Try, so a DBNull here, as on a new row before
        ''' assignment, surfaces as a plain InvalidCastException rather than StrongTypingException;
        ''' the setter accepts at most 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM021_RT_ACCOUNT.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Second key column, also limited to 20 characters. Changing it on a row already in the
        ''' table re-checks the key, so setting it to a pair another row uses throws
        ''' ConstraintException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_CD() As String
            Get
                Return CType(Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A DBNull value fails the String cast with InvalidCastException, which is rethrown as
        ''' StrongTypingException whose message says this column's value is DBNull, with the
        ''' original as inner exception; IsACCOUNT_NMNull avoids it. The setter accepts at most 40
        ''' characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ACCOUNT_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so a DBNull cannot be returned and is reported as
        ''' StrongTypingException; the column has no length limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.FROM_DATEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'FROM_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.FROM_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same DBNull handling as FROM_DATE; the getter throws StrongTypingException when the
        ''' column holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.TO_DATEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'TO_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.TO_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 40 characters like ACCOUNT_NM; a DBNull value is reported as
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_ACCOUNT_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.FROM_ACCOUNT_NMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'FROM_ACCOUNT_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.FROM_ACCOUNT_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 2 characters, so assigning "123" throws ArgumentException from the column's
        ''' MaxLength check.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_KBNColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ACCOUNT_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 8 characters; a 9-character value is rejected on assignment.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ACCOUNT_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 12 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_TYPEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ACCOUNT_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 40 characters, a separate column from ACCOUNT_NM with the same limit.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NAMEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ACCOUNT_NAME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NAMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' InitClass sets no MaxLength on this column, so values of any length are accepted here.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZENGIN_BANK_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ZENGIN_BANK_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ZENGIN_BANK_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ZENGIN_BANK_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like ZENGIN_BANK_CD, this column has no MaxLength, so any length is accepted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZENGIN_BRANCH_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.ZENGIN_BRANCH_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'ZENGIN_BRANCH_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.ZENGIN_BRANCH_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 40 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXCLUSIVE_ACCOUNT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'EXCLUSIVE_ACCOUNT_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 200 characters, the largest limit in the table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.BANK_NMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'BANK_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.BANK_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 200 characters, the same as BANK_NM.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRANCH_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.BRANCH_NMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'BRANCH_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.BRANCH_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column with no length limit; a DBNull value is reported as StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 20 characters, the same limit as the RT_CD key column.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.EDIT_RT_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 20 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'EDIT_EMP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 2 characters.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECEIPT_ERASURE_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_TYPEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'RECEIPT_ERASURE_TYPE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_TYPEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 8 characters; the error message is built from two literals joined with &amp;,
        ''' and its text matches the other columns' messages.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECEIPT_ERASURE_ACCOUNT_NO_FROM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_FROMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'RECEIPT_ERASURE_ACCOUNT_NO_FROM' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_FROMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Limited to 8 characters, the same as the FROM counterpart.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RECEIPT_ERASURE_ACCOUNT_NO_TO() As String
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_TOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'RECEIPT_ERASURE_ACCOUNT_NO_TO' の値は DBNull" & _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean column: a DBNull value is reported as StrongTypingException rather than read as
        ''' False, so IsINVOICE_HIDDEN_FLGNull is needed to tell an unset flag from a False one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_HIDDEN_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM021_RT_ACCOUNT.INVOICE_HIDDEN_FLGColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M021_RT_ACCOUNT' にある列 'INVOICE_HIDDEN_FLG' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM021_RT_ACCOUNT.INVOICE_HIDDEN_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the column for DBNull; calling this before the ACCOUNT_NM getter is how
        ''' callers avoid StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_NMNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ACCOUNT_NMColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull; from then until a new value is assigned, the getter throws
        ''' StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_NMNull()
            Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For a Date column this is the only way to detect "no date": assigning Nothing through
        ''' the FROM_DATE property stores Date's default value, 1/1/0001, not DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFROM_DATENull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.FROM_DATEColumn)
        End Function
        
        ''' <summary>
        ''' The only way to clear FROM_DATE to DBNull, since the Date-typed setter cannot pass
        ''' DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFROM_DATENull()
            Me(Me.tableM021_RT_ACCOUNT.FROM_DATEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Checked the same way as FROM_DATE; call before reading TO_DATE from rows that may lack
        ''' it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTO_DATENull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.TO_DATEColumn)
        End Function
        
        ''' <summary>
        ''' Clears TO_DATE to DBNull; afterwards the getter throws until a Date is assigned.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTO_DATENull()
            Me(Me.tableM021_RT_ACCOUNT.TO_DATEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when FROM_ACCOUNT_NM holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFROM_ACCOUNT_NMNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.FROM_ACCOUNT_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFROM_ACCOUNT_NMNull()
            Me(Me.tableM021_RT_ACCOUNT.FROM_ACCOUNT_NMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ACCOUNT_KBN holds DBNull; an empty string is a value, not DBNull, and returns
        ''' False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ACCOUNT_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_KBNNull()
            Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_KBNColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ACCOUNT_NO holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_NONull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ACCOUNT_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_NONull()
            Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ACCOUNT_TYPEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPENull()
            Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_TYPEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ACCOUNT_NAMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_NAMENull()
            Me(Me.tableM021_RT_ACCOUNT.ACCOUNT_NAMEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when ZENGIN_BANK_CD holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZENGIN_BANK_CDNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ZENGIN_BANK_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZENGIN_BANK_CDNull()
            Me(Me.tableM021_RT_ACCOUNT.ZENGIN_BANK_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZENGIN_BRANCH_CDNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.ZENGIN_BRANCH_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZENGIN_BRANCH_CDNull()
            Me(Me.tableM021_RT_ACCOUNT.ZENGIN_BRANCH_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXCLUSIVE_ACCOUNT_NONull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXCLUSIVE_ACCOUNT_NONull()
            Me(Me.tableM021_RT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_NMNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.BANK_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_NMNull()
            Me(Me.tableM021_RT_ACCOUNT.BANK_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRANCH_NMNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.BRANCH_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRANCH_NMNull()
            Me(Me.tableM021_RT_ACCOUNT.BRANCH_NMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EDIT_TIME is always set by the positional AddM021_RT_ACCOUNTRow overload, so this
        ''' returns True only for rows built otherwise or cleared by SetEDIT_TIMENull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.EDIT_TIMEColumn)
        End Function
        
        ''' <summary>
        ''' The only way to put DBNull in EDIT_TIME, since its setter takes a Date.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM021_RT_ACCOUNT.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM021_RT_ACCOUNT.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM021_RT_ACCOUNT.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECEIPT_ERASURE_TYPENull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_TYPEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECEIPT_ERASURE_TYPENull()
            Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_TYPEColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when RECEIPT_ERASURE_ACCOUNT_NO_FROM holds DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECEIPT_ERASURE_ACCOUNT_NO_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_FROMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECEIPT_ERASURE_ACCOUNT_NO_FROMNull()
            Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_FROMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRECEIPT_ERASURE_ACCOUNT_NO_TONull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_TOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRECEIPT_ERASURE_ACCOUNT_NO_TONull()
            Me(Me.tableM021_RT_ACCOUNT.RECEIPT_ERASURE_ACCOUNT_NO_TOColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Distinguishes an unset flag from False; the Boolean getter cannot represent DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_HIDDEN_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM021_RT_ACCOUNT.INVOICE_HIDDEN_FLGColumn)
        End Function
        
        ''' <summary>
        ''' The only way to clear the flag to DBNull, since its setter takes a Boolean.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_HIDDEN_FLGNull()
            Me(Me.tableM021_RT_ACCOUNT.INVOICE_HIDDEN_FLGColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Event arguments for the four typed row events: the affected row, already cast to the typed
    ''' class, and the action the base reported.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M021_RT_ACCOUNTRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' The live row passed in by the table's OnRow overrides; no values are copied, so a
        ''' handler sees the row's current state.
        ''' </summary>
        Private eventRow As M021_RT_ACCOUNTRow
        
        ''' <summary>
        ''' The base action, for example DataRowAction.Add when a row is added, Change when a value
        ''' is edited, and Delete for deletions.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores both values unchanged; the table creates one instance per raised event.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M021_RT_ACCOUNTRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M021_RT_ACCOUNTRow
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
