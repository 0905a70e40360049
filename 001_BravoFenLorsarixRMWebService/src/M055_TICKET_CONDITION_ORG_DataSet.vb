
''' <summary>
''' Holds the rows of one table, M055_TICKET_CONDITION_ORG, which has nine typed columns and a
''' five-column primary key, and keeps that table typed through construction, cloning, binary or XML
''' deserialization and XML schema export. Construction, deserialization and ReadXmlSerializable
''' build or rebuild the table. InitVars then re-binds the cached table field and the table's cached
''' column fields by name, and SchemaChanged repeats that re-binding whenever a table or relation is
''' removed. Rows are created by the nested table as typed row objects whose properties read and
''' write through those cached columns. Row events are raised again with a typed argument class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M055_TICKET_CONDITION_ORG_DataSet"),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M055_TICKET_CONDITION_ORG_DataSet
    Inherits System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed table that every typed accessor goes through. InitClass or InitVars sets it. It
    ''' is Nothing after deserialization if the incoming schema had no table of that name.
    ''' </summary>
    Private tableM055_TICKET_CONDITION_ORG As M055_TICKET_CONDITION_ORGDataTable
    
    ''' <summary>
    ''' Backing store for the overridden SchemaSerializationMode. It starts as IncludeSchema, so
    ''' serialized output carries the schema unless a caller changes it.
    ''' </summary>
    Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass, so the table and its constraint are added as
        ' one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handler is attached only after InitClass has added the table. SchemaChanged reacts
        ' only to removals, so this order avoids a re-bind while the schema is still being built.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        ' The false argument tells the base constructor not to build the schema itself, so the
        ' branches below create it and bind the cached fields.
        MyBase.New(info, context, false)
        ' In the binary format the base has already restored the tables, including this typed
        ' table, whose serialization constructor binds its own columns. Only the dataset field
        ' needs re-binding here, so InitVars(False) skips the table's InitVars.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as a string under the "XmlSchema" key. Both branches below parse it.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(System.String)),String)
        ' With IncludeSchema, the schema is first read into a plain DataSet. Its table is then
        ' wrapped in the typed table class, so MyBase.Tables holds a
        ' M055_TICKET_CONDITION_ORGDataTable and not a plain DataTable.
        If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
            ' If the schema has no table of this name, no table is added. InitVars then leaves the
            ' cached field as Nothing.
            If (Not (ds.Tables("M055_TICKET_CONDITION_ORG")) Is Nothing) Then
                ' The copy constructor carries over only the name and a few settings. The columns
                ' and constraints arrive through the Merge on the following lines.
                MyBase.Tables.Add(New M055_TICKET_CONDITION_ORGDataTable(ds.Tables("M055_TICKET_CONDITION_ORG")))
            End If
            ' These dataset-level settings are copied one by one from the parsed schema, because
            ' Merge brings in tables and constraints but not these properties.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with MissingSchemaAction.Add adds to the typed table the columns and
            ' constraints it lacks. The parsed DataSet holds schema only, so no rows come from it.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars binds the cached table field and its column fields to the columns Merge has
            ' just created.
            Me.InitVars
        Else
            ' In the other mode, the schema is read straight into this instance without the
            ' wrap-and-merge step.
            Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
        End If
        ' Row data is loaded only now, after a schema exists to receive it.
        Me.GetSerializationData(info, context)
        ' As in the public constructor, the handler is attached last, so building the schema
        ' during deserialization does not trigger SchemaChanged.
        Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.Browsable(false),  _
     System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property M055_TICKET_CONDITION_ORG() As M055_TICKET_CONDITION_ORGDataTable
        Get
            ' Returns the cached typed table. It can be Nothing after deserializing a schema that
            ' lacked the table.
            Return Me.tableM055_TICKET_CONDITION_ORG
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
            ' Clone copies this value onto the clone, because it lives in a field of this class
            ' and not in the base DataSet.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As System.Data.DataTableCollection
        Get
            ' Shadows the base property only to hide it from designer serialization. It returns
            ' the same collection as the base.
            Return MyBase.Tables
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As System.Data.DataRelationCollection
        Get
            ' Like Tables, this hides the collection from designer serialization and returns the
            ' base collection unchanged.
            Return MyBase.Relations
        End Get
    End Property
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the default schema the same way the public constructor does, without attaching
        ' the SchemaChanged handler.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As System.Data.DataSet
        ' The base Clone copies structure but no rows. The result is cast to this class because
        ' the clone is an instance of the same type.
        Dim cln As M055_TICKET_CONDITION_ORG_DataSet = CType(MyBase.Clone,M055_TICKET_CONDITION_ORG_DataSet)
        ' Re-binds the clone's cached table and column fields to the objects the clone actually
        ' holds, so its typed accessors do not point back at this instance's table.
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps designer serialization from writing out the Tables collection.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps designer serialization from writing out the Relations collection.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As System.Xml.XmlReader)
        ' Reads XML into this instance in one of two ways. With IncludeSchema, the document is
        ' read into a plain DataSet and rebuilt here with a typed table. Otherwise it is read
        ' directly and then re-bound.
        If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset clears the existing tables and relations, so the typed table added below does
            ' not collide with one of the same name.
            Me.Reset
            Dim ds As System.Data.DataSet = New System.Data.DataSet()
            ' Unlike the deserialization constructor, this reads both schema and data from the
            ' reader. The Merge below therefore brings rows across as well as columns.
            ds.ReadXml(reader)
            If (Not (ds.Tables("M055_TICKET_CONDITION_ORG")) Is Nothing) Then
                ' The table is wrapped in the typed class so that later rows are created by
                ' NewRowFromBuilder as typed rows.
                MyBase.Tables.Add(New M055_TICKET_CONDITION_ORGDataTable(ds.Tables("M055_TICKET_CONDITION_ORG")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge adds the missing columns and constraints to the empty typed table and copies
            ' in the rows that were read.
            Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
            ' InitVars re-binds the cached table and column fields after Reset and Merge have
            ' replaced them.
            Me.InitVars
        Else
            Me.ReadXml(reader)
            ' After a direct read, InitVars re-binds the cached fields to whatever tables the read
            ' produced.
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        ' Builds an XmlSchema object by writing this instance's schema to memory and parsing it
        ' back.
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound, because the writer leaves the position at the end and the reader
        ' would otherwise see no content.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' The parameterless form also re-binds the typed table's own column fields.
        Me.InitVars(true)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' Looks the table up by name. A missing table gives Nothing. A table of that name that is
        ' not the typed class makes the CType throw InvalidCastException.
        Me.tableM055_TICKET_CONDITION_ORG = CType(MyBase.Tables("M055_TICKET_CONDITION_ORG"),M055_TICKET_CONDITION_ORGDataTable)
        ' Callers pass False when the table has already bound its columns, as in binary
        ' deserialization.
        If (initTable = true) Then
            If (Not (Me.tableM055_TICKET_CONDITION_ORG) Is Nothing) Then
                Me.tableM055_TICKET_CONDITION_ORG.InitVars
            End If
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Fixed identity used when the schema is written out or exported by GetTypedDataSetSchema
        ' and GetTypedTableSchema.
        Me.DataSetName = "M055_TICKET_CONDITION_ORG_DataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/M055_TICKET_CONDITION_ORG_DataSet.xsd"
        ' With constraints enforced, the table's primary key and non-null rules are checked as
        ' rows are added or changed.
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        ' Creates the typed table, whose own constructor builds its columns and key, and registers
        ' it in the base collection.
        Me.tableM055_TICKET_CONDITION_ORG = New M055_TICKET_CONDITION_ORGDataTable()
        MyBase.Tables.Add(Me.tableM055_TICKET_CONDITION_ORG)
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeM055_TICKET_CONDITION_ORG() As Boolean
        ' Returning False keeps designer serialization from writing out the table property.
        Return false
    End Function
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' Adding a table never invalidates the cached fields, but a removal can drop the typed
        ' table. In that case InitVars resets the cached field, to Nothing if the table is gone.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' Serves as the schema provider named on the class attribute. It returns a complex type
        ' that accepts any element in the dataset namespace, and adds the dataset's schema to xs
        ' unless an identical one is already there.
        Dim ds As M055_TICKET_CONDITION_ORG_DataSet = New M055_TICKET_CONDITION_ORG_DataSet()
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
        ' The wildcard is limited to this instance's Namespace, so only elements from the
        ' dataset's own schema match it.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' A byte comparison is needed only if xs already holds schemas for the same target
        ' namespace.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Try 
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                ' The candidate schema is serialized once into s1, to compare against each
                ' existing schema.
                dsSchema.Write(s1)
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                    ' s2 is emptied before each schema is written, so bytes from a previous,
                    ' longer candidate do not remain.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Schemas of different byte lengths cannot match, so the byte loop runs only
                    ' when the lengths are equal.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Advances through both streams while the bytes agree. For two 500-byte
                        ' schemas that differ at byte 120, ReadByte leaves s1 at position 121, not
                        ' 500, so the next schema is tried.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' Reaching the end of s1 means every byte matched. The schema is already
                        ' present, and the type is returned without adding a duplicate.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every exit, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' No byte-identical schema was found, so the dataset schema is added to the set before the
        ' type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub M055_TICKET_CONDITION_ORGRowChangeEventHandler(ByVal sender As Object, ByVal e As M055_TICKET_CONDITION_ORGRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class M055_TICKET_CONDITION_ORGDataTable
        Inherits System.Data.DataTable
        Implements System.Collections.IEnumerable
        
        ''' <summary>
        ''' Cached column references used by the column properties and by every typed row accessor.
        ''' InitClass sets them for a new table, and InitVars sets them after cloning or
        ''' deserialization.
        ''' </summary>
        Private columnCOMMON_SUP_CD As System.Data.DataColumn
        
        Private columnSEASONALITY As System.Data.DataColumn
        
        Private columnSEASONALITY_KBN As System.Data.DataColumn
        
        Private columnGOODS_CD As System.Data.DataColumn
        
        Private columnTITLE As System.Data.DataColumn
        
        Private columnREMARKS As System.Data.DataColumn
        
        Private columnSORT_NO As System.Data.DataColumn
        
        Private columnEDIT_TIME As System.Data.DataColumn
        
        Private columnEDIT_MGR_CD As System.Data.DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass, because the dataset later finds this table
            ' by that name.
            Me.TableName = "M055_TICKET_CONDITION_ORG"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As System.Data.DataTable)
            ' Copy constructor used when rebuilding from a parsed schema. It creates no columns;
            ' those are added afterwards by Merge.
            MyBase.New
            Me.TableName = table.TableName
            ' A setting is copied only when it differs from the source dataset's value, so a
            ' setting that matches the dataset stays inherited. The source table must belong to a
            ' DataSet, because its DataSet settings are read here.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared through ToString, which gives the culture name.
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
            ' The base constructor restores the columns and rows. InitVars then binds the cached
            ' column fields to them.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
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
        Public ReadOnly Property TITLEColumn() As System.Data.DataColumn
            Get
                Return Me.columnTITLE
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
        Public ReadOnly Property SORT_NOColumn() As System.Data.DataColumn
            Get
                Return Me.columnSORT_NO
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
        Public ReadOnly Property EDIT_MGR_CDColumn() As System.Data.DataColumn
            Get
                Return Me.columnEDIT_MGR_CD
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Row count, including rows marked Deleted that are still held in Rows.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As M055_TICKET_CONDITION_ORGRow
            Get
                ' The cast holds because this table creates its rows through NewRowFromBuilder. An
                ' index outside 0 to Count-1 throws from Rows.
                Return CType(Me.Rows(index),M055_TICKET_CONDITION_ORGRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, after the base
        ''' DataTable events.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M055_TICKET_CONDITION_ORGRowChanging As M055_TICKET_CONDITION_ORGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M055_TICKET_CONDITION_ORGRowChanged As M055_TICKET_CONDITION_ORGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M055_TICKET_CONDITION_ORGRowDeleting As M055_TICKET_CONDITION_ORGRowChangeEventHandler
        
        <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event M055_TICKET_CONDITION_ORGRowDeleted As M055_TICKET_CONDITION_ORGRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddM055_TICKET_CONDITION_ORGRow(ByVal row As M055_TICKET_CONDITION_ORGRow)
            ' The row must come from this table's NewRow. Adding it checks the primary key and
            ' non-null rules.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddM055_TICKET_CONDITION_ORGRow(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String, ByVal REMARKS As String, ByVal SORT_NO As Integer, ByVal EDIT_TIME As Date, ByVal EDIT_MGR_CD As String) As M055_TICKET_CONDITION_ORGRow
            ' NewRow calls NewRowFromBuilder, so the cast to the typed row always succeeds.
            Dim rowM055_TICKET_CONDITION_ORGRow As M055_TICKET_CONDITION_ORGRow = CType(Me.NewRow,M055_TICKET_CONDITION_ORGRow)
            ' The array order must match the column order in InitClass: index 0 is COMMON_SUP_CD,
            ' index 6 is SORT_NO and index 8 is EDIT_MGR_CD.
            Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE, REMARKS, SORT_NO, EDIT_TIME, EDIT_MGR_CD}
            ' ItemArray assigns the values by position and checks each against its column's type
            ' and MaxLength.
            rowM055_TICKET_CONDITION_ORGRow.ItemArray = columnValuesArray
            ' With constraints enforced, Add rejects a row whose five key values repeat an
            ' existing row.
            Me.Rows.Add(rowM055_TICKET_CONDITION_ORGRow)
            Return rowM055_TICKET_CONDITION_ORGRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function FindByCOMMON_SUP_CDSEASONALITYSEASONALITY_KBNGOODS_CDTITLE(ByVal COMMON_SUP_CD As String, ByVal SEASONALITY As String, ByVal SEASONALITY_KBN As String, ByVal GOODS_CD As String, ByVal TITLE As String) As M055_TICKET_CONDITION_ORGRow
            ' Rows.Find works only because InitClass made the five key columns the primary key,
            ' and the values must be given in that order. It returns Nothing when no row matches,
            ' for example for key values that no row in the table holds.
            Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, SEASONALITY, SEASONALITY_KBN, GOODS_CD, TITLE}),M055_TICKET_CONDITION_ORGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
            ' Enumerates Rows as untyped objects, so a loop variable must be declared as the typed
            ' row to read its properties.
            Return Me.Rows.GetEnumerator
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As System.Data.DataTable
            ' The base Clone copies the structure only. InitVars points the clone's cached column
            ' fields at its own columns.
            Dim cln As M055_TICKET_CONDITION_ORGDataTable = CType(MyBase.Clone,M055_TICKET_CONDITION_ORGDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As System.Data.DataTable
            ' The base calls CreateInstance when it makes copies, so copies are of this typed
            ' class.
            Return New M055_TICKET_CONDITION_ORGDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Each lookup is by name. A column missing from a deserialized schema leaves its field
            ' Nothing.
            Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
            Me.columnSEASONALITY = MyBase.Columns("SEASONALITY")
            Me.columnSEASONALITY_KBN = MyBase.Columns("SEASONALITY_KBN")
            Me.columnGOODS_CD = MyBase.Columns("GOODS_CD")
            Me.columnTITLE = MyBase.Columns("TITLE")
            Me.columnREMARKS = MyBase.Columns("REMARKS")
            Me.columnSORT_NO = MyBase.Columns("SORT_NO")
            Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
            Me.columnEDIT_MGR_CD = MyBase.Columns("EDIT_MGR_CD")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' MappingType.Element writes each column as a child element in XML output.
            Me.columnCOMMON_SUP_CD = New System.Data.DataColumn("COMMON_SUP_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
            Me.columnSEASONALITY = New System.Data.DataColumn("SEASONALITY", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY)
            Me.columnSEASONALITY_KBN = New System.Data.DataColumn("SEASONALITY_KBN", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEASONALITY_KBN)
            Me.columnGOODS_CD = New System.Data.DataColumn("GOODS_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGOODS_CD)
            Me.columnTITLE = New System.Data.DataColumn("TITLE", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTITLE)
            Me.columnREMARKS = New System.Data.DataColumn("REMARKS", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREMARKS)
            Me.columnSORT_NO = New System.Data.DataColumn("SORT_NO", GetType(System.Int32), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSORT_NO)
            Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(System.DateTime), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_TIME)
            Me.columnEDIT_MGR_CD = New System.Data.DataColumn("EDIT_MGR_CD", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDIT_MGR_CD)
            ' The True argument makes this unique constraint the primary key. Uniqueness applies
            ' to the five values together, so two rows may share COMMON_SUP_CD if, for example,
            ' their TITLE differs.
            Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnSEASONALITY, Me.columnSEASONALITY_KBN, Me.columnGOODS_CD, Me.columnTITLE}, true))
            ' The five key columns reject DBNull. Each MaxLength caps the string length, so
            ' assigning "AB" to SEASONALITY_KBN, whose limit is 1, is refused by the column.
            Me.columnCOMMON_SUP_CD.AllowDBNull = false
            Me.columnCOMMON_SUP_CD.MaxLength = 20
            Me.columnSEASONALITY.AllowDBNull = false
            Me.columnSEASONALITY.MaxLength = 4
            Me.columnSEASONALITY_KBN.AllowDBNull = false
            Me.columnSEASONALITY_KBN.MaxLength = 1
            Me.columnGOODS_CD.AllowDBNull = false
            Me.columnGOODS_CD.MaxLength = 50
            Me.columnTITLE.AllowDBNull = false
            Me.columnTITLE.MaxLength = 200
            ' A limit of Int32.MaxValue puts no practical cap on REMARKS.
            Me.columnREMARKS.MaxLength = 2147483647
            ' EDIT_MGR_CD is nullable and capped at 20 characters. SORT_NO and EDIT_TIME are
            ' nullable and have no length limit.
            Me.columnEDIT_MGR_CD.MaxLength = 20
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewM055_TICKET_CONDITION_ORGRow() As M055_TICKET_CONDITION_ORGRow
            ' The new row is detached until it is passed to AddM055_TICKET_CONDITION_ORGRow. Its
            ' unset columns hold DBNull.
            Return CType(Me.NewRow,M055_TICKET_CONDITION_ORGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
            ' The base DataTable calls this for every row it creates, which is what makes every
            ' row in this table typed.
            Return New M055_TICKET_CONDITION_ORGRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base which row type to use when it creates row arrays.
            Return GetType(M055_TICKET_CONDITION_ORGRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base is called first, so handlers of the plain RowChanged event run before the
            ' typed event.
            MyBase.OnRowChanged(e)
            ' The typed event wraps the same row and action that the base supplied.
            RaiseEvent M055_TICKET_CONDITION_ORGRowChanged(Me, New M055_TICKET_CONDITION_ORGRowChangeEvent(CType(e.Row,M055_TICKET_CONDITION_ORGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The base is called first, so plain RowChanging handlers run before the typed event.
            MyBase.OnRowChanging(e)
            RaiseEvent M055_TICKET_CONDITION_ORGRowChanging(Me, New M055_TICKET_CONDITION_ORGRowChangeEvent(CType(e.Row,M055_TICKET_CONDITION_ORGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The typed RowDeleted event follows the base RowDeleted handlers and carries the same
            ' row and action.
            MyBase.OnRowDeleted(e)
            RaiseEvent M055_TICKET_CONDITION_ORGRowDeleted(Me, New M055_TICKET_CONDITION_ORGRowChangeEvent(CType(e.Row,M055_TICKET_CONDITION_ORGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
            ' The typed RowDeleting event follows the base RowDeleting handlers and carries the
            ' same row and action.
            MyBase.OnRowDeleting(e)
            RaiseEvent M055_TICKET_CONDITION_ORGRowDeleting(Me, New M055_TICKET_CONDITION_ORGRowChangeEvent(CType(e.Row,M055_TICKET_CONDITION_ORGRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveM055_TICKET_CONDITION_ORGRow(ByVal row As M055_TICKET_CONDITION_ORGRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no pending deletion remains for an update.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As M055_TICKET_CONDITION_ORG_DataSet = New M055_TICKET_CONDITION_ORG_DataSet()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' The schema wildcard may occur zero or more times, with no upper bound.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The diffgram wildcard must occur at least once. Lax processing validates it only
            ' where a matching declaration is known.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' The namespace is read from a fresh dataset instance, so it always equals the value
            ' InitClass sets.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "M055_TICKET_CONDITION_ORGDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Same duplicate check as in GetTypedDataSetSchema: the dataset schema is added only
            ' if no byte-identical schema already exists for its target namespace.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        ' Clears s2 before each candidate, so leftover bytes from an earlier
                        ' comparison cannot affect the length check.
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Stops at the first differing byte or at the end of s1. Only the end
                            ' case counts as a match.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' Both memory streams are closed even when a match returns early from inside
                    ' the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached only when no identical schema was found in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class M055_TICKET_CONDITION_ORGRow
        Inherits System.Data.DataRow
        
        ''' <summary>
        ''' Owning table cached at construction, giving the typed properties direct access to its
        ''' column fields.
        ''' </summary>
        Private tableM055_TICKET_CONDITION_ORG As M055_TICKET_CONDITION_ORGDataTable
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The builder attaches the row to the table that is creating it. The cast holds
            ' because that table is the typed class.
            Me.tableM055_TICKET_CONDITION_ORG = CType(Me.Table,M055_TICKET_CONDITION_ORGDataTable)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COMMON_SUP_CD() As String
            Get
                ' No DBNull guard, because this column is non-nullable. On a fresh row whose key
                ' has not been set, the DBNull value makes the CType fail.
                Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.COMMON_SUP_CDColumn),String)
            End Get
            Set
                ' Assigning through the indexer applies the column's MaxLength of 20 and its type
                ' check.
                Me(Me.tableM055_TICKET_CONDITION_ORG.COMMON_SUP_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY() As String
            Get
                ' Key column read without a DBNull guard, like COMMON_SUP_CD.
                Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.SEASONALITYColumn),String)
            End Get
            Set
                Me(Me.tableM055_TICKET_CONDITION_ORG.SEASONALITYColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEASONALITY_KBN() As String
            Get
                ' Key column read without a DBNull guard; its values are at most one character.
                Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.SEASONALITY_KBNColumn),String)
            End Get
            Set
                Me(Me.tableM055_TICKET_CONDITION_ORG.SEASONALITY_KBNColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GOODS_CD() As String
            Get
                ' Key column read without a DBNull guard; its values are at most 50 characters.
                Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.GOODS_CDColumn),String)
            End Get
            Set
                Me(Me.tableM055_TICKET_CONDITION_ORG.GOODS_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TITLE() As String
            Get
                ' Key column read without a DBNull guard; its values are at most 200 characters.
                Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.TITLEColumn),String)
            End Get
            Set
                Me(Me.tableM055_TICKET_CONDITION_ORG.TITLEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property REMARKS() As String
            Get
                Try 
                    ' REMARKS may hold DBNull. The CType then throws InvalidCastException, which
                    ' is turned into a StrongTypingException naming the table and column, so
                    ' callers should test IsREMARKSNull first.
                    Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.REMARKSColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M055_TICKET_CONDITION_ORG' にある列 'REMARKS' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM055_TICKET_CONDITION_ORG.REMARKSColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SORT_NO() As Integer
            Get
                Try 
                    ' If SORT_NO was never set, for example on a row made by
                    ' NewM055_TICKET_CONDITION_ORGRow, it is DBNull and this getter throws
                    ' StrongTypingException. Check IsSORT_NONull first.
                    Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.SORT_NOColumn),Integer)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M055_TICKET_CONDITION_ORG' にある列 'SORT_NO' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' The Integer is boxed into the column. To clear the value, use SetSORT_NONull,
                ' because this setter cannot store DBNull.
                Me(Me.tableM055_TICKET_CONDITION_ORG.SORT_NOColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_TIME() As Date
            Get
                Try 
                    ' A DBNull EDIT_TIME makes the Date cast fail, and that failure is reported as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.EDIT_TIMEColumn),Date)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M055_TICKET_CONDITION_ORG' にある列 'EDIT_TIME' の値は DBNull です。", e)
                End Try
            End Get
            Set
                ' To clear the value, use SetEDIT_TIMENull, because a Date value can never be
                ' DBNull.
                Me(Me.tableM055_TICKET_CONDITION_ORG.EDIT_TIMEColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EDIT_MGR_CD() As String
            Get
                Try 
                    ' A DBNull EDIT_MGR_CD surfaces as StrongTypingException instead of as
                    ' Nothing.
                    Return CType(Me(Me.tableM055_TICKET_CONDITION_ORG.EDIT_MGR_CDColumn),String)
                Catch e As System.InvalidCastException
                    Throw New System.Data.StrongTypingException("テーブル 'M055_TICKET_CONDITION_ORG' にある列 'EDIT_MGR_CD' の値は DBNull です。", e)
                End Try
            End Get
            Set
                Me(Me.tableM055_TICKET_CONDITION_ORG.EDIT_MGR_CDColumn) = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREMARKSNull() As Boolean
            ' Tests for DBNull through the cached column. It is the guard to use before reading
            ' REMARKS.
            Return Me.IsNull(Me.tableM055_TICKET_CONDITION_ORG.REMARKSColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREMARKSNull()
            ' Stores DBNull, after which the REMARKS getter throws until a string is assigned.
            Me(Me.tableM055_TICKET_CONDITION_ORG.REMARKSColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSORT_NONull() As Boolean
            ' Guard for the SORT_NO getter, which throws on DBNull.
            Return Me.IsNull(Me.tableM055_TICKET_CONDITION_ORG.SORT_NOColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSORT_NONull()
            ' Clears SORT_NO. This is the only way to make the value absent, because the setter
            ' takes an Integer.
            Me(Me.tableM055_TICKET_CONDITION_ORG.SORT_NOColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_TIMENull() As Boolean
            ' Guard for the EDIT_TIME getter, which throws on DBNull.
            Return Me.IsNull(Me.tableM055_TICKET_CONDITION_ORG.EDIT_TIMEColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_TIMENull()
            ' Clears EDIT_TIME by storing DBNull.
            Me(Me.tableM055_TICKET_CONDITION_ORG.EDIT_TIMEColumn) = System.Convert.DBNull
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEDIT_MGR_CDNull() As Boolean
            ' Guard for the EDIT_MGR_CD getter, which throws on DBNull.
            Return Me.IsNull(Me.tableM055_TICKET_CONDITION_ORG.EDIT_MGR_CDColumn)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEDIT_MGR_CDNull()
            ' Clears EDIT_MGR_CD by storing DBNull.
            Me(Me.tableM055_TICKET_CONDITION_ORG.EDIT_MGR_CDColumn) = System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class M055_TICKET_CONDITION_ORGRowChangeEvent
        Inherits System.EventArgs
        
        ''' <summary>
        ''' The row is stored already cast to the typed class, so handlers can use its properties
        ''' directly.
        ''' </summary>
        Private eventRow As M055_TICKET_CONDITION_ORGRow
        
        ''' <summary>
        ''' The action comes from the base event arguments, for example Add, Change or Delete.
        ''' </summary>
        Private eventAction As System.Data.DataRowAction
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As M055_TICKET_CONDITION_ORGRow, ByVal action As System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As M055_TICKET_CONDITION_ORGRow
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
