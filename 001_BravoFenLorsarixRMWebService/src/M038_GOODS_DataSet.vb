' Holds a typed, in-memory table of goods records keyed by four string columns, built on
' System.Data so rows can be read, added, found and serialized, including through XML web
' services. The outer DataSet owns one M038_GOODSDataTable, which defines twenty-five columns and
' a composite primary key. M038_GOODSRow exposes each column as a typed property, and
' M038_GOODSRowChangeEvent carries row events out of the table. The set caches a reference to its
' table, and the table caches references to its columns; InitVars must re-bind these after
' deserialization, cloning, merging or table removal. Both the set and the table publish XML
' schema types for the serializer and add their dataset schema to a shared schema set unless a
' matching one is already present.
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
''' The XmlSchemaProvider attribute makes the XML serializer call the shared GetTypedDataSetSchema
''' method for this type's schema instead of reflecting over its members. XmlRoot fixes the root
''' element name used when the set is written as XML, for example as a web service return value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M038_GOODS_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M038_GOODS_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached reference to the single typed table. InitClass sets it and InitVars re-reads it. It
    ''' becomes Nothing when no table named M038_GOODS is in the collection, for instance after that
    ''' table is removed.
    ''' </summary>
    Private tableM038_GOODS As M038_GOODSDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts at IncludeSchema, so
    ''' serialized output carries the schema unless a caller changes it. Clone copies it by hand
    ''' because the base class knows nothing of this field.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' Builds a ready-to-use set. BeginInit and EndInit bracket the setup, and InitClass creates
    ''' and attaches the goods table. SchemaChanged is then hooked to both the table and relation
    ''' collections, so the cached table field is refreshed when something is later removed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        ' One delegate instance is attached to both collections, so a single handler method serves
        ' table and relation changes alike.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Rebuilds the set from a SerializationInfo. Passing False as the third base argument stops
    ''' the base from building a schema itself and leaves this constructor to choose between two
    ''' paths. Binary payloads arrive with tables already restored, while XML payloads carry the
    ''' schema as a string under the key XmlSchema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        ' In the binary case the base has already restored the tables, so only the cached table
        ' field is re-bound. InitVars(False) skips asking the table to re-bind its column fields.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            ' The early Return skips everything below, so GetSerializationData and the later
            ' handler registration run only for the XML path.
            Return
        End If
        ' The schema text is fetched unconditionally here. SerializationInfo.GetValue throws if
        ' the payload has no XmlSchema entry, before any table is built.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With an embedded schema, the text is first parsed into a throwaway untyped DataSet. This
        ' lets the goods table be re-created as the typed M038_GOODSDataTable rather than a plain
        ' DataTable: the typed shell is added empty, and Merge then copies in the columns and
        ' constraints from the temporary set.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the parsed schema has no table named M038_GOODS, no typed shell is added. Merge
            ' then brings in whatever tables the schema does describe as plain tables, and
            ' InitVars leaves the cached field at Nothing.
            If (Not (ds.Tables("M038_GOODS")) Is Nothing) Then
                MyBase.Tables.Add(New M038_GOODSDataTable(ds.Tables("M038_GOODS")))
            End If
            ' The set-level properties are taken from the parsed schema, overwriting the values
            ' the base constructor left. The rebuilt set then reports the same name, namespace,
            ' locale, case sensitivity and constraint enforcement as the one that was serialized.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' PreserveChanges False and MissingSchemaAction.Add let Merge create every table and
            ' column that the temporary set has but this set lacks. The temporary set was filled
            ' by ReadXmlSchema, so no rows arrive at this point.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' Merge adds the columns without going through the typed table, so InitVars must run
            ' afterwards to point the cached table and column fields at the merged objects.
            ' Calling it before Merge would leave the column fields Nothing.
            Me.InitVars
        Else
            ' Any other mode reads the schema straight into this set, with no typed shell.
            ' InitVars is not called on this path, so the cached table field keeps whatever value
            ' the base constructor left.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Rows are loaded only after the schema exists, because GetSerializationData fills the
        ' tables that the steps above created.
        Me.GetSerializationData(info, context)
        ' The handlers are attached after the tables exist. From here on, removing a table or
        ' relation re-binds the cached field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Typed accessor for the goods table. It returns the cached field rather than looking the
    ''' table up, so it reflects the last InitClass or InitVars call and is Nothing once the table
    ''' has been removed.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M038_GOODS() As M038_GOODSDataTable
        Get
            Return Me.tableM038_GOODS
        End Get
    End Property
    
    ''' <summary>
    ''' Overridden so the mode lives in this class's own field. InitClass sets it to IncludeSchema,
    ''' and the base DataSet reads it when deciding whether serialized output embeds the schema.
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
    ''' Shadows the base collection only to hide it from designer serialization. It returns the same
    ''' underlying collection, so adding or removing tables through it still reaches the
    ''' SchemaChanged handler.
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
    ''' Hides the relation collection from designer serialization the same way; it is still the base
    ''' collection, whose removals trigger SchemaChanged.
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
    ''' Called by the base DataSet when a derived set has to build its own schema instead of
    ''' receiving one. It repeats the default constructor's schema setup but, unlike that
    ''' constructor, attaches no SchemaChanged handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies structure, not data, and knows nothing of the cached references or the
    ''' private mode field. InitVars on the clone points its table field at the clone's own table,
    ''' and that table's column fields at its own columns, instead of at this set's objects. The
    ''' mode is then copied explicitly.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        Dim cln As M038_GOODS_DataSet = CType(MyBase.Clone,M038_GOODS_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False keeps designer code serialization from emitting the Tables collection. The
    ''' constructor's InitClass rebuilds the table instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same as ShouldSerializeTables, for the relation collection, which InitClass never populates.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Entry point used when XmlSerializer reads the set, for instance from a web service message.
    ''' With an embedded schema, a temporary DataSet receives both the schema and the rows, and
    ''' Merge copies them into a fresh typed table. Otherwise the XML is read directly into the
    ''' current schema and the cached references are re-bound.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the table the constructor already built. Without it, adding the typed
            ' shell below would fail, because a table named M038_GOODS would already be in the
            ' collection.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet
            ' ReadXml rather than ReadXmlSchema is used here, so the temporary set holds data as
            ' well as schema, and the Merge below carries rows into the typed table.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M038_GOODS")) Is Nothing) Then
                MyBase.Tables.Add(New M038_GOODSDataTable(ds.Tables("M038_GOODS")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars runs after Merge for the same reason as in the serialization constructor:
            ' the columns were created by Merge, so the cached column fields must be re-read by
            ' name.
            Me.InitVars
        Else
            ' Without an embedded schema, the existing typed table is kept and the XML rows are
            ' read into it. InitVars then re-reads the table and column references from the
            ' collections.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's schema as an XmlSchema object by writing it to memory and reading it
    ''' back. Both GetTypedDataSetSchema and the table's GetTypedTableSchema use it to get the
    ''' schema they register in the shared schema set.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream must be rewound after writing; otherwise XmlSchema.Read would start at the
        ' end and find no document.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Convenience overload that always has the table re-bind its column fields as well.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks the goods table up by name. When initTable is True and the table exists, it also has
    ''' the table re-bind its column fields. A missing table gives Nothing through CType, so the
    ''' field becomes Nothing rather than raising.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM038_GOODS = CType(MyBase.Tables("M038_GOODS"),M038_GOODSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM038_GOODS) Is Nothing) Then
                Me.tableM038_GOODS.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the set's fixed identity (name, empty prefix, namespace) and creates the one typed
    ''' table. EnforceConstraints is switched on here, so Constraint1 on the table is checked when
    ''' rows are added or key values change.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M038_GOODS_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M038_GOODS_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM038_GOODS = New M038_GOODSDataTable
        MyBase.Tables.Add(Me.tableM038_GOODS)
    End Sub
    
    ''' <summary>
    ''' Designer hook for the M038_GOODS property; returning False means its content is never
    ''' written out as designer code.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM038_GOODS() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter here. After a table or relation is removed, InitVars re-reads the table
    ''' by name, so the cached field no longer points at a table that has left the set. Additions
    ''' are ignored, because InitClass, InitVars or the deserialization paths already set the field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider named in the class's XmlSchemaProvider attribute. It returns a complex type
    ''' whose content is a single wildcard element, and it makes sure the full dataset schema for
    ''' that namespace is in the shared set xs. A fresh instance is built just to read the namespace
    ''' and produce the schema, so the result does not depend on any existing set's data.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M038_GOODS_DataSet = New M038_GOODS_DataSet
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
        ' The wildcard admits any element from the set's own namespace, so the element content is
        ' described by the dataset schema registered below rather than by this type.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is serialized and
        ' compared byte by byte with this set's schema. A match returns early, so a second call
        ' for this type does not add the schema again.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' This set's schema is written once into s1. s2 is truncated with SetLength(0) and
                ' refilled for each candidate, so the length test sees only the current candidate.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Equal length is checked first as a cheap filter; only serializations of the
                    ' same length go through the byte scan below.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Both streams are rewound first, because writing left them at their ends.
                        ' The scan then advances while the bytes agree and s1 still has data.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 is treated as a match, and the complex type is
                        ' returned without touching xs. Example: if xs holds a 3,000-byte
                        ' serialization that reads back identically, all 3,000 bytes are consumed,
                        ' Position equals Length, and nothing is added.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally closes both memory streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when xs has no schema for the namespace or no candidate matched; the schema is
        ' added and the same wildcard type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by the table's four typed row events. The handler receives the table as
    ''' sender and a M038_GOODSRowChangeEvent carrying the row, already cast, and its action.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M038_GOODSRowChangeEventHandler(ByVal sender As Object, ByVal e As M038_GOODSRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M038_GOODSDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Column references cached by InitClass and re-read by InitVars. The typed row properties
        ''' reach each column through these fields, so they must be re-bound whenever the column
        ''' objects are replaced. The twenty-five fields follow the order in which InitClass adds
        ''' the columns.
        ''' </summary>
        Private columnCOMMON_SUP_CD As System.Data.DataColumn
        
        Private columnSEASONALITY As System.Data.DataColumn
        
        Private columnSEASONALITY_KBN As System.Data.DataColumn
        
        Private columnGOODS_CD As System.Data.DataColumn
        
        Private columnGOODS_NM As System.Data.DataColumn
        
        Private columnFROM_DATE As System.Data.DataColumn
        
        Private columnTO_DATE As System.Data.DataColumn
        
        Private columnSALE_FROM As System.Data.DataColumn
        
        Private columnSALE_TO As System.Data.DataColumn
        
        Private columnSALE_WEEK As System.Data.DataColumn
        
        Private columnSEX_KBN As System.Data.DataColumn
        
        Private columnAGE_FROM As System.Data.DataColumn
        
        Private columnAGE_TO As System.Data.DataColumn
        
        Private columnOVERSEAS_DOMESTIC_KBN As System.Data.DataColumn
        
        Private columnGOODS_KBN As System.Data.DataColumn
        
        Private columnGOODS_CLASS As System.Data.DataColumn
        
        Private columnSUP_CD As System.Data.DataColumn
        
        Private columnSUP_GOODS_CD As System.Data.DataColumn
        
        Private columnSUP_GOODS_NM As System.Data.DataColumn
        
        Private columnSETTLE_KBN As System.Data.DataColumn
        
        Private columnGOODS_STATUS As System.Data.DataColumn
        
        Private columnREMARKS As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_RT_CD As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        ''' <summary>
        ''' Builds an empty standalone table with its name, twenty-five columns and key constraint;
        ''' BeginInit and EndInit bracket the column setup done by InitClass.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M038_GOODS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Creates an empty typed shell that copies a plain table's metadata but has no columns;
        ''' the columns arrive when the owning set merges the source table. Case sensitivity, locale
        ''' and namespace are copied only where the source differs from its own DataSet, so
        ''' otherwise the shell inherits them from the set it joins. The source must belong to a
        ''' DataSet, since table.DataSet is dereferenced.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string form, so two culture objects with the same name
            ' count as equal and nothing is copied.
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
        ''' Binary deserialization path: the base restores columns and rows from info, then InitVars
        ''' binds the column fields to the restored columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Column accessors like this one return the cached DataColumn for use in expressions,
        ''' sorting or direct indexing. Each is Nothing if InitVars found no column of that name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property COMMON_SUP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnCOMMON_SUP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITYColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEASONALITY
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEASONALITY_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEASONALITY_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FROM_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnFROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TO_DATEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTO_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_FROMColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_FROM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_TOColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_TO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SALE_WEEKColumn() As System.Data.DataColumn
            Get
                Return Me.columnSALE_WEEK
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEX_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnSEX_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AGE_FROMColumn() As System.Data.DataColumn
            Get
                Return Me.columnAGE_FROM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AGE_TOColumn() As System.Data.DataColumn
            Get
                Return Me.columnAGE_TO
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OVERSEAS_DOMESTIC_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnOVERSEAS_DOMESTIC_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_CLASSColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_CLASS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_GOODS_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_GOODS_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SUP_GOODS_NMColumn() As System.Data.DataColumn
            Get
                Return Me.columnSUP_GOODS_NM
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SETTLE_KBNColumn() As System.Data.DataColumn
            Get
                Return Me.columnSETTLE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GOODS_STATUSColumn() As System.Data.DataColumn
            Get
                Return Me.columnGOODS_STATUS
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property REMARKSColumn() As System.Data.DataColumn
            Get
                Return Me.columnREMARKS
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
        Public ReadOnly Property EDIT_MGR_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        ''' <summary>
        ''' Same value as Rows.Count; Browsable(False) hides it from property grids.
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
        ''' Typed, zero-based indexer over Rows. The cast works because NewRowFromBuilder makes this
        ''' table create M038_GOODSRow objects. An index outside 0 to Count - 1 raises from the Rows
        ''' collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M038_GOODSRow
            Get
                Return CType(Me.Rows(index),M038_GOODSRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised by OnRowChanging after the base handling, with the typed row. The Changed,
        ''' Deleting and Deleted events below follow the same pattern from their own overrides.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M038_GOODSRowChanging As M038_GOODSRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M038_GOODSRowChanged As M038_GOODSRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M038_GOODSRowDeleting As M038_GOODSRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M038_GOODSRowDeleted As M038_GOODSRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row obtained from NewM038_GOODSRow. The row must be detached and belong to this
        ''' table, and while constraints are enforced its four key values must not match an existing
        ''' row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM038_GOODSRow(ByVal row As M038_GOODSRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call. Values are assigned by position through
        ''' ItemArray, so the array order below must match the column order in InitClass. Date and
        ''' Integer parameters are value types and cannot express DBNull; to leave such a column
        ''' null, create the row with NewM038_GOODSRow and use its Set…Null method instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM038_GOODSRow( _
                    ByVal COMMON_SUP_CD As String,  _
                    ByVal SEASONALITY As String,  _
                    ByVal SEASONALITY_KBN As String,  _
                    ByVal GOODS_CD As String,  _
                    ByVal GOODS_NM As String,  _
                    ByVal FROM_DATE As Date,  _
                    ByVal TO_DATE As Date,  _
                    ByVal SALE_FROM As Date,  _
                    ByVal SALE_TO As Date,  _
                    ByVal SALE_WEEK As String,  _
                    ByVal SEX_KBN As String,  _
                    ByVal AGE_FROM As Integer,  _
                    ByVal AGE_TO As Integer,  _
                    ByVal OVERSEAS_DOMESTIC_KBN As String,  _
                    ByVal GOODS_KBN As String,  _
                    ByVal GOODS_CLASS As String,  _
                    ByVal SUP_CD As String,  _
                    ByVal SUP_GOODS_CD As String,  _
                    ByVal SUP_GOODS_NM As String,  _
                    ByVal SETTLE_KBN As String,  _
                    ByVal GOODS_STATUS As String,  _
                    ByVal REMARKS As String,  _
                    ByVal EDIT_TIME As Date,  _
                    ByVal EDIT_RT_CD As String,  _
                    ByVal EDIT_MGR_CD As String) As M038_GOODSRow
            Dim rowM038_GOODSRow As M038_GOODSRow = CType(Me.NewRow,M038_GOODSRow)
            ' Example: passing "C1", "X1", "S", "G1" as the first four arguments puts "C1" in
            ' COMMON_SUP_CD and "G1" in GOODS_CD. A second call with the same four leading values
            ' fails the Constraint1 check when the row is added.
            Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, GOODS_NM, FROM_DATE, TO_DATE, SALE_FROM, SALE_TO, SALE_WEEK, SEX_KBN, AGE_FROM, AGE_TO, OVERSEAS_DOMESTIC_KBN, GOODS_KBN, GOODS_CLASS, SUP_CD, SUP_GOODS_CD, SUP_GOODS_NM, SETTLE_KBN, GOODS_STATUS, REMARKS, EDIT_TIME, EDIT_RT_CD, EDIT_MGR_CD}
            rowM038_GOODSRow.ItemArray = columnValuesArray
            ' The key constraint is checked when the finished row is added. If the check fails,
            ' the exception propagates to the caller, and the row is not returned.
            Me.Rows.Add(rowM038_GOODSRow)
            Return rowM038_GOODSRow
        End Function
        
        ''' <summary>
        ''' Looks a row up through the four-part primary key declared in InitClass; the arguments
        ''' must be given in key column order. It returns Nothing when no row matches, and string
        ''' matching follows the table's CaseSensitive setting.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CD( _
                    ByVal COMMON_SUP_CD As String,  _
                    ByVal SEASONALITY As String,  _
                    ByVal SEASONALITY_KBN As String,  _
                    ByVal GOODS_CD As String) As M038_GOODSRow
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD}),M038_GOODSRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows, so For Each over the table yields the typed rows as Object values that
        ''' need a cast to M038_GOODSRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema, without rows, into a new instance obtained from
        ''' CreateInstance. InitVars then binds the clone's column fields to the clone's own
        ''' columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            Dim cln As M038_GOODSDataTable = CType(MyBase.Clone,M038_GOODSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Factory the base DataTable uses when it needs a new instance of this table type, such as
        ''' during Clone or Copy, so those copies stay typed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            Return New M038_GOODSDataTable
        End Function
        
        ''' <summary>
        ''' Re-reads each column by name from the Columns collection. It runs after deserialization,
        ''' cloning and merging, when the column objects are new. A missing name leaves its field
        ''' Nothing, and the matching row property then fails when used.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnSEASONALITY = MyBase.Columns("SEASONALITY")
            Me.columnSEASONALITY_KBN = MyBase.Columns("SEASONALITY_KBN")
            Me.columnGOODS_CD = MyBase.Columns("GOODS_CD")
            Me.columnGOODS_NM = MyBase.Columns("GOODS_NM")
            Me.columnFROM_DATE = MyBase.Columns("FROM_DATE")
            Me.columnTO_DATE = MyBase.Columns("TO_DATE")
            Me.columnSALE_FROM = MyBase.Columns("SALE_FROM")
            Me.columnSALE_TO = MyBase.Columns("SALE_TO")
            Me.columnSALE_WEEK = MyBase.Columns("SALE_WEEK")
            Me.columnSEX_KBN = MyBase.Columns("SEX_KBN")
            Me.columnAGE_FROM = MyBase.Columns("AGE_FROM")
            Me.columnAGE_TO = MyBase.Columns("AGE_TO")
            Me.columnOVERSEAS_DOMESTIC_KBN = MyBase.Columns("OVERSEAS_DOMESTIC_KBN")
            Me.columnGOODS_KBN = MyBase.Columns("GOODS_KBN")
            Me.columnGOODS_CLASS = MyBase.Columns("GOODS_CLASS")
            Me.columnSUP_CD = MyBase.Columns("SUP_CD")
            Me.columnSUP_GOODS_CD = MyBase.Columns("SUP_GOODS_CD")
            Me.columnSUP_GOODS_NM = MyBase.Columns("SUP_GOODS_NM")
            Me.columnSETTLE_KBN = MyBase.Columns("SETTLE_KBN")
            Me.columnGOODS_STATUS = MyBase.Columns("GOODS_STATUS")
            Me.columnREMARKS = MyBase.Columns("REMARKS")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        ''' <summary>
        ''' Defines the schema: twenty-five element-mapped columns in a fixed order, a primary key
        ''' over the first four, and length limits on the string columns. The positional order here
        ''' is what AddM038_GOODSRow's value array relies on.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCOMMON_SUP_CD = New System.Data.DataColumn("COMMON_SUP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New System.Data.DataColumn("SEASONALITY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New System.Data.DataColumn("SEASONALITY_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New System.Data.DataColumn("GOODS_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            Me.columnGOODS_NM = New System.Data.DataColumn("GOODS_NM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_NM)
            Me.columnFROM_DATE = New System.Data.DataColumn("FROM_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFROM_DATE)
            Me.columnTO_DATE = New System.Data.DataColumn("TO_DATE", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTO_DATE)
            Me.columnSALE_FROM = New System.Data.DataColumn("SALE_FROM", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_FROM)
            Me.columnSALE_TO = New System.Data.DataColumn("SALE_TO", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_TO)
            Me.columnSALE_WEEK = New System.Data.DataColumn("SALE_WEEK", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSALE_WEEK)
            Me.columnSEX_KBN = New System.Data.DataColumn("SEX_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEX_KBN)
            Me.columnAGE_FROM = New System.Data.DataColumn("AGE_FROM", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGE_FROM)
            Me.columnAGE_TO = New System.Data.DataColumn("AGE_TO", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAGE_TO)
            Me.columnOVERSEAS_DOMESTIC_KBN = New System.Data.DataColumn("OVERSEAS_DOMESTIC_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOVERSEAS_DOMESTIC_KBN)
            Me.columnGOODS_KBN = New System.Data.DataColumn("GOODS_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_KBN)
            Me.columnGOODS_CLASS = New System.Data.DataColumn("GOODS_CLASS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CLASS)
            Me.columnSUP_CD = New System.Data.DataColumn("SUP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_CD)
            Me.columnSUP_GOODS_CD = New System.Data.DataColumn("SUP_GOODS_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_GOODS_CD)
            Me.columnSUP_GOODS_NM = New System.Data.DataColumn("SUP_GOODS_NM", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSUP_GOODS_NM)
            Me.columnSETTLE_KBN = New System.Data.DataColumn("SETTLE_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSETTLE_KBN)
            Me.columnGOODS_STATUS = New System.Data.DataColumn("GOODS_STATUS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_STATUS)
            Me.columnREMARKS = New System.Data.DataColumn("REMARKS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREMARKS)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_RT_CD = New System.Data.DataColumn("EDIT_RT_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_RT_CD)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' Constraint1 is a unique constraint flagged as primary key (last argument True), so
            ' it also sets the table's PrimaryKey, which Rows.Find and FindBy… rely on. Example:
            ' keys ("A","S1","1","G1") and ("A","S1","1","G2") can coexist, but a second
            ' ("A","S1","1","G1") is rejected while constraints are enforced.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD}, true))
            ' Only the four key columns refuse DBNull. Every other column accepts it, which is why
            ' their row getters guard against DBNull and why each has an Is…Null/Set…Null pair.
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            ' String lengths are enforced when values are assigned. A value longer than MaxLength,
            ' such as two characters for SEASONALITY_KBN with its limit of 1, raises an exception
            ' instead of being truncated.
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnSEASONALITY.AllowDBNull = false
            Me.columnSEASONALITY.MaxLength = 4
            Me.columnSEASONALITY_KBN.AllowDBNull = false
            Me.columnSEASONALITY_KBN.MaxLength = 1
            Me.columnGOODS_CD.AllowDBNull = false
            Me.columnGOODS_CD.MaxLength = 50
            ' 2147483647 is Integer.MaxValue, so the three columns given this limit (GOODS_NM,
            ' SUP_GOODS_NM, REMARKS) have no practical length limit.
            Me.columnGOODS_NM.MaxLength = 2147483647
            Me.columnSALE_WEEK.MaxLength = 7
            Me.columnSEX_KBN.MaxLength = 2
            Me.columnOVERSEAS_DOMESTIC_KBN.MaxLength = 2
            Me.columnGOODS_KBN.MaxLength = 2
            Me.columnGOODS_CLASS.MaxLength = 2
            Me.columnSUP_CD.MaxLength = 20
            Me.columnSUP_GOODS_CD.MaxLength = 50
            Me.columnSUP_GOODS_NM.MaxLength = 2147483647
            Me.columnSETTLE_KBN.MaxLength = 2
            Me.columnGOODS_STATUS.MaxLength = 2
            Me.columnREMARKS.MaxLength = 2147483647
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a new detached row with this table's schema; it is not in Rows until it is
        ''' passed to AddM038_GOODSRow. All columns start as DBNull, so the four key columns must be
        ''' set before adding.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM038_GOODSRow() As M038_GOODSRow
            Return CType(Me.NewRow,M038_GOODSRow)
        End Function
        
        ''' <summary>
        ''' Hook the base NewRow calls to construct rows. Returning M038_GOODSRow here is what lets
        ''' the casts in Item, NewM038_GOODSRow and the event overrides succeed.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            Return New M038_GOODSRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type this table produces, matching NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M038_GOODSRow)
        End Function
        
        ''' <summary>
        ''' The base handling runs first, then the typed event is raised with e.Row cast to
        ''' M038_GOODSRow and the original action. The next three overrides keep the same order.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M038_GOODSRowChanged(Me, New M038_GOODSRowChangeEvent(CType(e.Row,M038_GOODSRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M038_GOODSRowChanging(Me, New M038_GOODSRowChangeEvent(CType(e.Row,M038_GOODSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Handlers of the Deleted event still receive a typed row, but reading its values fails,
        ''' because a deleted row has no current version.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M038_GOODSRowDeleted(Me, New M038_GOODSRowChangeEvent(CType(e.Row,M038_GOODSRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M038_GOODSRowDeleting(Me, New M038_GOODSRowChangeEvent(CType(e.Row,M038_GOODSRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection at once instead of marking it Deleted,
        ''' so no pending deletion remains to be carried to a database; the row's own Delete method
        ''' does leave one.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM038_GOODSRow(ByVal row As M038_GOODSRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table type when it is serialized on its own. The returned type
        ''' describes zero or more elements from the XML Schema namespace followed by one element
        ''' from the diffgram namespace. It also has two fixed attributes holding the set's
        ''' namespace and the table type name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence
            Dim ds As M038_GOODS_DataSet = New M038_GOODS_DataSet
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue as MaxOccurs marks the wildcard as unbounded, and MinOccurs 0 lets
            ' it be absent altogether.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M038_GOODSDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Registration works as in GetTypedDataSetSchema: the dataset's full schema is
            ' compared byte by byte with each schema of the same target namespace already in xs,
            ' and it is added only when none matches.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
    Public Class M038_GOODSRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning typed table, cached once at construction so each property can reach its column
        ''' field without a cast on every access.
        ''' </summary>
        Private tableM038_GOODS As M038_GOODSDataTable
        
        ''' <summary>
        ''' Called only through the table's NewRowFromBuilder. The builder ties the row to its
        ''' table, which Me.Table then returns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableM038_GOODS = CType(Me.Table,M038_GOODSDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column accessors such as this one cast directly, without a DBNull guard, because the
        ''' column is declared non-nullable. On a fresh row whose key has not been set, the cast
        ''' itself fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                Return CType(Me(Me.tableM038_GOODS.COMMON_SUP_CDColumn),String)
            End Get
            Set
                Me(Me.tableM038_GOODS.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting a key part on a row already in the table rechecks Constraint1 at once. Changing
        ''' SEASONALITY so that the full four-part key equals another row's raises an exception, and
        ''' the value is not applied.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                Return CType(Me(Me.tableM038_GOODS.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM038_GOODS.SEASONALITYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                Return CType(Me(Me.tableM038_GOODS.SEASONALITY_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM038_GOODS.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                Return CType(Me(Me.tableM038_GOODS.GOODS_CDColumn),String)
            End Get
            Set
                Me(Me.tableM038_GOODS.GOODS_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' For nullable columns, the getter turns a failed cast from DBNull into
        ''' StrongTypingException, whose message names the table and column. Check IsGOODS_NMNull
        ''' first to avoid it. Every non-key property below follows this pattern.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.GOODS_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'GOODS_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.GOODS_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date cannot hold DBNull, so an unset FROM_DATE raises StrongTypingException rather
        ''' than returning a default such as Date.MinValue.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FROM_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.FROM_DATEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'FROM_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.FROM_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TO_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.TO_DATEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'TO_DATE' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.TO_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_FROM() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SALE_FROMColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SALE_FROM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SALE_FROMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_TO() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SALE_TOColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SALE_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SALE_TOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SALE_WEEK is limited to seven characters by InitClass, so a longer value fails in the
        ''' setter, and an unset one fails in the getter.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SALE_WEEK() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SALE_WEEKColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SALE_WEEK' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SALE_WEEKColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEX_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SEX_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SEX_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SEX_KBNColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer getters likewise raise on DBNull instead of returning 0, so a missing AGE_FROM
        ''' cannot be mistaken for zero.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AGE_FROM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.AGE_FROMColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'AGE_FROM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.AGE_FROMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AGE_TO() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.AGE_TOColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'AGE_TO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.AGE_TOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OVERSEAS_DOMESTIC_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.OVERSEAS_DOMESTIC_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'OVERSEAS_DOMESTIC_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.OVERSEAS_DOMESTIC_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.GOODS_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'GOODS_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.GOODS_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CLASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.GOODS_CLASSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'GOODS_CLASS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.GOODS_CLASSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SUP_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SUP_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_GOODS_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SUP_GOODS_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SUP_GOODS_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SUP_GOODS_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUP_GOODS_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SUP_GOODS_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SUP_GOODS_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SUP_GOODS_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SETTLE_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.SETTLE_KBNColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'SETTLE_KBN' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.SETTLE_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_STATUS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.GOODS_STATUSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'GOODS_STATUS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.GOODS_STATUSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REMARKS() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.REMARKSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'REMARKS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.REMARKSColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores the Date as given; this property does no time zone or kind conversion
        ''' of its own.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.EDIT_RT_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'EDIT_RT_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM038_GOODS.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M038_GOODS' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM038_GOODS.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull tests the stored value without converting it, so it never raises for DBNull.
        ''' Calling it before the matching getter is the way to read a nullable column without an
        ''' exception.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_NMNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.GOODS_NMColumn)
        End Function
        
        ''' <summary>
        ''' Set…Null writes System.Convert.DBNull through the same indexer as the setters, so it
        ''' raises the row change events and marks an Unchanged row as Modified. It is the only way
        ''' to clear a Date or Integer column, since assigning Nothing to those properties stores
        ''' the type's default value instead.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_NMNull()
            Me(Me.tableM038_GOODS.GOODS_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFROM_DATENull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.FROM_DATEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFROM_DATENull()
            Me(Me.tableM038_GOODS.FROM_DATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTO_DATENull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.TO_DATEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTO_DATENull()
            Me(Me.tableM038_GOODS.TO_DATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SALE_FROMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_FROMNull()
            Me(Me.tableM038_GOODS.SALE_FROMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_TONull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SALE_TOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_TONull()
            Me(Me.tableM038_GOODS.SALE_TOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSALE_WEEKNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SALE_WEEKColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSALE_WEEKNull()
            Me(Me.tableM038_GOODS.SALE_WEEKColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEX_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SEX_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEX_KBNNull()
            Me(Me.tableM038_GOODS.SEX_KBNColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Example: on a row whose AGE_FROM was cleared and whose AGE_TO is 65, IsAGE_FROMNull
        ''' returns True, while reading AGE_FROM throws StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAGE_FROMNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.AGE_FROMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAGE_FROMNull()
            Me(Me.tableM038_GOODS.AGE_FROMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAGE_TONull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.AGE_TOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAGE_TONull()
            Me(Me.tableM038_GOODS.AGE_TOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOVERSEAS_DOMESTIC_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.OVERSEAS_DOMESTIC_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOVERSEAS_DOMESTIC_KBNNull()
            Me(Me.tableM038_GOODS.OVERSEAS_DOMESTIC_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.GOODS_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_KBNNull()
            Me(Me.tableM038_GOODS.GOODS_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_CLASSNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.GOODS_CLASSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_CLASSNull()
            Me(Me.tableM038_GOODS.GOODS_CLASSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SUP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_CDNull()
            Me(Me.tableM038_GOODS.SUP_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_GOODS_CDNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SUP_GOODS_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_GOODS_CDNull()
            Me(Me.tableM038_GOODS.SUP_GOODS_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSUP_GOODS_NMNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SUP_GOODS_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSUP_GOODS_NMNull()
            Me(Me.tableM038_GOODS.SUP_GOODS_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSETTLE_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.SETTLE_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSETTLE_KBNNull()
            Me(Me.tableM038_GOODS.SETTLE_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsGOODS_STATUSNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.GOODS_STATUSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetGOODS_STATUSNull()
            Me(Me.tableM038_GOODS.GOODS_STATUSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREMARKSNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.REMARKSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREMARKSNull()
            Me(Me.tableM038_GOODS.REMARKSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM038_GOODS.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM038_GOODS.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM038_GOODS.EDIT_MGR_CDColumn)
        End Function
        
        ''' <summary>
        ''' The four key columns have no Is…Null/Set…Null pair, because AllowDBNull is False for
        ''' them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM038_GOODS.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M038_GOODSRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row the event concerns, set once in the constructor from the table's On… overrides.
        ''' </summary>
        Private eventRow As M038_GOODSRow
        
        ''' <summary>
        ''' What happened to the row, such as Add, Change or Delete, taken unchanged from the base
        ''' event arguments.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M038_GOODSRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M038_GOODSRow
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
