' Provides a typed DataSet with one table whose rows are keyed by three string columns and carry a
' name, an edit time and an editor code. The constructors and InitializeDerivedDataSet build the
' schema through InitClass, while InitVars re-reads the cached table and column fields by name
' whenever the table collection is rebuilt: after deserialization, XML reading, cloning or table
' removal. The typed table builds rows of the nested row class, exposes typed add, find and remove
' helpers, and re-raises the base row events with a typed argument class. Two shared
' schema-provider methods describe the types for XML serialization. They add the dataset's schema
' to a schema set unless a byte-identical schema for the same namespace is already there.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' XmlSchemaProviderAttribute names the shared GetTypedDataSetSchema method, so XML serialization
''' asks that method for the type's schema instead of reflecting over the public members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M104_GDS_AREA_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M104_GDS_AREA_DataSet
    Inherits DataSet
    
    ''' <summary>
    ''' Holds the one typed table. Code that rebuilds the Tables collection must call InitVars
    ''' afterwards, or the M104_GDS_AREA property keeps returning a table that is no longer in this
    ''' set.
    ''' </summary>
    Private tableM104_GDS_AREA As M104_GDS_AREADataTable
    
    ''' <summary>
    ''' Defaults to IncludeSchema, so the full schema travels with serialized data. InitClass
    ''' assigns the same value, and Clone copies it to the copy.
    ''' </summary>
    Private _schemaSerializationMode As SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' The schema is built between BeginInit and EndInit. The collection handlers are attached
        ' afterwards, and SchemaChanged acts only on removals, so adding the table here does not
        ' trigger it.
        Me.BeginInit
        Me.InitClass
        ' One handler serves both collections: removing either a table or a relation makes
        ' SchemaChanged re-read the cached table field.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' Passing False stops the base constructor from building the schema out of info, because
        ' the branches below decide how the schema is restored.
        MyBase.New(info, context, false)
        ' In binary form the base constructor has already restored the tables. The typed table's
        ' own deserialization constructor has already bound its column fields, so InitVars(False)
        ' only re-points the table field.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The XML path keeps the schema as a string under the "XmlSchema" key, and it has to be
        ' applied before any row data can be loaded.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = SchemaSerializationMode.IncludeSchema) Then
            ' The schema is read into a plain DataSet first. If it contains the named table, that
            ' table is wrapped in the typed class, which at this point copies only the name and
            ' settings. The Merge with MissingSchemaAction.Add then brings in the columns and
            ' constraints, and InitVars binds the fields. If the schema has no such table, no
            ' typed table is added and the field ends up Nothing.
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("M104_GDS_AREA")) Is Nothing) Then
                MyBase.Tables.Add(New M104_GDS_AREADataTable(ds.Tables("M104_GDS_AREA")))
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
            ' With ExcludeSchema the schema text is read straight into this instance rather than
            ' merged from a temporary set.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only after the schema has been restored above, so each value lands in
        ' an existing column.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M104_GDS_AREA() As M104_GDS_AREADataTable
        Get
            Return Me.tableM104_GDS_AREA
        End Get
    End Property
    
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
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As DataRelationCollection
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
    Public Overrides Function Clone() As DataSet
        Dim cln As M104_GDS_AREA_DataSet = CType(MyBase.Clone,M104_GDS_AREA_DataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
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
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As DataSet = New DataSet()
            ' ReadXml on the temporary set loads both the inline schema and the rows. The Merge
            ' below then copies the rows into the typed table after its columns arrive.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M104_GDS_AREA")) Is Nothing) Then
                MyBase.Tables.Add(New M104_GDS_AREADataTable(ds.Tables("M104_GDS_AREA")))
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
            ' Without an inline schema the document is read into the existing typed schema, and
            ' InitVars then refreshes the fields in case the read changed the tables.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Writes the schema into memory and rewinds to position 0 before parsing. Without the
        ' rewind, XmlSchema.Read would start at the end of the stream and find nothing.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless overload also refreshes the typed table's column fields, which the
        ' binary deserialization path deliberately skips.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by its fixed name. A missing table yields Nothing. A table with that
        ' name that is not the typed class makes CType throw InvalidCastException.
        Me.tableM104_GDS_AREA = CType(MyBase.Tables("M104_GDS_AREA"),M104_GDS_AREADataTable)
        If (initTable = true) Then
            ' Guards the case where the table was removed or never restored, so the column refresh
            ' is skipped instead of failing on Nothing.
            If (Not (Me.tableM104_GDS_AREA) Is Nothing) Then
                Me.tableM104_GDS_AREA.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Sets the dataset-level identity that the schema providers and XML serialization rely on.
        ' The namespace assigned here becomes the target namespace of the schema that
        ' GetSchemaSerializable produces.
        Me.DataSetName = "M104_GDS_AREA_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M104_GDS_AREA_DataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = SchemaSerializationMode.IncludeSchema
        ' The field is assigned before the table joins the collection, so the typed property is
        ' valid as soon as the constructor returns.
        Me.tableM104_GDS_AREA = New M104_GDS_AREADataTable()
        MyBase.Tables.Add(Me.tableM104_GDS_AREA)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM104_GDS_AREA() As Boolean
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Additions are ignored because every place in this class that adds a table calls InitVars
        ' itself. On a removal, for example Tables.Remove("M104_GDS_AREA"), InitVars finds no
        ' table by that name and sets the field to Nothing.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        Dim ds As M104_GDS_AREA_DataSet = New M104_GDS_AREA_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' When xs already holds schemas for the same target namespace, each one is written out and
        ' compared byte by byte with this schema. An identical schema means nothing needs adding,
        ' and the method returns early.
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
                    ' Different lengths skip the byte comparison. For example, 812 bytes against
                    ' 790 moves straight on to the next candidate schema.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop has no body because the condition does the work: each test
                        ' reads one byte from both streams. For two 500-byte schemas that match,
                        ' it stops at position 500 and the check below returns. A mismatch at the
                        ' tenth byte stops it at position 10, so the next candidate is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' Both streams are closed in Finally, so they are released on the early Return as
                ' well as after the loop ends.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace is absent or no candidate matched byte for byte. The schema
        ' is added so that the xs:any content can resolve.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M104_GDS_AREARowChangeEventHandler(ByVal sender As Object, ByVal e As M104_GDS_AREARowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M104_GDS_AREADataTable
        Inherits DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' The column fields let row properties index by DataColumn rather than by name. InitClass
        ''' creates them and InitVars re-reads them after cloning or deserialization.
        ''' </summary>
        Private columnGDS_KBN As DataColumn
        
        Private columnAREA_CD As DataColumn
        
        Private columnLANGUAGE_KBN As DataColumn
        
        Private columnAREA_NM As DataColumn
        
        Private columnEDIT_TIME As DataColumn
        
        Private columnEDIT_MGR_CD As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, so it already exists when the columns and
            ' constraint are added.
            Me.TableName = "M104_GDS_AREA"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As DataTable)
            ' Creates an empty typed table. It copies the name and only those settings that differ
            ' from the source table's DataSet, so values inherited from the owning set stay
            ' inherited. The source table must belong to a DataSet. No columns are created here,
            ' and the callers rely on a later Merge and InitVars to supply them.
            MyBase.New
            Me.TableName = table.TableName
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
            ' The base constructor restores columns and rows from info, and InitVars then binds
            ' the cached column fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property GDS_KBNColumn() As DataColumn
            Get
                Return Me.columnGDS_KBN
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
        Public ReadOnly Property LANGUAGE_KBNColumn() As DataColumn
            Get
                Return Me.columnLANGUAGE_KBN
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AREA_NMColumn() As DataColumn
            Get
                Return Me.columnAREA_NM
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M104_GDS_AREARow
            Get
                ' The cast always succeeds for rows in this table, because NewRowFromBuilder
                ' creates only the typed row class. An index outside the range fails inside Rows.
                Return CType(Me.Rows(index),M104_GDS_AREARow)
            End Get
        End Property
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M104_GDS_AREARowChanging As M104_GDS_AREARowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M104_GDS_AREARowChanged As M104_GDS_AREARowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M104_GDS_AREARowDeleting As M104_GDS_AREARowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M104_GDS_AREARowDeleted As M104_GDS_AREARowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM104_GDS_AREARow(ByVal row As M104_GDS_AREARow)
            ' Adds a row obtained from NewM104_GDS_AREARow. The key constraint and the length
            ' limits are checked when the row enters the collection.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM104_GDS_AREARow(ByVal GDS_KBN As String, ByVal AREA_CD As String, ByVal LANGUAGE_KBN As String, ByVal AREA_NM As String, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M104_GDS_AREARow
            Dim rowM104_GDS_AREARow As M104_GDS_AREARow = CType(Me.NewRow,M104_GDS_AREARow)
            ' The array order must match the order in which InitClass adds the columns: the three
            ' key columns, then AREA_NM, EDIT_TIME and EDIT_MGR_CD. Reordering either place would
            ' put values in the wrong columns. EDIT_TIME is a Date here, so this overload cannot
            ' store DBNull for it.
            Dim columnValuesArray() As Object = New Object() {GDS_KBN, AREA_CD, LANGUAGE_KBN, AREA_NM, EDIT_TIME, EDIT_MGR_CD}
            rowM104_GDS_AREARow.ItemArray = columnValuesArray
            ' A row whose three key values equal those of an existing row is rejected by the
            ' primary-key constraint from InitClass. A string longer than its column's MaxLength
            ' is rejected as well.
            Me.Rows.Add(rowM104_GDS_AREARow)
            Return rowM104_GDS_AREARow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByGDS_KBNAREA_CDLANGUAGE_KBN(ByVal GDS_KBN As String, ByVal AREA_CD As String, ByVal LANGUAGE_KBN As String) As M104_GDS_AREARow
            ' Uses the primary key set in InitClass, so the values must be given in key order:
            ' GDS_KBN, AREA_CD, LANGUAGE_KBN. The result is Nothing when no row matches.
            Return CType(Me.Rows.Find(New Object() {GDS_KBN, AREA_CD, LANGUAGE_KBN}),M104_GDS_AREARow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Yields the rows as Object, and each one can be cast to M104_GDS_AREARow.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As DataTable
            ' The base copy has its own columns, so InitVars re-binds the clone's fields to them
            ' instead of leaving them on this table's columns.
            Dim cln As M104_GDS_AREADataTable = CType(MyBase.Clone,M104_GDS_AREADataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class uses this factory when it copies the table, so the copies are the
            ' typed class rather than a plain DataTable.
            Return New M104_GDS_AREADataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by column name, so a renamed or missing column leaves its field
            ' Nothing, and the matching row property then fails.
            Me.columnGDS_KBN = MyBase.Columns("GDS_KBN")
            Me.columnAREA_CD = MyBase.Columns("AREA_CD")
            Me.columnLANGUAGE_KBN = MyBase.Columns("LANGUAGE_KBN")
            Me.columnAREA_NM = MyBase.Columns("AREA_NM")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' The order of these Columns.Add calls fixes the positions that ItemArray uses in
            ' AddM104_GDS_AREARow.
            Me.columnGDS_KBN = New DataColumn("GDS_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGDS_KBN)
            Me.columnAREA_CD = New DataColumn("AREA_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_CD)
            Me.columnLANGUAGE_KBN = New DataColumn("LANGUAGE_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLANGUAGE_KBN)
            Me.columnAREA_NM = New DataColumn("AREA_NM", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAREA_NM)
            Me.columnEDIT_TIME = New DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New DataColumn("EDIT_MGR_CD", GetType(String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The True argument makes the three-column constraint the table's PrimaryKey. Find
            ' relies on it, and Merge uses it to match incoming rows with existing ones.
            Me.Constraints.Add(New UniqueConstraint("Constraint1", New DataColumn() {Me.columnGDS_KBN, Me.columnAREA_CD, Me.columnLANGUAGE_KBN}, true))
            Me.columnGDS_KBN.AllowDBNull = false
            ' The limits apply to string length on assignment. For example, AREA_CD accepts a
            ' 10-character code, while an 11-character one is rejected. AREA_NM, EDIT_TIME and
            ' EDIT_MGR_CD keep the default that allows DBNull.
            Me.columnGDS_KBN.MaxLength = 2
            Me.columnAREA_CD.AllowDBNull = false
            Me.columnAREA_CD.MaxLength = 10
            Me.columnLANGUAGE_KBN.AllowDBNull = false
            Me.columnLANGUAGE_KBN.MaxLength = 2
            Me.columnAREA_NM.MaxLength = 200
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM104_GDS_AREARow() As M104_GDS_AREARow
            ' Returns a detached row that already has the table's columns. It joins the table only
            ' through AddM104_GDS_AREARow or Rows.Add.
            Return CType(Me.NewRow,M104_GDS_AREARow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow calls this, which is why every row created through the table is the typed
            ' class.
            Return New M104_GDS_AREARow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which row type to use when it builds arrays of rows.
            Return GetType(M104_GDS_AREARow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so the plain RowChanged event fires before the typed
            ' one. Both carry the same row and action.
            MyBase.OnRowChanged(e)
            RaiseEvent M104_GDS_AREARowChanged(Me, New M104_GDS_AREARowChangeEvent(CType(e.Row,M104_GDS_AREARow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed. As with the other overrides, the base event
            ' fires ahead of the typed event.
            MyBase.OnRowChanging(e)
            RaiseEvent M104_GDS_AREARowChanging(Me, New M104_GDS_AREARowChangeEvent(CType(e.Row,M104_GDS_AREARow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Follows the same order: the base event first, then the typed event with the row that
            ' was deleted.
            MyBase.OnRowDeleted(e)
            RaiseEvent M104_GDS_AREARowDeleted(Me, New M104_GDS_AREARowChangeEvent(CType(e.Row,M104_GDS_AREARow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Fires while the delete is pending, after the base RowDeleting handlers have run.
            MyBase.OnRowDeleting(e)
            RaiseEvent M104_GDS_AREARowDeleting(Me, New M104_GDS_AREARowChangeEvent(CType(e.Row,M104_GDS_AREARow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM104_GDS_AREARow(ByVal row As M104_GDS_AREARow)
            ' Rows.Remove takes the row out of the collection entirely, unlike Delete, which only
            ' marks it Deleted. A removed row therefore leaves no pending change to report.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M104_GDS_AREA_DataSet = New M104_GDS_AREA_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue for MaxOccurs means the inline-schema elements are unbounded, while
            ' MinOccurs 0 makes them optional.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram element is required exactly once, which matches how a DataSet writes
            ' its rows with change state.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M104_GDS_AREADataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Schemas already in xs for this namespace are serialized and compared byte by byte,
            ' and an identical one makes the method return without adding.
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
                            
                            ' The empty loop advances both streams one byte per test, so ending at
                            ' s1.Length means every byte matched.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed on every exit, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no identical schema was found, so this dataset's schema is registered
            ' for the namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M104_GDS_AREARow
        Inherits DataRow
        
        Private tableM104_GDS_AREA As M104_GDS_AREADataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The owning table is cast once and kept. The builder comes only from the typed
            ' table's NewRowFromBuilder, so the cast holds for rows created there.
            Me.tableM104_GDS_AREA = CType(Me.Table,M104_GDS_AREADataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GDS_KBN() As String
            Get
                ' The key columns disallow DBNull, so their getters have no guard, unlike the
                ' three optional columns below.
                Return CType(Me(Me.tableM104_GDS_AREA.GDS_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM104_GDS_AREA.GDS_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_CD() As String
            Get
                ' Part of the primary key, so changing it on a row already in the table is checked
                ' against the other rows' keys.
                Return CType(Me(Me.tableM104_GDS_AREA.AREA_CDColumn),String)
            End Get
            Set
                Me(Me.tableM104_GDS_AREA.AREA_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LANGUAGE_KBN() As String
            Get
                Return CType(Me(Me.tableM104_GDS_AREA.LANGUAGE_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM104_GDS_AREA.LANGUAGE_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AREA_NM() As String
            Get
                Try 
                    ' A DBNull value makes the String cast throw InvalidCastException, which is
                    ' rethrown as StrongTypingException with the original as the inner exception.
                    ' Callers should test IsAREA_NMNull first.
                    Return CType(Me(Me.tableM104_GDS_AREA.AREA_NMColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M104_GDS_AREA' にある列 'AREA_NM' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM104_GDS_AREA.AREA_NMColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' Date is a value type, so assigning Nothing through the setter stores
                    ' Date.MinValue, not a null. Use SetEDIT_TIMENull to clear the value.
                    Return CType(Me(Me.tableM104_GDS_AREA.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M104_GDS_AREA' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM104_GDS_AREA.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' Follows the same pattern as AREA_NM: a DBNull value becomes
                    ' StrongTypingException, so check IsEDIT_MGR_CDNull before reading.
                    Return CType(Me(Me.tableM104_GDS_AREA.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M104_GDS_AREA' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM104_GDS_AREA.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAREA_NMNull() As Boolean
            ' Checks the row's current value, and it is the safe test before reading AREA_NM.
            Return Me.IsNull(Me.tableM104_GDS_AREA.AREA_NMColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAREA_NMNull()
            ' Stores DBNull, which the column accepts because it keeps the default AllowDBNull.
            ' The key columns have no such setter.
            Me(Me.tableM104_GDS_AREA.AREA_NMColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            Return Me.IsNull(Me.tableM104_GDS_AREA.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' This is the only way to clear EDIT_TIME, since the Date-typed setter cannot carry
            ' DBNull.
            Me(Me.tableM104_GDS_AREA.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            Return Me.IsNull(Me.tableM104_GDS_AREA.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            Me(Me.tableM104_GDS_AREA.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M104_GDS_AREARowChangeEvent
        Inherits System.EventArgs
        
        Private eventRow As M104_GDS_AREARow
        
        Private eventAction As DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M104_GDS_AREARow, ByVal action As DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M104_GDS_AREARow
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
