' Holds department account records in memory as one typed table inside a typed set, with a typed
' row class, a row-change delegate and an event-argument class nested in the outer set.
' Construction builds twenty columns and a three-part primary key on RT_CD, DEPARTMENT_CD and
' ACCOUNT_CD, then attaches a handler that re-reads the cached table whenever a table or relation
' is removed. Deserialization, XML reading, cloning and merging can each swap the table or its
' columns, so each of those paths calls InitVars afterwards to point the cached table and column
' fields at the live objects. Typed rows read and write through those cached column fields, so a
' stale field sends an accessor to the wrong column or to Nothing. Two shared schema-provider
' functions describe the set and the table to XML serialization, adding the set's schema to a
' schema set unless their byte comparison finds a matching copy already registered.
Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Typed set whose built-in table is M074_RT_DEPARTMENT_ACCOUNT. XmlSchemaProvider names the shared
''' GetTypedDataSetSchema function, so XML serializers ask that function for the schema instead of
''' reflecting over this class. XmlRoot fixes the root element name used when the set is written as
''' XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M074_RT_DEPARTMENT_ACCOUNT_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M074_RT_DEPARTMENT_ACCOUNT_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Cached reference to the entry named M074_RT_DEPARTMENT_ACCOUNT in MyBase.Tables. InitVars
    ''' reassigns it after any step that may replace the table object. When no table of that name is
    ''' left in the collection, the lookup returns Nothing and so does the typed property below.
    ''' </summary>
    Private tableM074_RT_DEPARTMENT_ACCOUNT As M074_RT_DEPARTMENT_ACCOUNTDataTable
    
    ''' <summary>
    ''' Backs the overridden SchemaSerializationMode property. It starts as IncludeSchema, and
    ''' InitClass sets it to IncludeSchema again, so a new instance writes its schema together with
    ''' its data unless a caller changes the mode.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    ''' <summary>
    ''' BeginInit and EndInit bracket InitClass so that column, constraint and table setup count as
    ''' one initialization step. The handler is attached only after InitClass has added the built-in
    ''' table, so that first addition never reaches SchemaChanged. From then on, removing a table or
    ''' a relation runs InitVars through SchemaChanged, which keeps the cached field from pointing
    ''' at a table that has left the collection.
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
    ''' Deserialization constructor that takes one of three paths: binary data, XML with an embedded
    ''' schema, or XML without one. The two XML paths share a final step that loads row data and
    ''' attaches the schema-change handler. The binary path returns early and attaches its own
    ''' handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The False argument is the base constructor's schema-construction flag. Passing False
        ' leaves it to the branches below to decide how tables and columns are created.
        MyBase.New(info, context, false)
        ' For binary data, the base constructor has already restored the tables, so only the
        ' cached field needs refreshing. InitVars(False) skips rebinding the table's column
        ' fields, because the table's own serialization constructor calls its InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema arrives as one XML string stored under the "XmlSchema" key. Both remaining
        ' branches parse it from this string before any row data is loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' In IncludeSchema mode, the schema is first read into a throwaway plain DataSet. This
        ' lets the typed table be created as the typed class rather than as a plain DataTable
        ' built by ReadXmlSchema.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As DataSet = new DataSet()
            ds.ReadXmlSchema(new System.Xml.XmlTextReader(new System.IO.StringReader(strSchema)))
            ' The wrapper built here copies only names, locale, case sensitivity, namespace,
            ' prefix and capacity; it has no columns yet. If the stored schema has no table of
            ' this name, nothing is added, and InitVars later leaves the cached field as Nothing.
            If (Not (ds.Tables("M074_RT_DEPARTMENT_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New M074_RT_DEPARTMENT_ACCOUNTDataTable(ds.Tables("M074_RT_DEPARTMENT_ACCOUNT")))
            End If
            ' Set-level properties are copied before the merge so that the merged schema is
            ' matched against this set's names and namespace.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add brings the plain set's columns, constraints and
            ' any other tables into this set, filling in the typed table's empty column list.
            ' False for preserveChanges lets incoming values replace current ones, though at this
            ' point the schema-only set holds no rows.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' The merge created the column objects, so InitVars now binds both the cached table
            ' and the table's column fields to them. Without this call, the typed row accessors
            ' would read through column fields that are still Nothing.
            Me.InitVars
        Else
            ' Without an embedded-schema mode, the schema is read straight into this set. Any
            ' table created this way is whatever ReadXmlSchema builds, and no InitVars call
            ' follows on this branch.
            Me.ReadXmlSchema(new System.Xml.XmlTextReader(new System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema exists on either branch, because the data is
        ' applied to the tables and columns already in place.
        Me.GetSerializationData(info, context)
        ' The handler is attached last on both XML branches, so the table additions made during
        ' deserialization do not trigger it.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    ''' <summary>
    ''' Returns the cached field without looking up the collection, so it reflects the last InitVars
    ''' call. Browsable(False) hides it from property grids, and the Content visibility tells the
    ''' designer serializer to write the table's contents rather than a new reference.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M074_RT_DEPARTMENT_ACCOUNT() As M074_RT_DEPARTMENT_ACCOUNTDataTable
        Get
            Return Me.tableM074_RT_DEPARTMENT_ACCOUNT
        End Get
    End Property
    
    ''' <summary>
    ''' Overrides the base property with the private field, so Clone and the constructors can copy
    ''' or set the mode without depending on the base storage. The attributes expose it in the
    ''' designer and let the designer serializer write its value.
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
    ''' Shadows the base property only to mark it Hidden for designer serialization; it returns the
    ''' same collection as MyBase.Tables.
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
    ''' Same as Tables: the Relations collection is unchanged, and only its designer serialization
    ''' is hidden.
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
    ''' Rebuilds the fixed schema inside BeginInit and EndInit, in the same way as the public
    ''' constructor. It does not attach the SchemaChanged handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' The base Clone copies the structure into a new instance of this class, so the cast holds.
    ''' The new instance's cached field still refers to the table that InitClass created, which is
    ''' why InitVars re-reads it from the clone's collection. For example, cloning a set in
    ''' ExcludeSchema mode yields a clone in ExcludeSchema mode, because the mode is copied
    ''' explicitly on the next line.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As DataSet
        Dim cln As M074_RT_DEPARTMENT_ACCOUNT_DataSet = CType(MyBase.Clone,M074_RT_DEPARTMENT_ACCOUNT_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning False stops the designer from writing the Tables collection; the table is rebuilt
    ''' by InitClass instead.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Returning False keeps the Relations collection out of designer serialization, for the same
    ''' reason as ShouldSerializeTables.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Reads XML produced for this set. In IncludeSchema mode it follows the same rebuild-and-merge
    ''' sequence as the deserialization constructor, but reads the whole XML document, schema and
    ''' rows, into the throwaway set. Otherwise it reads into this set directly and then refreshes
    ''' the cached fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and relations first. Without it, the typed table
            ' added below would collide by name with the one that InitClass created.
            Me.Reset
            Dim ds As DataSet = new DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("M074_RT_DEPARTMENT_ACCOUNT")) Is Nothing) Then
                MyBase.Tables.Add(New M074_RT_DEPARTMENT_ACCOUNTDataTable(ds.Tables("M074_RT_DEPARTMENT_ACCOUNT")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Because the throwaway set already holds the rows, this merge brings in both the
            ' columns and the data.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Here the document is read into the existing structure, including the typed table and
            ' its columns. InitVars on the next line refreshes the cached field in case reading
            ' the document replaced tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Produces the set's schema as an XmlSchema object by writing the XSD into memory and parsing
    ''' it back. Both schema-provider functions call this to get the schema they register.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' Rewinding is required because WriteXmlSchema leaves the position at the end of the
        ' stream; without it, the reader would start at the end and find no schema.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    ''' <summary>
    ''' Full refresh: re-fetches the cached table and also rebinds that table's column fields.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    ''' <summary>
    ''' Looks up the table by name each time rather than trusting the cached field. With initTable
    ''' set to False, only the set-level field changes; the binary deserialization path uses this
    ''' because the table has already bound its own columns. The CType cast fails if a plain table
    ''' with the same name is in the collection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableM074_RT_DEPARTMENT_ACCOUNT = CType(MyBase.Tables("M074_RT_DEPARTMENT_ACCOUNT"),M074_RT_DEPARTMENT_ACCOUNTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableM074_RT_DEPARTMENT_ACCOUNT) Is Nothing) Then
                Me.tableM074_RT_DEPARTMENT_ACCOUNT.InitVars
            End If
        End If
    End Sub
    
    ''' <summary>
    ''' Defines the fixed set-level settings and adds a freshly built typed table, whose own
    ''' constructor creates the twenty columns and key. EnforceConstraints True means the key and
    ''' null rules are checked as rows change, not deferred.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "M074_RT_DEPARTMENT_ACCOUNT_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M074_RT_DEPARTMENT_ACCOUNT_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableM074_RT_DEPARTMENT_ACCOUNT = New M074_RT_DEPARTMENT_ACCOUNTDataTable()
        MyBase.Tables.Add(Me.tableM074_RT_DEPARTMENT_ACCOUNT)
    End Sub
    
    ''' <summary>
    ''' Returning False keeps the designer from writing the M074_RT_DEPARTMENT_ACCOUNT property,
    ''' matching the Content-only treatment of the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM074_RT_DEPARTMENT_ACCOUNT() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Only removals matter: after a table or relation is removed, InitVars re-reads the cached
    ''' table, which becomes Nothing if the built-in table was the one removed. Additions and
    ''' refreshes are ignored, so a table added later under the same name is picked up only by the
    ''' next InitVars call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Schema provider for the whole set. It returns a complex type whose content is a single
    ''' wildcard element in the set's namespace, and makes sure the set's full schema is in the
    ''' schema set xs. A new instance is created only to read its namespace and schema.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M074_RT_DEPARTMENT_ACCOUNT_DataSet = New M074_RT_DEPARTMENT_ACCOUNT_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard element stands in for the set's real content, whose definition lives in the
        ' schema registered in xs under the same namespace.
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A schema for this namespace may already be in xs, for example when the set appears more
        ' than once in one serialized type. Each registered schema for the namespace is then
        ' compared with this one by serialized bytes, so that an equal schema is not added a
        ' second time.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' SetLength(0) empties s2 before each candidate is written, so bytes left from
                    ' the previous, possibly longer, schema do not count toward this comparison.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' A length check comes first as a cheap filter: a 512-byte candidate is
                    ' compared against a 512-byte s1, but a 498-byte one is skipped without
                    ' reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Reads both streams one byte at a time in step. For two 512-byte streams
                        ' that first differ at byte 120, the loop stops with s1.Position at 121,
                        ' the test below fails and the next candidate is tried. If all bytes
                        ' agree, the position reaches 512.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 counts as a match, so the type is returned
                        ' without adding the schema again. The Finally block still closes both
                        ' streams.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The streams are closed whether the loop returns early, ends without a match or
                ' throws while writing a schema.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No matching copy was found, or none existed for this namespace, so the set's schema is
        ' added to xs before the type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Signature shared by all four typed row events of the table. Handlers receive the typed row
    ''' and the action instead of the untyped DataRowChangeEventArgs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M074_RT_DEPARTMENT_ACCOUNTRowChangeEventHandler(ByVal sender As Object, ByVal e As M074_RT_DEPARTMENT_ACCOUNTRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M074_RT_DEPARTMENT_ACCOUNTDataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The typed table's fields cache one DataColumn per column. InitClass creates them in the
        ''' order RT_CD to INVOICE_HIDDEN_FLG, and InitVars rebinds them by name after cloning,
        ''' merging or deserialization. The typed row properties read these fields on every access,
        ''' so they must refer to columns in this table's Columns collection.
        ''' </summary>
        Private columnRT_CD As DataColumn
        
        Private columnDEPARTMENT_CD As DataColumn
        
        Private columnACCOUNT_CD As DataColumn
        
        Private columnACCOUNT_NM As DataColumn
        
        Private columnAPPLY_FROM_DATE As DataColumn
        
        Private columnAPPLY_TO_DATE As DataColumn
        
        Private columnAPPLY_BEGAN_ACCNM As DataColumn
        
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
        
        Private columnINVOICE_HIDDEN_FLG As DataColumn
        
        ''' <summary>
        ''' Public constructor that sets the table name before InitClass. The table is therefore
        ''' already named when it is added to the set and when the columns and key are created.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "M074_RT_DEPARTMENT_ACCOUNT"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Builds an empty typed table that copies another table's settings but not its columns. It
        ''' is used when rebuilding from a schema-only DataSet, and the columns arrive later through
        ''' Merge. The table passed in must belong to a DataSet, because its DataSet is dereferenced
        ''' below.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only when the source table
            ' overrides its set's value. A table that inherits from its set therefore keeps
            ' inheriting here as well.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture names. For example, a table whose locale is
            ' "ja-JP" inside a set with "en-US" gets "ja-JP" explicitly, while a table matching
            ' its set is left alone.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, because a table does not
            ' inherit either of them from its set.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' Binary deserialization constructor: the base restores columns, constraints and rows, and
        ''' InitVars then binds the column fields to the restored columns by name.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' The column accessors return the cached fields and do no lookup. After an InitVars call
        ''' on a table that lacks a column of the given name, the matching accessor returns Nothing.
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
        Public ReadOnly Property DEPARTMENT_CDColumn() As DataColumn
            Get
                Return Me.columnDEPARTMENT_CD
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
        
        ''' <summary>
        ''' APPLY_FROM_DATE and APPLY_TO_DATE are the table's Date columns besides EDIT_TIME. Their
        ''' row properties use Date, so DBNull in them can be written only through the
        ''' SetAPPLY_FROM_DATENull and SetAPPLY_TO_DATENull methods.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APPLY_FROM_DATEColumn() As DataColumn
            Get
                Return Me.columnAPPLY_FROM_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APPLY_TO_DATEColumn() As DataColumn
            Get
                Return Me.columnAPPLY_TO_DATE
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property APPLY_BEGAN_ACCNMColumn() As DataColumn
            Get
                Return Me.columnAPPLY_BEGAN_ACCNM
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
        
        ''' <summary>
        ''' INVOICE_HIDDEN_FLG is the only Boolean column and has no MaxLength, so the only checks
        ''' on it are its type and null handling.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property INVOICE_HIDDEN_FLGColumn() As DataColumn
            Get
                Return Me.columnINVOICE_HIDDEN_FLG
            End Get
        End Property
        
        ''' <summary>
        ''' Row count including rows in any state that are still in Rows, such as Deleted rows not
        ''' yet accepted. It equals Rows.Count.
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
        ''' Typed indexer over Rows. With three rows, valid indexes are 0 to 2, and index 3 throws
        ''' from the Rows collection. The cast holds for rows created through this table's NewRow.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M074_RT_DEPARTMENT_ACCOUNTRow
            Get
                Return CType(Me.Rows(index),M074_RT_DEPARTMENT_ACCOUNTRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is committed; the base handler has already run
        ''' by then.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M074_RT_DEPARTMENT_ACCOUNTRowChanging As M074_RT_DEPARTMENT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowChanged after a row was added, changed, committed or rolled back, as
        ''' given by the event's Action.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M074_RT_DEPARTMENT_ACCOUNTRowChanged As M074_RT_DEPARTMENT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M074_RT_DEPARTMENT_ACCOUNTRowDeleting As M074_RT_DEPARTMENT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after deletion. The row's current values can no longer be read
        ''' at that point, only its original version.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M074_RT_DEPARTMENT_ACCOUNTRowDeleted As M074_RT_DEPARTMENT_ACCOUNTRowChangeEventHandler
        
        ''' <summary>
        ''' Adds a row that already exists; it should come from NewM074_RT_DEPARTMENT_ACCOUNTRow on
        ''' this table. Adding a row that belongs to another table, or one that is already added,
        ''' throws from Rows.Add.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM074_RT_DEPARTMENT_ACCOUNTRow(ByVal row As M074_RT_DEPARTMENT_ACCOUNTRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' Creates, fills and adds a row in one call and returns it. Because the date and flag
        ''' parameters are value types, this overload cannot store DBNull in APPLY_FROM_DATE,
        ''' APPLY_TO_DATE, EDIT_TIME or INVOICE_HIDDEN_FLG; use NewM074_RT_DEPARTMENT_ACCOUNTRow
        ''' with the SetXNull methods for that.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM074_RT_DEPARTMENT_ACCOUNTRow(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String, ByVal ACCOUNT_NM As String, ByVal APPLY_FROM_DATE As Date, ByVal APPLY_TO_DATE As Date, ByVal APPLY_BEGAN_ACCNM As String, ByVal ACCOUNT_KBN As String, ByVal ACCOUNT_NO As String, ByVal ACCOUNT_TYPE As String, ByVal ACCOUNT_NAME As String, ByVal ZENGIN_BANK_CD As String, ByVal ZENGIN_BRANCH_CD As String, ByVal EXCLUSIVE_ACCOUNT_NO As String, ByVal BANK_NM As String, ByVal BRANCH_NM As String, ByVal EDIT_TIME As Date, ByVal EDIT_RT_CD As String, ByVal EDIT_EMP_CD As String, ByVal INVOICE_HIDDEN_FLG As Boolean) As M074_RT_DEPARTMENT_ACCOUNTRow
            Dim rowM074_RT_DEPARTMENT_ACCOUNTRow As M074_RT_DEPARTMENT_ACCOUNTRow = CType(Me.NewRow,M074_RT_DEPARTMENT_ACCOUNTRow)
            ' ItemArray is positional, so the array order must match the column order in
            ' InitClass: index 0 is RT_CD, 2 is ACCOUNT_CD, 4 is APPLY_FROM_DATE, 16 is EDIT_TIME
            ' and 19 is INVOICE_HIDDEN_FLG. Reordering columns in InitClass without reordering
            ' this array would place values in the wrong columns.
            Dim columnValuesArray() As Object = New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_CD, ACCOUNT_NM, APPLY_FROM_DATE, APPLY_TO_DATE, APPLY_BEGAN_ACCNM, ACCOUNT_KBN, ACCOUNT_NO, ACCOUNT_TYPE, ACCOUNT_NAME, ZENGIN_BANK_CD, ZENGIN_BRANCH_CD, EXCLUSIVE_ACCOUNT_NO, BANK_NM, BRANCH_NM, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD, INVOICE_HIDDEN_FLG}
            rowM074_RT_DEPARTMENT_ACCOUNTRow.ItemArray = columnValuesArray
            ' Length and type checks happen on the ItemArray assignment above, while the key and
            ' null checks happen here. A second row with the same three key values as an existing
            ' row, or a Nothing key value, is rejected by Rows.Add, and the row is not added.
            Me.Rows.Add(rowM074_RT_DEPARTMENT_ACCOUNTRow)
            Return rowM074_RT_DEPARTMENT_ACCOUNTRow
        End Function
        
        ''' <summary>
        ''' Looks up a row through the primary key set by Constraint1. The values must be given in
        ''' key order: RT_CD, DEPARTMENT_CD, ACCOUNT_CD. The result is Nothing when no row has that
        ''' key, so callers must check for Nothing before using it.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByRT_CDDEPARTMENT_CDACCOUNT_CD(ByVal RT_CD As String, ByVal DEPARTMENT_CD As String, ByVal ACCOUNT_CD As String) As M074_RT_DEPARTMENT_ACCOUNTRow
            Return CType(Me.Rows.Find(New Object() {RT_CD, DEPARTMENT_CD, ACCOUNT_CD}),M074_RT_DEPARTMENT_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' Enumerates Rows as untyped objects. Each item is a DataRow that can be cast to
        ''' M074_RT_DEPARTMENT_ACCOUNTRow. Adding or removing rows during enumeration affects the
        ''' underlying collection.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone copies structure without rows through CreateInstance. That instance's
        ''' column fields still point at the columns its own InitClass made, so InitVars rebinds
        ''' them by name to the clone's final columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            Dim cln As M074_RT_DEPARTMENT_ACCOUNTDataTable = CType(MyBase.Clone,M074_RT_DEPARTMENT_ACCOUNTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Supplies the typed class to the base copy operations, so clones and copies remain typed
        ''' tables.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            Return New M074_RT_DEPARTMENT_ACCOUNTDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each column field by name. A name missing from Columns leaves that field as
        ''' Nothing, and any row property using it then fails. Renaming a column in InitClass
        ''' requires the matching name here as well.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRT_CD = MyBase.Columns("RT_CD")
            Me.columnDEPARTMENT_CD = MyBase.Columns("DEPARTMENT_CD")
            Me.columnACCOUNT_CD = MyBase.Columns("ACCOUNT_CD")
            Me.columnACCOUNT_NM = MyBase.Columns("ACCOUNT_NM")
            Me.columnAPPLY_FROM_DATE = MyBase.Columns("APPLY_FROM_DATE")
            Me.columnAPPLY_TO_DATE = MyBase.Columns("APPLY_TO_DATE")
            Me.columnAPPLY_BEGAN_ACCNM = MyBase.Columns("APPLY_BEGAN_ACCNM")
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
            Me.columnINVOICE_HIDDEN_FLG = MyBase.Columns("INVOICE_HIDDEN_FLG")
        End Sub
        
        ''' <summary>
        ''' Builds the fixed schema: twenty element-mapped columns, a unique constraint that is also
        ''' the primary key, non-null key columns and string length limits. The column order here
        ''' fixes the ItemArray order used by the value-based Add overload.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each DataColumn is created with no expression (Nothing) and MappingType.Element, so
            ' every value is written as a child element when the table is serialized to XML.
            Me.columnRT_CD = New DataColumn("RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRT_CD)
            Me.columnDEPARTMENT_CD = New DataColumn("DEPARTMENT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPARTMENT_CD)
            Me.columnACCOUNT_CD = New DataColumn("ACCOUNT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_CD)
            Me.columnACCOUNT_NM = New DataColumn("ACCOUNT_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACCOUNT_NM)
            ' Date columns hold System.DateTime values and have no MaxLength, which applies only
            ' to strings.
            Me.columnAPPLY_FROM_DATE = New DataColumn("APPLY_FROM_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPLY_FROM_DATE)
            Me.columnAPPLY_TO_DATE = New DataColumn("APPLY_TO_DATE", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPLY_TO_DATE)
            Me.columnAPPLY_BEGAN_ACCNM = New DataColumn("APPLY_BEGAN_ACCNM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPPLY_BEGAN_ACCNM)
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
            ' Assigning a value that cannot be converted to Boolean to this column fails when the
            ' value is set.
            Me.columnINVOICE_HIDDEN_FLG = New DataColumn("INVOICE_HIDDEN_FLG", GetType(Boolean), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVOICE_HIDDEN_FLG)
            ' The True argument makes Constraint1 the table's primary key. This is what lets
            ' Rows.Find in FindByRT_CDDEPARTMENT_CDACCOUNT_CD work, and it rejects two rows with
            ' the same RT_CD, DEPARTMENT_CD and ACCOUNT_CD.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnRT_CD, Me.columnDEPARTMENT_CD, Me.columnACCOUNT_CD}, true))
            ' The three key columns reject DBNull, which is why their row properties have no null
            ' helpers. A row added without all three values fails on Rows.Add.
            Me.columnRT_CD.AllowDBNull = false
            ' Key columns allow at most 20 characters. Assigning a 21-character RT_CD throws when
            ' the value is set, before the row reaches Rows.Add.
            Me.columnRT_CD.MaxLength = 20
            Me.columnDEPARTMENT_CD.AllowDBNull = false
            Me.columnDEPARTMENT_CD.MaxLength = 20
            Me.columnACCOUNT_CD.AllowDBNull = false
            Me.columnACCOUNT_CD.MaxLength = 20
            ' The remaining string columns accept DBNull but enforce these lengths, and there is
            ' no truncation. For example, ACCOUNT_KBN accepts "01" but rejects "012", and
            ' ACCOUNT_NO rejects any value longer than eight characters.
            Me.columnACCOUNT_NM.MaxLength = 40
            Me.columnAPPLY_BEGAN_ACCNM.MaxLength = 40
            Me.columnACCOUNT_KBN.MaxLength = 2
            Me.columnACCOUNT_NO.MaxLength = 8
            Me.columnACCOUNT_TYPE.MaxLength = 12
            Me.columnACCOUNT_NAME.MaxLength = 40
            Me.columnZENGIN_BANK_CD.MaxLength = 20
            Me.columnZENGIN_BRANCH_CD.MaxLength = 20
            Me.columnEXCLUSIVE_ACCOUNT_NO.MaxLength = 40
            ' BANK_NM and BRANCH_NM have the largest limit, 200 characters, while the other name
            ' columns stop at 40.
            Me.columnBANK_NM.MaxLength = 200
            Me.columnBRANCH_NM.MaxLength = 200
            Me.columnEDIT_RT_CD.MaxLength = 20
            Me.columnEDIT_EMP_CD.MaxLength = 20
        End Sub
        
        ''' <summary>
        ''' Returns a typed row that is not yet in Rows. Its non-key columns start as DBNull, and
        ''' its key columns must be set before AddM074_RT_DEPARTMENT_ACCOUNTRow, or the add fails.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM074_RT_DEPARTMENT_ACCOUNTRow() As M074_RT_DEPARTMENT_ACCOUNTRow
            Return CType(Me.NewRow,M074_RT_DEPARTMENT_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' The base NewRow calls this, so every row the table creates is a typed row holding a
        ''' reference to this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New M074_RT_DEPARTMENT_ACCOUNTRow(builder)
        End Function
        
        ''' <summary>
        ''' Tells the base which row type to create when it builds row arrays, matching
        ''' NewRowFromBuilder.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(M074_RT_DEPARTMENT_ACCOUNTRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged subscribers see the change before the
        ''' typed event is raised. The cast to the typed row relies on the rows having been created
        ''' by this table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent M074_RT_DEPARTMENT_ACCOUNTRowChanged(Me, New M074_RT_DEPARTMENT_ACCOUNTRowChangeEvent(CType(e.Row,M074_RT_DEPARTMENT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowChanging, raised after the base RowChanging event. An exception
        ''' thrown by a handler propagates to the code that changed the row.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent M074_RT_DEPARTMENT_ACCOUNTRowChanging(Me, New M074_RT_DEPARTMENT_ACCOUNTRowChangeEvent(CType(e.Row,M074_RT_DEPARTMENT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowDeleted. The row passed in is already marked deleted.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent M074_RT_DEPARTMENT_ACCOUNTRowDeleted(Me, New M074_RT_DEPARTMENT_ACCOUNTRowChangeEvent(CType(e.Row,M074_RT_DEPARTMENT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Typed counterpart of RowDeleting, raised while the row can still be read.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent M074_RT_DEPARTMENT_ACCOUNTRowDeleting(Me, New M074_RT_DEPARTMENT_ACCOUNTRowChangeEvent(CType(e.Row,M074_RT_DEPARTMENT_ACCOUNTRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the collection entirely instead of only marking it
        ''' deleted. It leaves no pending deletion for a later update, and RejectChanges cannot
        ''' bring it back.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM074_RT_DEPARTMENT_ACCOUNTRow(ByVal row As M074_RT_DEPARTMENT_ACCOUNTRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema provider for the table on its own. It describes content as optional inline schema
        ''' elements followed by a diffgram element, and marks the type with its set's namespace and
        ''' the typed table's class name. It registers the set's schema in xs with the same
        ''' byte-comparison rule as GetTypedDataSetSchema.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M074_RT_DEPARTMENT_ACCOUNT_DataSet = New M074_RT_DEPARTMENT_ACCOUNT_DataSet()
            ' The first wildcard accepts zero or more elements from the XML Schema namespace, that
            ' is, an inline schema. Lax processing validates those elements only when their
            ' definitions are known.
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires at least one element from the diffgram namespace, which
            ' carries the row data with its change state.
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The fixed "namespace" attribute is taken from a new set instance, so it always
            ' equals the namespace that InitClass assigns.
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            ' The fixed "tableTypeName" attribute records the typed table class name, so readers
            ' of the schema can tell which typed table the element maps to.
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M074_RT_DEPARTMENT_ACCOUNTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' The registered schema is the whole set's schema, not one for this table alone,
            ' because the table's definition is part of the set's schema.
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' As in GetTypedDataSetSchema, each schema already registered for the namespace is
            ' serialized and compared with this one in turn; reaching the end of s1 during the
            ' scan means the schema is already present.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once; only s2 is emptied and rewritten for each candidate.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates of a different serialized length are skipped without a byte
                        ' scan. Equal lengths lead to the byte-by-byte loop below.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Each pass reads one byte from each stream. The loop ends either at
                            ' the end of s1 or at the first unequal pair, and the position check
                            ' that follows tells the two outcomes apart.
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
            ' Reached when xs has no schema for the namespace or no candidate passed the
            ' comparison. Adding the schema here means the next call will find it and return
            ' early.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M074_RT_DEPARTMENT_ACCOUNTRow
        Inherits DataRow
        
        ''' <summary>
        ''' The typed row caches its owning table so that property accessors can reach the column
        ''' fields without a cast on each access. The cache is set once in the constructor, so the
        ''' row keeps using that table object's column fields for as long as it exists.
        ''' </summary>
        Private tableM074_RT_DEPARTMENT_ACCOUNT As M074_RT_DEPARTMENT_ACCOUNTDataTable
        
        ''' <summary>
        ''' Called only through NewRowFromBuilder; the cast assumes the builder's table is the typed
        ''' table.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableM074_RT_DEPARTMENT_ACCOUNT = CType(Me.Table,M074_RT_DEPARTMENT_ACCOUNTDataTable)
        End Sub
        
        ''' <summary>
        ''' Key column accessor without a Try block: RT_CD disallows DBNull once a row is in the
        ''' table, but on a new row where RT_CD was never set, the getter throws
        ''' InvalidCastException directly instead of StrongTypingException.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RT_CD() As String
            Get
                Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.RT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.RT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as RT_CD. DEPARTMENT_CD has no IsNull or SetNull helper, because the column
        ''' rejects DBNull once the row is added.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEPARTMENT_CD() As String
            Get
                Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.DEPARTMENT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.DEPARTMENT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last part of the key. Changing it on an added row is checked against Constraint1 at
        ''' assignment time, because EnforceConstraints is True on the set.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_CD() As String
            Get
                Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_CDColumn),String)
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nullable string accessor. Reading DBNull makes the CType conversion fail with
        ''' InvalidCastException, which is wrapped in a StrongTypingException. Callers that can meet
        ''' missing values should call IsACCOUNT_NMNull before reading.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NMColumn),String)
                Catch e As InvalidCastException
                    ' The message names the table and the column and says the value is DBNull. The
                    ' original InvalidCastException is kept as the inner exception.
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ACCOUNT_NM' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                ' The setter accepts any string. An over-length value is rejected by the column's
                ' MaxLength of 40, and Nothing is stored as a null value in the row.
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date accessor that follows the same DBNull-to-StrongTypingException rule as the string
        ''' columns. The setter's Date parameter means an unset date must be written with
        ''' SetAPPLY_FROM_DATENull rather than with Nothing.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APPLY_FROM_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_FROM_DATEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'APPLY_FROM_DATE' の値は DBNull"& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_FROM_DATEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' APPLY_TO_DATE is stored and read independently of APPLY_FROM_DATE; nothing in this class
        ''' checks how the two dates relate to each other.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APPLY_TO_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_TO_DATEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'APPLY_TO_DATE' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_TO_DATEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property APPLY_BEGAN_ACCNM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_BEGAN_ACCNMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'APPLY_BEGAN_ACCNM' の値は DBNu"& _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_BEGAN_ACCNMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ACCOUNT_KBN accepts at most two characters, enforced when the setter assigns the value.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_KBN() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_KBNColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ACCOUNT_KBN' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ACCOUNT_NO' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_TYPEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ACCOUNT_TYPE' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_TYPEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ACCOUNT_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NAMEColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ACCOUNT_NAME' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NAMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZENGIN_BANK_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BANK_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ZENGIN_BANK_CD' の値は DBNull "& _ 
                            "です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BANK_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZENGIN_BRANCH_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BRANCH_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'ZENGIN_BRANCH_CD' の値は DBNu"& _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BRANCH_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EXCLUSIVE_ACCOUNT_NO() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'EXCLUSIVE_ACCOUNT_NO' の値は D"& _ 
                            "BNullです。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BANK_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BANK_NMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'BANK_NM' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BANK_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BRANCH_NM() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BRANCH_NMColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'BRANCH_NM' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BRANCH_NMColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EDIT_TIME is a plain Date column and is not filled in automatically; callers must set it
        ''' or leave it DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_TIMEColumn),Date)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'EDIT_TIME' の値は DBNull です。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_RT_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_RT_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'EDIT_RT_CD' の値は DBNull です"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_RT_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_EMP_CD() As String
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_EMP_CDColumn),String)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'EDIT_EMP_CD' の値は DBNull で"& _ 
                            "す。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_EMP_CDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading INVOICE_HIDDEN_FLG on a row where it was never set throws StrongTypingException
        ''' instead of returning False. Use IsINVOICE_HIDDEN_FLGNull first when a missing flag
        ''' should count as False.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property INVOICE_HIDDEN_FLG() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.INVOICE_HIDDEN_FLGColumn),Boolean)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("テーブル 'M074_RT_DEPARTMENT_ACCOUNT' にある列 'INVOICE_HIDDEN_FLG' の値は DBNu"& _ 
                            "llです。", e)
                End Try
            End Get
            Set
                Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.INVOICE_HIDDEN_FLGColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The IsXNull checks use the cached column field, so they work for the nullable columns
        ''' and need no try block. Each pairs with the getter of the same column, which throws on
        ''' the DBNull that the check detects.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_NMNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NMColumn)
        End Function
        
        ''' <summary>
        ''' The SetXNull methods store DBNull through the same column field, which is the only way
        ''' to clear the Date and Boolean columns, whose properties cannot take DBNull.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_NMNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPPLY_FROM_DATENull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_FROM_DATEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPPLY_FROM_DATENull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_FROM_DATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPPLY_TO_DATENull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_TO_DATEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPPLY_TO_DATENull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_TO_DATEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAPPLY_BEGAN_ACCNMNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_BEGAN_ACCNMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAPPLY_BEGAN_ACCNMNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.APPLY_BEGAN_ACCNMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_KBNNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_KBNColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_KBNNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_KBNColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_NONull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_NONull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_TYPENull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_TYPEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_TYPENull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_TYPEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsACCOUNT_NAMENull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NAMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetACCOUNT_NAMENull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ACCOUNT_NAMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZENGIN_BANK_CDNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BANK_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZENGIN_BANK_CDNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BANK_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsZENGIN_BRANCH_CDNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BRANCH_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetZENGIN_BRANCH_CDNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.ZENGIN_BRANCH_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEXCLUSIVE_ACCOUNT_NONull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEXCLUSIVE_ACCOUNT_NONull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EXCLUSIVE_ACCOUNT_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBANK_NMNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BANK_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBANK_NMNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BANK_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsBRANCH_NMNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BRANCH_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetBRANCH_NMNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.BRANCH_NMColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' EDIT_TIME can be tested and cleared in the same way as the nullable string columns.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_RT_CDNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_RT_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_RT_CDNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_RT_CDColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_EMP_CDNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_EMP_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_EMP_CDNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.EDIT_EMP_CDColumn) = System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' INVOICE_HIDDEN_FLG is the last of the seventeen nullable columns that have an IsNull and
        ''' SetNull pair; the three key columns have none.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsINVOICE_HIDDEN_FLGNull() As Boolean
            Return Me.IsNull(Me.tableM074_RT_DEPARTMENT_ACCOUNT.INVOICE_HIDDEN_FLGColumn)
        End Function
        
        ''' <summary>
        ''' Clearing the flag makes its getter throw until a Boolean is written again.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetINVOICE_HIDDEN_FLGNull()
            Me(Me.tableM074_RT_DEPARTMENT_ACCOUNT.INVOICE_HIDDEN_FLGColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M074_RT_DEPARTMENT_ACCOUNTRowChangeEvent
        Inherits EventArgs
        
        ''' <summary>
        ''' Row the event refers to, passed in by the table's OnRowX overrides after the cast to the
        ''' typed row.
        ''' </summary>
        Private eventRow As M074_RT_DEPARTMENT_ACCOUNTRow
        
        ''' <summary>
        ''' DataRowAction from the underlying event, such as Add, Change, Delete, Commit or
        ''' Rollback, copied unchanged.
        ''' </summary>
        Private eventAction As DataRowAction
        
        ''' <summary>
        ''' Stores both values once; the class exposes them only through read-only properties, so
        ''' handlers cannot replace them.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M074_RT_DEPARTMENT_ACCOUNTRow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' For the Deleted event, this row is already marked deleted, and reading its current
        ''' column values throws.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M074_RT_DEPARTMENT_ACCOUNTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Lets one handler attached to several typed events tell, for example, an Add from a
        ''' Change without checking the row's RowState.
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
