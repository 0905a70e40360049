' Holds one air-availability response in memory as a DataSet with four typed tables:
' FlightSegment, BookingClassAvail, GatewayErrorMessage and GatewaySystem. FlightSegment and
' BookingClassAvail are linked on FlightSegmentRPH by a cascading foreign key and a DataRelation.
' InitClass builds the full schema for a new instance. Deserialization and ReadXmlSerializable
' instead rebuild the schema from stored XML and then call InitVars, which points the cached table
' and relation fields back at whatever the base collections now hold. SchemaChanged keeps those
' fields current when a table or relation is removed, and GetTypedDataSetSchema supplies the XML
' schema for XmlSerializer.
Imports TorviRix.src
Namespace Global.TorviRix
'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AirAvailRS"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AirAvailRS
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Cached typed reference to the FlightSegment table in MyBase.Tables, returned by the
    ''' FlightSegment property. InitVars reassigns it by name, so it is Nothing whenever no table of
    ''' that name is present.
    ''' </summary>
    Private tableFlightSegment As FlightSegmentDataTable
    
    Private tableBookingClassAvail As BookingClassAvailDataTable
    
    Private tableGatewayErrorMessage As GatewayErrorMessageDataTable
    
    Private tableGatewaySystem As GatewaySystemDataTable
    
    ''' <summary>
    ''' Cached relation between FlightSegment and BookingClassAvail. InitVars looks it up by name,
    ''' so it becomes Nothing if the relation has been removed or was absent from a deserialized
    ''' schema.
    ''' </summary>
    Private relationFlightSegmentBookingClassAvail As Global.System.Data.DataRelation
    
    ''' <summary>
    ''' Backing field for the overridden SchemaSerializationMode. It starts as IncludeSchema,
    ''' InitClass sets it again, and Clone copies it to the new instance.
    ''' </summary>
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        ' BeginInit and EndInit bracket InitClass so the tables, constraint and relation are added
        ' as one initialization step.
        Me.BeginInit
        Me.InitClass
        ' The handlers are attached only after InitClass, so they see only later changes to Tables
        ' and Relations. SchemaChanged acts only on removals.
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        ' The False argument stops the base class from building the schema itself. Each branch
        ' below builds it before row data is restored.
        MyBase.New(info, context, false)
        ' In the binary path, each typed table's own serialization constructor already calls its
        ' InitVars. InitVars(False) therefore binds only the data-set-level fields here.
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        ' The schema travels as an XML string under the "XmlSchema" key and is needed by both
        ' branches below.
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        ' With IncludeSchema, the stored schema is parsed into a plain DataSet. Each known table
        ' is wrapped in its typed class, and Merge supplies the columns and constraints. A table
        ' missing from the stored schema is skipped, so its field stays Nothing after InitVars.
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("FlightSegment")) Is Nothing) Then
                ' The typed-table copy constructor takes only table-level settings such as name,
                ' locale and prefix. Columns arrive through the Merge below.
                MyBase.Tables.Add(New FlightSegmentDataTable(ds.Tables("FlightSegment")))
            End If
            If (Not (ds.Tables("BookingClassAvail")) Is Nothing) Then
                MyBase.Tables.Add(New BookingClassAvailDataTable(ds.Tables("BookingClassAvail")))
            End If
            If (Not (ds.Tables("GatewayErrorMessage")) Is Nothing) Then
                MyBase.Tables.Add(New GatewayErrorMessageDataTable(ds.Tables("GatewayErrorMessage")))
            End If
            If (Not (ds.Tables("GatewaySystem")) Is Nothing) Then
                MyBase.Tables.Add(New GatewaySystemDataTable(ds.Tables("GatewaySystem")))
            End If
            ' Data-set-level settings are copied from the parsed schema before Merge, so the
            ' merged tables land in a data set that matches them.
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' MissingSchemaAction.Add lets Merge add the columns, constraints and relations the
            ' typed wrappers don't yet have. The False argument means existing values are not
            ' preserved over merged ones.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            ' The parameterless overload passes True, so each bound table also rebinds its column
            ' fields after the Merge.
            Me.InitVars
        Else
            ' In the ExcludeSchema case, the schema is read straight into this instance rather
            ' than through a temporary DataSet.
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        ' Row data is restored only after the schema exists. Calling it earlier would leave no
        ' columns to receive the values.
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        ' Me.Relations and MyBase.Relations are the same collection, because the shadowing
        ' property returns MyBase.Relations.
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FlightSegment() As FlightSegmentDataTable
        Get
            ' Returns the field InitVars or InitClass last set. It may be Nothing after
            ' deserializing a schema that lacks this table.
            Return Me.tableFlightSegment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BookingClassAvail() As BookingClassAvailDataTable
        Get
            ' Same rule as FlightSegment: this is Nothing when no BookingClassAvail table is
            ' present.
            Return Me.tableBookingClassAvail
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GatewayErrorMessage() As GatewayErrorMessageDataTable
        Get
            ' Same rule as FlightSegment: this is Nothing when no GatewayErrorMessage table is
            ' present.
            Return Me.tableGatewayErrorMessage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GatewaySystem() As GatewaySystemDataTable
        Get
            ' Same rule as FlightSegment: this is Nothing when no GatewaySystem table is present.
            Return Me.tableGatewaySystem
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' Read by Clone and by the serialization mode checks. InitClass sets it to
            ' IncludeSchema.
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the same collection as the base class. Shadowing only changes the designer
            ' attributes, hiding the collection from designer serialization.
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            ' Same as Tables: the base collection, hidden from designer serialization.
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        ' Rebuilds the full typed schema through InitClass, inside BeginInit and EndInit as in the
        ' public constructor.
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' The base Clone copies the schema into a new AirAvailRS, but that instance's typed fields
        ' must be rebound by InitVars before the table properties return its own tables.
        Dim cln As AirAvailRS = CType(MyBase.Clone,AirAvailRS)
        cln.InitVars
        ' The mode is copied explicitly so the clone serializes its schema the same way as the
        ' source.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' Returning False keeps component serialization from writing the Tables collection, which
        ' is exposed only through the typed properties.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' Returning False keeps component serialization from writing the Relations collection.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        ' Reading follows the same two paths as the deserialization constructor, but the rows come
        ' from the same XML reader instead of SerializationInfo.
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            ' Reset empties the existing tables and relations first. Otherwise, adding a table
            ' named FlightSegment again would fail as a duplicate name.
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ' ReadXml on the temporary DataSet takes both the inline schema and the rows, so the
            ' Merge below brings in the data as well.
            ds.ReadXml(reader)
            If (Not (ds.Tables("FlightSegment")) Is Nothing) Then
                MyBase.Tables.Add(New FlightSegmentDataTable(ds.Tables("FlightSegment")))
            End If
            If (Not (ds.Tables("BookingClassAvail")) Is Nothing) Then
                MyBase.Tables.Add(New BookingClassAvailDataTable(ds.Tables("BookingClassAvail")))
            End If
            If (Not (ds.Tables("GatewayErrorMessage")) Is Nothing) Then
                MyBase.Tables.Add(New GatewayErrorMessageDataTable(ds.Tables("GatewayErrorMessage")))
            End If
            If (Not (ds.Tables("GatewaySystem")) Is Nothing) Then
                MyBase.Tables.Add(New GatewaySystemDataTable(ds.Tables("GatewaySystem")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' After this Merge, the rows read from the reader sit in the typed tables added above.
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            ' Without an inline schema, the XML is read into this instance as it stands, and the
            ' typed fields are rebound afterwards.
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        ' The schema is written to memory and parsed back to get an XmlSchema object for the
        ' current structure.
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        ' The stream is rewound, because after writing its position is at the end and
        ' XmlSchema.Read would find no content.
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        ' Rebinds the typed fields and also asks each present table to rebind its own column
        ' fields.
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        ' The lookup by name gives Nothing when the table is absent, and CType passes Nothing
        ' through. A table of that name that is not a FlightSegmentDataTable would make the cast
        ' throw.
        Me.tableFlightSegment = CType(MyBase.Tables("FlightSegment"),FlightSegmentDataTable)
        ' With initTable False, as in binary deserialization, only the reference is taken and the
        ' table's own InitVars is not called again.
        If (initTable = true) Then
            If (Not (Me.tableFlightSegment) Is Nothing) Then
                Me.tableFlightSegment.InitVars
            End If
        End If
        Me.tableBookingClassAvail = CType(MyBase.Tables("BookingClassAvail"),BookingClassAvailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBookingClassAvail) Is Nothing) Then
                Me.tableBookingClassAvail.InitVars
            End If
        End If
        Me.tableGatewayErrorMessage = CType(MyBase.Tables("GatewayErrorMessage"),GatewayErrorMessageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGatewayErrorMessage) Is Nothing) Then
                Me.tableGatewayErrorMessage.InitVars
            End If
        End If
        Me.tableGatewaySystem = CType(MyBase.Tables("GatewaySystem"),GatewaySystemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGatewaySystem) Is Nothing) Then
                Me.tableGatewaySystem.InitVars
            End If
        End If
        ' Relations are looked up by name, so this is Nothing when the stored schema had no such
        ' relation.
        Me.relationFlightSegmentBookingClassAvail = Me.Relations("FlightSegmentBookingClassAvail")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        ' Builds the whole schema for a new instance. The tables must be created and added before
        ' the constraint and relation, which refer to their FlightSegmentRPH columns.
        Me.DataSetName = "AirAvailRS"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AirAvailRS.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFlightSegment = New FlightSegmentDataTable
        MyBase.Tables.Add(Me.tableFlightSegment)
        Me.tableBookingClassAvail = New BookingClassAvailDataTable
        MyBase.Tables.Add(Me.tableBookingClassAvail)
        Me.tableGatewayErrorMessage = New GatewayErrorMessageDataTable
        MyBase.Tables.Add(Me.tableGatewayErrorMessage)
        Me.tableGatewaySystem = New GatewaySystemDataTable
        MyBase.Tables.Add(Me.tableGatewaySystem)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        ' The parent key is FlightSegment.FlightSegmentRPH and the child key is
        ' BookingClassAvail.FlightSegmentRPH. The constraint belongs to the child table's
        ' Constraints.
        fkc = New Global.System.Data.ForeignKeyConstraint("FlightSegmentBookingClassAvail", New Global.System.Data.DataColumn() {Me.tableFlightSegment.FlightSegmentRPHColumn}, New Global.System.Data.DataColumn() {Me.tableBookingClassAvail.FlightSegmentRPHColumn})
        Me.tableBookingClassAvail.Constraints.Add(fkc)
        ' AcceptChanges and RejectChanges on a parent row do not spread to its children. Deletes
        ' and key updates do: changing a segment's FlightSegmentRPH from 1 to 2 rewrites 1 to 2 in
        ' its BookingClassAvail rows, and deleting the segment deletes those rows.
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        ' The last argument is False because the constraint was added by hand with custom rules.
        ' The relation only gives parent and child navigation over the same columns.
        Me.relationFlightSegmentBookingClassAvail = New Global.System.Data.DataRelation("FlightSegmentBookingClassAvail", New Global.System.Data.DataColumn() {Me.tableFlightSegment.FlightSegmentRPHColumn}, New Global.System.Data.DataColumn() {Me.tableBookingClassAvail.FlightSegmentRPHColumn}, false)
        Me.Relations.Add(Me.relationFlightSegmentBookingClassAvail)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeFlightSegment() As Boolean
        ' Returning False keeps the FlightSegment property out of designer serialization. The
        ' three methods below do the same for the other tables.
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeBookingClassAvail() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGatewayErrorMessage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Function ShouldSerializeGatewaySystem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        ' Only removals trigger a rebind. For example, removing GatewaySystem from Tables runs
        ' InitVars, which sets tableGatewaySystem to Nothing, so the property no longer returns a
        ' table that was taken out. Additions leave the fields unchanged.
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' A fresh instance is built only to obtain its namespace and its serialized schema.
        Dim ds As AirAvailRS = New AirAvailRS
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when xs already has schemas for this target namespace.
        ' Otherwise the schema is added directly.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' s1 holds this data set's schema once and is compared against each candidate in
                ' turn.
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' s2 is reused for every candidate, so it is truncated before each write.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Different lengths rule a candidate out without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' Compares byte by byte until a read pair differs or s1 has no bytes left.
                        ' If s1 is at its end afterwards, the candidate counts as a match and
                        ' dsSchema is not added again.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' The Finally block closes both streams on every path, including the early Return
                ' inside the loop.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' Reached when the namespace was absent or no candidate matched. The type returned is the
        ' same in either case.
        xs.Add(dsSchema)
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FlightSegmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of FlightSegmentRow)
        
        ''' <summary>
        ''' Typed table whose rows are FlightSegmentRow. It exposes each column through a property
        ''' instead of a lookup by name, and its FlightSegmentRPH column is the parent key of the
        ''' data set's relation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The name is set before InitClass, because the data set later finds the table by the
            ' name FlightSegment.
            Me.TableName = "FlightSegment"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            ' Used when rebuilding from a parsed schema. It copies only table-level settings, and
            ' the columns come later from Merge. The table argument must belong to a DataSet,
            ' because table.DataSet is read unconditionally. Both callers pass a table taken from
            ' ds.Tables.
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only when the source table overrides its
            ' DataSet's value. Otherwise, the wrapper keeps inheriting from whichever data set it
            ' is added to.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString form, so two culture objects with the same
            ' name count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base class restores the columns and rows, and InitVars then rebinds the column
            ' fields. This is why the data set passes False to its own InitVars in the binary
            ' path.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RequestNoColumn() As Global.System.Data.DataColumn
            Get
                ' Each column property returns a cached DataColumn rather than searching Columns
                ' by name.
                Return Me.columnRequestNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PageNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPageNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RqDirectAccessAirlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRqDirectAccessAirline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlightSegmentRPHColumn() As Global.System.Data.DataColumn
            Get
                ' This column is the parent key of the FlightSegmentBookingClassAvail constraint
                ' and relation. Updates to its values cascade to BookingClassAvail, and deleting a
                ' row here deletes the matching child rows.
                Return Me.columnFlightSegmentRPH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlightSegmentDispNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlightSegmentDispNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketingAirlineCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketingAirlineCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FlightNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlightNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperatingAirlineCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperatingAirlineCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DepartureDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepartureDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ArrivalDateTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArrivalDateTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginLocationLocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginLocationLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DestinationLocationLocationCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinationLocationLocationCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StopQuantityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStopQuantity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property JourneyDurationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJourneyDuration
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SmokingAllowedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmokingAllowed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TicketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTicket
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property EquipmentAirEquipTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEquipmentAirEquipType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarriageGrpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarriageGrp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeMonColumn() As Global.System.Data.DataColumn
            Get
                ' The seven OperationTime properties each return their own cached column, one per
                ' weekday name.
                Return Me.columnOperationTimeMon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeTueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationTimeTue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeWedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationTimeWeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeThurColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationTimeThur
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeFriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationTimeFri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeSatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationTimeSat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperationTimeSunColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperationTimeSun
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LinkLevelCodeColumn() As Global.System.Data.DataColumn
            Get
                ' Like the others, it returns the cached field and does not look the column up by
                ' name.
                Return Me.columnLinkLevelCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginLocationTmnlColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginLocationTmnl
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DestinationLocationTmnlColumn() As Global.System.Data.DataColumn
            Get
                ' The last column accessor of the table; it follows the same cached-field pattern.
                Return Me.columnDestinationLocationTmnl
            End Get
        End Property
        
    End Class
    
End Class
End Namespace
