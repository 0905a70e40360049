' Defines a typed ADO.NET DataSet that holds one table, M025_COMMON_SUP_GDS_TEL_NO, with ten
' columns keyed by COMMON_SUP_CD, GDS_KBN and TEL_NO_SEQ. Nested inside it are the typed table,
' the typed row class and the typed row-change event argument. The set builds and owns the table
' and keeps its cached table field pointed at the table of that name in Tables, rebinding it after
' cloning, deserialization, XML reads and table removal. The table keeps its column fields in step
' the same way and creates only typed rows, which read and write values through those column
' fields. Both the set and the table publish an XML schema for XmlSerializer, adding it to a
' schema set only when no byte-identical schema for that namespace is already present.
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
''' These attributes point XmlSerializer to GetTypedDataSetSchema for this type's schema and name
''' the XML root element after the set; the Serializable mark lets the protected SerializationInfo
''' constructor below rebuild an instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4161.0"),  _
 System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 System.Xml.Serialization.XmlRootAttribute("M025_COMMON_SUP_GDS_TEL_NO_DataSet"),  _
 System.ComponentModel.ToolboxItem(true),  _
 System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Public Class M025_COMMON_SUP_GDS_TEL_NO_DataSet
	Inherits System.Data.DataSet
	
	''' <summary>
	''' Cached reference to the single typed table, returned by the M025_COMMON_SUP_GDS_TEL_NO
	''' property. InitClass sets it, and InitVars re-reads it by name, so it becomes Nothing
	''' whenever Tables holds no table of that name.
	''' </summary>
	Private tableM025_COMMON_SUP_GDS_TEL_NO As M025_COMMON_SUP_GDS_TEL_NODataTable
	
	''' <summary>
	''' Backing field for the SchemaSerializationMode override. It starts as IncludeSchema,
	''' InitClass sets the same value again, and Clone copies it to the new set.
	''' </summary>
	Private _schemaSerializationMode As System.Data.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Sub New()
		MyBase.New
		' BeginInit and EndInit bracket InitClass so the table, its ten columns and its key
		' constraint are set up as one initialization step.
		Me.BeginInit
		Me.InitClass
		' The handler is hooked only after InitClass has added the table. From here on, removing a
		' table or relation makes SchemaChanged rebind the cached table field.
		Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
		Me.EndInit
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
		' Passing False leaves schema reconstruction to this constructor, so each branch below
		' sets up the tables itself.
		MyBase.New(info, context, false)
		' In the binary form this branch reads nothing further and relies on the base constructor
		' for tables and rows. InitVars(False) binds only the cached table field, because the
		' table's own serialization constructor binds its column fields.
		If (Me.IsBinarySerialized(info, context) = true) Then
			Me.InitVars(false)
			Dim schemaChangedHandler1 As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
			AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
			AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
			Return
		End If
		' The XML form stores the schema as a string under the XmlSchema entry, and both branches
		' below need it.
		Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
		' With IncludeSchema the schema is first parsed into a scratch DataSet. The typed table is
		' built from the scratch table, but that constructor copies only settings and no columns,
		' so the Merge with MissingSchemaAction.Add is what brings the stored columns into the
		' typed table.
		If (Me.DetermineSchemaSerializationMode(info, context) = System.Data.SchemaSerializationMode.IncludeSchema) Then
			Dim ds As System.Data.DataSet = New System.Data.DataSet()
			ds.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
			If (Not (ds.Tables("M025_COMMON_SUP_GDS_TEL_NO")) Is Nothing) Then
				MyBase.Tables.Add(New M025_COMMON_SUP_GDS_TEL_NODataTable(ds.Tables("M025_COMMON_SUP_GDS_TEL_NO")))
			End If
			' Set-level settings are copied from the scratch set so this set matches the stored
			' name, namespace, locale, case sensitivity and constraint setting.
			Me.DataSetName = ds.DataSetName
			Me.Prefix = ds.Prefix
			Me.Namespace = ds.Namespace
			Me.Locale = ds.Locale
			Me.CaseSensitive = ds.CaseSensitive
			Me.EnforceConstraints = ds.EnforceConstraints
			Me.Merge(ds, false, System.Data.MissingSchemaAction.Add)
			' InitVars must come after the merge: the column fields are looked up by name and
			' would stay Nothing until the merge has added those columns.
			Me.InitVars
		Else
			' With ExcludeSchema the stored schema string is read directly into this set instead
			' of going through a scratch set.
			Me.ReadXmlSchema(New System.Xml.XmlTextReader(New System.IO.StringReader(strSchema)))
		End If
		' Row data is restored only after the schema exists in either branch, so the values have
		' defined columns to land in.
		Me.GetSerializationData(info, context)
		' As in the default constructor, the removal handler is hooked last, after the tables and
		' data are in place.
		Dim schemaChangedHandler As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
		AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
		AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
	 System.ComponentModel.Browsable(false),  _
	 System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>  _
	Public ReadOnly Property M025_COMMON_SUP_GDS_TEL_NO() As M025_COMMON_SUP_GDS_TEL_NODataTable
		Get
			' Returns Nothing after the table has been removed or when a loaded schema had no
			' table of this name, because InitVars finds the table by name.
			Return Me.tableM025_COMMON_SUP_GDS_TEL_NO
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
			Me._schemaSerializationMode = value
		End Set
	End Property
	
	''' <summary>
	''' Shadows the base Tables member only to hide it from designer serialization; the getter
	''' returns the base collection unchanged.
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
	''' Same as Tables: hidden from designer serialization, with the base Relations collection
	''' returned unchanged.
	''' </summary>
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
		' The base DataSet calls this override to build the typed schema. It repeats the default
		' constructor's InitClass step but does not hook SchemaChanged.
		Me.BeginInit
		Me.InitClass
		Me.EndInit
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Overrides Function Clone() As System.Data.DataSet
		' The base Clone copies the schema into a new instance of this class. InitVars then
		' re-reads the clone's table and column fields by name so they match the clone's own
		' Tables collection, and the schema mode is carried over explicitly.
		Dim cln As M025_COMMON_SUP_GDS_TEL_NO_DataSet = CType(MyBase.Clone,M025_COMMON_SUP_GDS_TEL_NO_DataSet)
		cln.InitVars
		cln.SchemaSerializationMode = Me.SchemaSerializationMode
		Return cln
	End Function
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Protected Overrides Function ShouldSerializeTables() As Boolean
		' Returning False keeps the Tables collection out of design-time serialization.
		' ShouldSerializeRelations and ShouldSerializeM025_COMMON_SUP_GDS_TEL_NO do the same for
		' Relations and for the typed table property.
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
		' DetermineSchemaSerializationMode inspects the incoming XML to find the mode. In
		' IncludeSchema mode Reset first empties this set, and the typed table is then rebuilt
		' from the XML's own schema through a scratch DataSet and Merge, as in the XML branch of
		' the serialization constructor.
		If (Me.DetermineSchemaSerializationMode(reader) = System.Data.SchemaSerializationMode.IncludeSchema) Then
			Me.Reset
			Dim ds As System.Data.DataSet = New System.Data.DataSet()
			' The scratch set reads both the schema and the rows, so the Merge below brings in the
			' data as well as the columns.
			ds.ReadXml(reader)
			If (Not (ds.Tables("M025_COMMON_SUP_GDS_TEL_NO")) Is Nothing) Then
				MyBase.Tables.Add(New M025_COMMON_SUP_GDS_TEL_NODataTable(ds.Tables("M025_COMMON_SUP_GDS_TEL_NO")))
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
			' In ExcludeSchema mode the XML carries data for the existing schema and is read
			' straight into this set; InitVars then rebinds the cached fields by name.
			Me.ReadXml(reader)
			Me.InitVars
		End If
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
		' The schema is written to memory and parsed back into an XmlSchema object for the XML
		' serialization machinery.
		Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
		Me.WriteXmlSchema(New System.Xml.XmlTextWriter(stream, Nothing))
		' The stream must be rewound to 0 before reading; otherwise the reader would start at the
		' end of what was just written and find nothing.
		stream.Position = 0
		Return System.Xml.Schema.XmlSchema.Read(New System.Xml.XmlTextReader(stream), Nothing)
	End Function
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Friend Overloads Sub InitVars()
		' The parameterless form rebinds the table's column fields as well as the cached table
		' field.
		Me.InitVars(true)
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Friend Overloads Sub InitVars(ByVal initTable As Boolean)
		' The table is looked up by name on every call. For example, if Tables holds no table
		' named M025_COMMON_SUP_GDS_TEL_NO, the field becomes Nothing and the column rebind below
		' is skipped.
		Me.tableM025_COMMON_SUP_GDS_TEL_NO = CType(MyBase.Tables("M025_COMMON_SUP_GDS_TEL_NO"),M025_COMMON_SUP_GDS_TEL_NODataTable)
		' False is passed only from the binary deserialization path, where the table has already
		' bound its columns in its own serialization constructor.
		If (initTable = true) Then
			If (Not (Me.tableM025_COMMON_SUP_GDS_TEL_NO) Is Nothing) Then
				Me.tableM025_COMMON_SUP_GDS_TEL_NO.InitVars
			End If
		End If
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Private Sub InitClass()
		' The name and namespace set here are what GetTypedDataSetSchema and GetTypedTableSchema
		' read from a fresh instance when they publish the schema.
		Me.DataSetName = "M025_COMMON_SUP_GDS_TEL_NO_DataSet"
		Me.Prefix = ""
		Me.Namespace = "http://tempuri.org/M025_COMMON_SUP_GDS_TEL_NO_DataSet.xsd"
		' With EnforceConstraints True, the primary key and the non-null key columns are checked
		' when rows are added or edited.
		Me.EnforceConstraints = true
		Me.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
		' The table is created and added here, so a set made with the default constructor starts
		' with an empty ten-column table that is ready for rows.
		Me.tableM025_COMMON_SUP_GDS_TEL_NO = New M025_COMMON_SUP_GDS_TEL_NODataTable()
		MyBase.Tables.Add(Me.tableM025_COMMON_SUP_GDS_TEL_NO)
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Private Function ShouldSerializeM025_COMMON_SUP_GDS_TEL_NO() As Boolean
		' Returning False keeps the typed table property out of design-time serialization, in line
		' with the Tables override.
		Return false
	End Function
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
		' Only removals matter. After a table or relation is removed, the cached field may refer
		' to an object no longer in the set, so InitVars looks the table up again and sets the
		' field to Nothing if it is gone. Additions are ignored.
		If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
			Me.InitVars
		End If
	End Sub
	
	<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
	 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
		' A fresh instance supplies the namespace and, through GetSchemaSerializable, the full XML
		' schema of the set.
		Dim ds As M025_COMMON_SUP_GDS_TEL_NO_DataSet = New M025_COMMON_SUP_GDS_TEL_NO_DataSet()
		Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
		Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
		' The returned complex type is only a sequence holding one xs:any in the set's namespace;
		' the real element definitions are in the schema that is added to xs.
		Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
		any.Namespace = ds.Namespace
		sequence.Items.Add(any)
		type.Particle = sequence
		Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
		' If xs already holds schemas for the same target namespace, each one is written out and
		' compared byte for byte with this set's schema. An identical match returns the type
		' without adding a second copy; otherwise dsSchema is added below.
		If xs.Contains(dsSchema.TargetNamespace) Then
			Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
			Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
			Try 
				Dim schema As System.Xml.Schema.XmlSchema = Nothing
				dsSchema.Write(s1)
				Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
				Do While schemas.MoveNext
					schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
					' s2 is emptied before each candidate is written, so bytes left from the
					' previous candidate cannot change its length or content.
					s2.SetLength(0)
					schema.Write(s2)
					' A candidate with a different serialized length is skipped without reading
					' any bytes.
					If (s1.Length = s2.Length) Then
						s1.Position = 0
						s2.Position = 0
						
						' Each pass reads one byte from each stream, and the loop stops at the
						' first unequal pair or at the end of s1. For example, two 500-byte
						' schemas that differ at the 37th byte leave s1 at Position 37, which is
						' not 500, so that candidate is not taken as a match.
						Do While ((s1.Position <> s1.Length)  _
									AndAlso (s1.ReadByte = s2.ReadByte))
							
							
						Loop
						' Reaching the end of s1 here means the compared bytes were equal, so the
						' schema is already in the set and adding it again is skipped.
						If (s1.Position = s1.Length) Then
							Return type
						End If
					End If
					
				Loop
			Finally
				' The Finally block closes both memory streams whether the loop returns early on a
				' match or runs to the end.
				If (Not (s1) Is Nothing) Then
					s1.Close
				End If
				If (Not (s2) Is Nothing) Then
					s2.Close
				End If
			End Try
		End If
		' Reached when no identical schema was found, including the case where xs held nothing for
		' this namespace.
		xs.Add(dsSchema)
		Return type
	End Function
	
	''' <summary>
	''' Handler signature shared by the table's four typed row events; the argument carries the
	''' typed row and the DataRowAction.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Delegate Sub M025_COMMON_SUP_GDS_TEL_NORowChangeEventHandler(ByVal sender As Object, ByVal e As M025_COMMON_SUP_GDS_TEL_NORowChangeEvent)
	
	'''<summary>
	'''例外を伴わずに型指定されたデータ テーブルを表します。
	'''</summary>
	<System.Serializable(),  _
	 System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
	Public Class M025_COMMON_SUP_GDS_TEL_NODataTable
		Inherits System.Data.DataTable
		Implements System.Collections.IEnumerable
		
		''' <summary>
		''' The column fields are filled by InitClass when the table is built and re-read by name in
		''' InitVars after cloning or deserialization. The row class reads and writes every value
		''' through them.
		''' </summary>
		Private columnCOMMON_SUP_CD As System.Data.DataColumn
		
		Private columnGDS_KBN As System.Data.DataColumn
		
		Private columnTEL_NO_SEQ As System.Data.DataColumn
		
		Private columnTEL_NO_TEXT As System.Data.DataColumn
		
		Private columnCARRIER_CD As System.Data.DataColumn
		
		Private columnDEP_PLACE_CD As System.Data.DataColumn
		
		Private columnARR_PLACE_CD As System.Data.DataColumn
		
		Private columnEDIT_TIME As System.Data.DataColumn
		
		Private columnEDIT_RT_CD As System.Data.DataColumn
		
		Private columnEDIT_EMP_CD As System.Data.DataColumn
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New()
			MyBase.New
			' The name must match the one the set's InitVars looks up; otherwise the set's cached
			' table field would turn to Nothing on the next rebind.
			Me.TableName = "M025_COMMON_SUP_GDS_TEL_NO"
			Me.BeginInit
			Me.InitClass
			Me.EndInit
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal table As System.Data.DataTable)
			MyBase.New
			Me.TableName = table.TableName
			' Used when deserializing the set. It copies the name, the prefix, the capacity and
			' any settings that differ from the source set, and adds no columns, which arrive
			' later through Merge. table.DataSet is read without a check, so the source must
			' belong to a set. For example, a table locale of ja-JP under a set locale of en-US is
			' copied.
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
			' The base constructor restores columns and rows; InitVars then binds the column
			' fields to them by name.
			MyBase.New(info, context)
			Me.InitVars
		End Sub
		
		''' <summary>
		''' Each column accessor returns its cached field. The field is Nothing until InitClass or
		''' InitVars has run, and also when a loaded schema lacks that column.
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
		Public ReadOnly Property GDS_KBNColumn() As System.Data.DataColumn
			Get
				Return Me.columnGDS_KBN
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property TEL_NO_SEQColumn() As System.Data.DataColumn
			Get
				Return Me.columnTEL_NO_SEQ
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property TEL_NO_TEXTColumn() As System.Data.DataColumn
			Get
				Return Me.columnTEL_NO_TEXT
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property CARRIER_CDColumn() As System.Data.DataColumn
			Get
				Return Me.columnCARRIER_CD
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property DEP_PLACE_CDColumn() As System.Data.DataColumn
			Get
				Return Me.columnDEP_PLACE_CD
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property ARR_PLACE_CDColumn() As System.Data.DataColumn
			Get
				Return Me.columnARR_PLACE_CD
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
				' Rows.Count includes rows that are marked deleted but not yet accepted, as well
				' as current ones.
				Return Me.Rows.Count
			End Get
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Default ReadOnly Property Item(ByVal index As Integer) As M025_COMMON_SUP_GDS_TEL_NORow
			Get
				' The cast works because NewRowFromBuilder makes every row of this table a typed
				' row. An index outside 0 to Count-1 throws from Rows.
				Return CType(Me.Rows(index),M025_COMMON_SUP_GDS_TEL_NORow)
			End Get
		End Property
		
		''' <summary>
		''' The four typed events are raised by the OnRow overrides below, each after the matching
		''' base DataTable event.
		''' </summary>
		<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Event M025_COMMON_SUP_GDS_TEL_NORowChanging As M025_COMMON_SUP_GDS_TEL_NORowChangeEventHandler
		
		<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Event M025_COMMON_SUP_GDS_TEL_NORowChanged As M025_COMMON_SUP_GDS_TEL_NORowChangeEventHandler
		
		<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Event M025_COMMON_SUP_GDS_TEL_NORowDeleting As M025_COMMON_SUP_GDS_TEL_NORowChangeEventHandler
		
		<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Event M025_COMMON_SUP_GDS_TEL_NORowDeleted As M025_COMMON_SUP_GDS_TEL_NORowChangeEventHandler
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Overloads Sub AddM025_COMMON_SUP_GDS_TEL_NORow(ByVal row As M025_COMMON_SUP_GDS_TEL_NORow)
			' The row must come from NewRow or NewM025_COMMON_SUP_GDS_TEL_NORow of this table.
			' Rows.Add checks the primary key and the non-null key columns and throws if a key is
			' duplicated or missing.
			Me.Rows.Add(row)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Overloads Function AddM025_COMMON_SUP_GDS_TEL_NORow( _
					ByVal COMMON_SUP_CD As String,  _
					ByVal GDS_KBN As String,  _
					ByVal TEL_NO_SEQ As Integer,  _
					ByVal TEL_NO_TEXT As String,  _
					ByVal CARRIER_CD As String,  _
					ByVal DEP_PLACE_CD As String,  _
					ByVal ARR_PLACE_CD As String,  _
					ByVal EDIT_TIME As Date,  _
					ByVal EDIT_RT_CD As String,  _
					ByVal EDIT_EMP_CD As String) As M025_COMMON_SUP_GDS_TEL_NORow
			' Values are placed by position, so the array must follow the column order of
			' InitClass, from COMMON_SUP_CD first to EDIT_EMP_CD tenth. EDIT_TIME is a Date here,
			' so this overload cannot leave it DBNull; a row built with
			' NewM025_COMMON_SUP_GDS_TEL_NORow and SetEDIT_TIMENull can.
			Dim rowM025_COMMON_SUP_GDS_TEL_NORow As M025_COMMON_SUP_GDS_TEL_NORow = CType(Me.NewRow,M025_COMMON_SUP_GDS_TEL_NORow)
			Dim columnValuesArray() As Object = New Object() {COMMON_SUP_CD, GDS_KBN, TEL_NO_SEQ, TEL_NO_TEXT, CARRIER_CD, DEP_PLACE_CD, ARR_PLACE_CD, EDIT_TIME, EDIT_RT_CD, EDIT_EMP_CD}
			rowM025_COMMON_SUP_GDS_TEL_NORow.ItemArray = columnValuesArray
			' Adding enforces Constraint1. For example, a second row with key ("A", "01", 1)
			' throws ConstraintException and stays out of the table, and a value over a column's
			' MaxLength is refused when ItemArray is assigned.
			Me.Rows.Add(rowM025_COMMON_SUP_GDS_TEL_NORow)
			Return rowM025_COMMON_SUP_GDS_TEL_NORow
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function FindByCOMMON_SUP_CDGDS_KBNTEL_NO_SEQ(ByVal COMMON_SUP_CD As String, ByVal GDS_KBN As String, ByVal TEL_NO_SEQ As Integer) As M025_COMMON_SUP_GDS_TEL_NORow
			' Find works because Constraint1 is the primary key, and the values must follow its
			' column order. It returns Nothing when nothing matches: for example, ("A", "01", 2)
			' on a table holding only ("A", "01", 1).
			Return CType(Me.Rows.Find(New Object() {COMMON_SUP_CD, GDS_KBN, TEL_NO_SEQ}),M025_COMMON_SUP_GDS_TEL_NORow)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Overridable Function GetEnumerator() As System.Collections.IEnumerator Implements System.Collections.IEnumerable.GetEnumerator
			' Enumerates the untyped Rows collection, so items come back as Object and need a cast
			' to M025_COMMON_SUP_GDS_TEL_NORow.
			Return Me.Rows.GetEnumerator
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Overrides Function Clone() As System.Data.DataTable
			' The base Clone builds the copy through CreateInstance, so the copy is of this type.
			' InitVars then binds the copy's column fields to its own columns rather than leaving
			' them unset.
			Dim cln As M025_COMMON_SUP_GDS_TEL_NODataTable = CType(MyBase.Clone,M025_COMMON_SUP_GDS_TEL_NODataTable)
			cln.InitVars
			Return cln
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Function CreateInstance() As System.Data.DataTable
			' Gives the base class a new empty table of this type whenever it needs one, for
			' example in Clone.
			Return New M025_COMMON_SUP_GDS_TEL_NODataTable()
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub InitVars()
			' Each field is found by column name. A missing column leaves its field Nothing, and
			' any row property or accessor that uses it then fails.
			Me.columnCOMMON_SUP_CD = MyBase.Columns("COMMON_SUP_CD")
			Me.columnGDS_KBN = MyBase.Columns("GDS_KBN")
			Me.columnTEL_NO_SEQ = MyBase.Columns("TEL_NO_SEQ")
			Me.columnTEL_NO_TEXT = MyBase.Columns("TEL_NO_TEXT")
			Me.columnCARRIER_CD = MyBase.Columns("CARRIER_CD")
			Me.columnDEP_PLACE_CD = MyBase.Columns("DEP_PLACE_CD")
			Me.columnARR_PLACE_CD = MyBase.Columns("ARR_PLACE_CD")
			Me.columnEDIT_TIME = MyBase.Columns("EDIT_TIME")
			Me.columnEDIT_RT_CD = MyBase.Columns("EDIT_RT_CD")
			Me.columnEDIT_EMP_CD = MyBase.Columns("EDIT_EMP_CD")
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Private Sub InitClass()
			' Columns are added in the same order that AddM025_COMMON_SUP_GDS_TEL_NORow fills its
			' value array, so adding or reordering a column here must be matched there.
			Me.columnCOMMON_SUP_CD = New System.Data.DataColumn("COMMON_SUP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCOMMON_SUP_CD)
			Me.columnGDS_KBN = New System.Data.DataColumn("GDS_KBN", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnGDS_KBN)
			Me.columnTEL_NO_SEQ = New System.Data.DataColumn("TEL_NO_SEQ", GetType(Integer), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnTEL_NO_SEQ)
			Me.columnTEL_NO_TEXT = New System.Data.DataColumn("TEL_NO_TEXT", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnTEL_NO_TEXT)
			Me.columnCARRIER_CD = New System.Data.DataColumn("CARRIER_CD", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnCARRIER_CD)
			Me.columnDEP_PLACE_CD = New System.Data.DataColumn("DEP_PLACE_CD", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnDEP_PLACE_CD)
			Me.columnARR_PLACE_CD = New System.Data.DataColumn("ARR_PLACE_CD", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnARR_PLACE_CD)
			Me.columnEDIT_TIME = New System.Data.DataColumn("EDIT_TIME", GetType(Date), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnEDIT_TIME)
			Me.columnEDIT_RT_CD = New System.Data.DataColumn("EDIT_RT_CD", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnEDIT_RT_CD)
			Me.columnEDIT_EMP_CD = New System.Data.DataColumn("EDIT_EMP_CD", GetType(String), Nothing, System.Data.MappingType.Element)
			MyBase.Columns.Add(Me.columnEDIT_EMP_CD)
			' The final True makes Constraint1 the table's primary key.
			' FindByCOMMON_SUP_CDGDS_KBNTEL_NO_SEQ depends on it, and it rejects a repeated
			' (COMMON_SUP_CD, GDS_KBN, TEL_NO_SEQ) triple.
			Me.Constraints.Add(New System.Data.UniqueConstraint("Constraint1", New System.Data.DataColumn() {Me.columnCOMMON_SUP_CD, Me.columnGDS_KBN, Me.columnTEL_NO_SEQ}, true))
			' The three key columns reject DBNull. MaxLength limits string length on assignment:
			' assigning "ABC" to GDS_KBN throws because its limit is 2.
			Me.columnCOMMON_SUP_CD.AllowDBNull = false
			Me.columnCOMMON_SUP_CD.MaxLength = 20
			Me.columnGDS_KBN.AllowDBNull = false
			Me.columnGDS_KBN.MaxLength = 2
			Me.columnTEL_NO_SEQ.AllowDBNull = false
			' The remaining seven columns accept DBNull. EDIT_TIME is a Date column and has no
			' length limit.
			Me.columnTEL_NO_TEXT.MaxLength = 100
			Me.columnCARRIER_CD.MaxLength = 500
			Me.columnDEP_PLACE_CD.MaxLength = 500
			Me.columnARR_PLACE_CD.MaxLength = 500
			Me.columnEDIT_RT_CD.MaxLength = 20
			Me.columnEDIT_EMP_CD.MaxLength = 20
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function NewM025_COMMON_SUP_GDS_TEL_NORow() As M025_COMMON_SUP_GDS_TEL_NORow
			' The new row is detached until it is passed to AddM025_COMMON_SUP_GDS_TEL_NORow. Its
			' columns start as DBNull, so the three key fields must be set before the add
			' succeeds.
			Return CType(Me.NewRow,M025_COMMON_SUP_GDS_TEL_NORow)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Function NewRowFromBuilder(ByVal builder As System.Data.DataRowBuilder) As System.Data.DataRow
			' The base NewRow calls this, which is how every row in the table becomes an instance
			' of the typed row class.
			Return New M025_COMMON_SUP_GDS_TEL_NORow(builder)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Function GetRowType() As System.Type
			' Reports the typed row class to the base DataTable, which uses it when it creates
			' arrays of rows.
			Return GetType(M025_COMMON_SUP_GDS_TEL_NORow)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Sub OnRowChanged(ByVal e As System.Data.DataRowChangeEventArgs)
			' The base RowChanged event is raised first, then the typed event with the same row
			' cast to the typed class and the same action.
			MyBase.OnRowChanged(e)
			RaiseEvent M025_COMMON_SUP_GDS_TEL_NORowChanged(Me, New M025_COMMON_SUP_GDS_TEL_NORowChangeEvent(CType(e.Row,M025_COMMON_SUP_GDS_TEL_NORow), e.Action))
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Sub OnRowChanging(ByVal e As System.Data.DataRowChangeEventArgs)
			' Raised before a change is applied; the base event fires first, then the typed one.
			MyBase.OnRowChanging(e)
			RaiseEvent M025_COMMON_SUP_GDS_TEL_NORowChanging(Me, New M025_COMMON_SUP_GDS_TEL_NORowChangeEvent(CType(e.Row,M025_COMMON_SUP_GDS_TEL_NORow), e.Action))
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Sub OnRowDeleted(ByVal e As System.Data.DataRowChangeEventArgs)
			' Raised after a row is deleted; as above, the base event fires before the typed one.
			MyBase.OnRowDeleted(e)
			RaiseEvent M025_COMMON_SUP_GDS_TEL_NORowDeleted(Me, New M025_COMMON_SUP_GDS_TEL_NORowChangeEvent(CType(e.Row,M025_COMMON_SUP_GDS_TEL_NORow), e.Action))
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Protected Overrides Sub OnRowDeleting(ByVal e As System.Data.DataRowChangeEventArgs)
			' Raised before a delete is applied, base event first.
			MyBase.OnRowDeleting(e)
			RaiseEvent M025_COMMON_SUP_GDS_TEL_NORowDeleting(Me, New M025_COMMON_SUP_GDS_TEL_NORowChangeEvent(CType(e.Row,M025_COMMON_SUP_GDS_TEL_NORow), e.Action))
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub RemoveM025_COMMON_SUP_GDS_TEL_NORow(ByVal row As M025_COMMON_SUP_GDS_TEL_NORow)
			' Rows.Remove takes the row out of the table at once, which acts like Delete followed
			' by AcceptChanges. The removal therefore does not show up as a deleted row in
			' GetChanges, whereas the row's Delete keeps it marked until changes are accepted.
			Me.Rows.Remove(row)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
			' Describes the table for XmlSerializer: any number of XML Schema elements processed
			' laxly, then one diffgram element. Fixed namespace and tableTypeName attributes name
			' the set's namespace and this class.
			Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
			Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
			Dim ds As M025_COMMON_SUP_GDS_TEL_NO_DataSet = New M025_COMMON_SUP_GDS_TEL_NO_DataSet()
			Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
			any1.Namespace = "http://www.w3.org/2001/XMLSchema"
			' With MinOccurs 0 and MaxOccurs Decimal.MaxValue, the schema elements may be absent
			' or repeated any number of times.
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
			attribute2.FixedValue = "M025_COMMON_SUP_GDS_TEL_NODataTable"
			type.Attributes.Add(attribute2)
			type.Particle = sequence
			' The set's whole schema goes into xs with the same byte-for-byte duplicate check as
			' GetTypedDataSetSchema. A later call that finds an identical serialized copy for the
			' namespace therefore adds nothing.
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
	'''型指定された DataRow を表します。
	'''</summary>
	Public Class M025_COMMON_SUP_GDS_TEL_NORow
		Inherits System.Data.DataRow
		
		''' <summary>
		''' Cached typed table, taken from Me.Table when the row is built, so every property can
		''' reach the column fields without a cast.
		''' </summary>
		Private tableM025_COMMON_SUP_GDS_TEL_NO As M025_COMMON_SUP_GDS_TEL_NODataTable
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Friend Sub New(ByVal rb As System.Data.DataRowBuilder)
			MyBase.New(rb)
			' The row builder ties the row to its table, so Me.Table is already set here. The cast
			' expects that owning table to be the typed table class.
			Me.tableM025_COMMON_SUP_GDS_TEL_NO = CType(Me.Table,M025_COMMON_SUP_GDS_TEL_NODataTable)
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property COMMON_SUP_CD() As String
			Get
				' Key columns disallow DBNull, so this getter has no DBNull wrapping. On a fresh
				' row whose key has not been set, the cast itself fails.
				Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.COMMON_SUP_CDColumn),String)
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.COMMON_SUP_CDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property GDS_KBN() As String
			Get
				Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.GDS_KBNColumn),String)
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.GDS_KBNColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property TEL_NO_SEQ() As Integer
			Get
				' TEL_NO_SEQ is an Integer column and the third part of the key, so it too has no
				' DBNull wrapping.
				Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.TEL_NO_SEQColumn),Integer)
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.TEL_NO_SEQColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property TEL_NO_TEXT() As String
			Get
				' Reading DBNull makes the cast throw InvalidCastException, which is rethrown as
				' StrongTypingException with a message saying the column's value is DBNull.
				' IsTEL_NO_TEXTNull tests for this case without throwing.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.TEL_NO_TEXTColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'TEL_NO_TEXT' の値は DBNull" &
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.TEL_NO_TEXTColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property CARRIER_CD() As String
			Get
				' Same DBNull handling as TEL_NO_TEXT. The setter stores the string as given,
				' subject to the 500-character limit.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.CARRIER_CDColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'CARRIER_CD' の値は DBNull で" &
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.CARRIER_CDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property DEP_PLACE_CD() As String
			Get
				' Same DBNull handling; IsDEP_PLACE_CDNull tests for the null case first.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.DEP_PLACE_CDColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'DEP_PLACE_CD' の値は DBNu" &
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.DEP_PLACE_CDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property ARR_PLACE_CD() As String
			Get
				' Same DBNull handling; IsARR_PLACE_CDNull tests for the null case first.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.ARR_PLACE_CDColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'ARR_PLACE_CD' の値は DBNu" &
							"ll です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.ARR_PLACE_CDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property EDIT_TIME() As Date
			Get
				' A DBNull EDIT_TIME cannot be returned as a Date, so the getter throws
				' StrongTypingException; IsEDIT_TIMENull tests for this case.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_TIMEColumn),Date)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'EDIT_TIME' の値は DBNull で" &
							"す。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_TIMEColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property EDIT_RT_CD() As String
			Get
				' Same DBNull handling; the value is limited to 20 characters on assignment.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_RT_CDColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'EDIT_RT_CD' の値は DBNull " &
							"です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_RT_CDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Property EDIT_EMP_CD() As String
			Get
				' Same DBNull handling; the value is limited to 20 characters on assignment.
				Try 
					Return CType(Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_EMP_CDColumn),String)
				Catch e As System.InvalidCastException
					Throw New System.Data.StrongTypingException("テーブル 'M025_COMMON_SUP_GDS_TEL_NO' にある列 'EDIT_EMP_CD' の値は DBNul" &
							"l です。", e)
				End Try
			End Get
			Set
				Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_EMP_CDColumn) = value
			End Set
		End Property
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsTEL_NO_TEXTNull() As Boolean
			' True when the stored value is DBNull, for example on a row from
			' NewM025_COMMON_SUP_GDS_TEL_NORow whose TEL_NO_TEXT was never set.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.TEL_NO_TEXTColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetTEL_NO_TEXTNull()
			' Stores DBNull, after which the TEL_NO_TEXT getter throws until a string is assigned
			' again.
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.TEL_NO_TEXTColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsCARRIER_CDNull() As Boolean
			' Lets callers test CARRIER_CD before reading it, since the getter throws on DBNull.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.CARRIER_CDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetCARRIER_CDNull()
			' Clears CARRIER_CD to DBNull; IsCARRIER_CDNull then returns True.
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.CARRIER_CDColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsDEP_PLACE_CDNull() As Boolean
			' Null test for DEP_PLACE_CD, used to avoid the getter's StrongTypingException.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.DEP_PLACE_CDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetDEP_PLACE_CDNull()
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.DEP_PLACE_CDColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsARR_PLACE_CDNull() As Boolean
			' Null test for ARR_PLACE_CD, used to avoid the getter's StrongTypingException.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.ARR_PLACE_CDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetARR_PLACE_CDNull()
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.ARR_PLACE_CDColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsEDIT_TIMENull() As Boolean
			' Null test for EDIT_TIME; AddM025_COMMON_SUP_GDS_TEL_NORow always stores a Date here,
			' so only rows filled in other ways can be null.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_TIMEColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetEDIT_TIMENull()
			' A Date property cannot hold DBNull, so this method is the typed way to clear
			' EDIT_TIME.
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_TIMEColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsEDIT_RT_CDNull() As Boolean
			' Null test for EDIT_RT_CD, used to avoid the getter's StrongTypingException.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_RT_CDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetEDIT_RT_CDNull()
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_RT_CDColumn) = System.Convert.DBNull
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Function IsEDIT_EMP_CDNull() As Boolean
			' Null test for EDIT_EMP_CD, used to avoid the getter's StrongTypingException.
			Return Me.IsNull(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_EMP_CDColumn)
		End Function
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub SetEDIT_EMP_CDNull()
			Me(Me.tableM025_COMMON_SUP_GDS_TEL_NO.EDIT_EMP_CDColumn) = System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''M025_COMMON_SUP_GDS_TEL_NO_DataTable 行の詳細を保持するデータを提供します。
	'''</summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
	Public Class M025_COMMON_SUP_GDS_TEL_NORowChangeEvent
		Inherits System.EventArgs
		
		''' <summary>
		''' Both fields are set once in the constructor and exposed only through the read-only Row
		''' and Action properties.
		''' </summary>
		Private eventRow As M025_COMMON_SUP_GDS_TEL_NORow
		
		Private eventAction As System.Data.DataRowAction
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public Sub New(ByVal row As M025_COMMON_SUP_GDS_TEL_NORow, ByVal action As System.Data.DataRowAction)
			MyBase.New
			' The row is stored as given. The table's OnRow overrides pass e.Row cast to the typed
			' row, together with the base event's action.
			Me.eventRow = row
			Me.eventAction = action
		End Sub
		
		<System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
		 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
		Public ReadOnly Property Row() As M025_COMMON_SUP_GDS_TEL_NORow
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
