Option Strict Off
Option Explicit On

Imports TorviRix.src
Namespace Global.TorviRix
Partial Public Class AirAvailRS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GatewaySystemDataTable
        Inherits Global.System.Data.TypedTableBase(Of GatewaySystemRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GatewaySystemRowDeleting As GatewaySystemRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event GatewaySystemRowDeleted As GatewaySystemRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddGatewaySystemRow(ByVal row As GatewaySystemRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddGatewaySystemRow( _
                    ByVal ClientIp As String,  _
                    ByVal UserId As String,  _
                    ByVal PassWord As String,  _
                    ByVal CompanyCd As String,  _
                    ByVal SecondCompanyCd As String,  _
                    ByVal CrsUserId As String,  _
                    ByVal CrsPassWord As String,  _
                    ByVal GatewayKbn As String,  _
                    ByVal ActionId As String,  _
                    ByVal SessionStateKbn As String,  _
                    ByVal HostSession As String,  _
                    ByVal SessionName As String,  _
                    ByVal SessionId As String,  _
                    ByVal SuccessFlg As String,  _
                    ByVal XmlRequestData As String,  _
                    ByVal XmlResponseData As String) As GatewaySystemRow
            Dim rowGatewaySystemRow As GatewaySystemRow = CType(Me.NewRow,GatewaySystemRow)
            Dim columnValuesArray() As Object = New Object() {ClientIp, UserId, PassWord, CompanyCd, SecondCompanyCd, CrsUserId, CrsPassWord, GatewayKbn, ActionId, SessionStateKbn, HostSession, SessionName, SessionId, SuccessFlg, XmlRequestData, XmlResponseData}
            rowGatewaySystemRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGatewaySystemRow)
            Return rowGatewaySystemRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GatewaySystemDataTable = CType(MyBase.Clone,GatewaySystemDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GatewaySystemDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnClientIp = MyBase.Columns("ClientIp")
            Me.columnUserId = MyBase.Columns("UserId")
            Me.columnPassWord = MyBase.Columns("PassWord")
            Me.columnCompanyCd = MyBase.Columns("CompanyCd")
            Me.columnSecondCompanyCd = MyBase.Columns("SecondCompanyCd")
            Me.columnCrsUserId = MyBase.Columns("CrsUserId")
            Me.columnCrsPassWord = MyBase.Columns("CrsPassWord")
            Me.columnGatewayKbn = MyBase.Columns("GatewayKbn")
            Me.columnActionId = MyBase.Columns("ActionId")
            Me.columnSessionStateKbn = MyBase.Columns("SessionStateKbn")
            Me.columnHostSession = MyBase.Columns("HostSession")
            Me.columnSessionName = MyBase.Columns("SessionName")
            Me.columnSessionId = MyBase.Columns("SessionId")
            Me.columnSuccessFlg = MyBase.Columns("SuccessFlg")
            Me.columnXmlRequestData = MyBase.Columns("XmlRequestData")
            Me.columnXmlResponseData = MyBase.Columns("XmlResponseData")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnClientIp = New Global.System.Data.DataColumn("ClientIp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientIp)
            Me.columnUserId = New Global.System.Data.DataColumn("UserId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUserId)
            Me.columnPassWord = New Global.System.Data.DataColumn("PassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPassWord)
            Me.columnCompanyCd = New Global.System.Data.DataColumn("CompanyCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompanyCd)
            Me.columnSecondCompanyCd = New Global.System.Data.DataColumn("SecondCompanyCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecondCompanyCd)
            Me.columnCrsUserId = New Global.System.Data.DataColumn("CrsUserId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrsUserId)
            Me.columnCrsPassWord = New Global.System.Data.DataColumn("CrsPassWord", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCrsPassWord)
            Me.columnGatewayKbn = New Global.System.Data.DataColumn("GatewayKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGatewayKbn)
            Me.columnActionId = New Global.System.Data.DataColumn("ActionId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActionId)
            Me.columnSessionStateKbn = New Global.System.Data.DataColumn("SessionStateKbn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSessionStateKbn)
            Me.columnHostSession = New Global.System.Data.DataColumn("HostSession", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHostSession)
            Me.columnSessionName = New Global.System.Data.DataColumn("SessionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSessionName)
            Me.columnSessionId = New Global.System.Data.DataColumn("SessionId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSessionId)
            Me.columnSuccessFlg = New Global.System.Data.DataColumn("SuccessFlg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuccessFlg)
            Me.columnXmlRequestData = New Global.System.Data.DataColumn("XmlRequestData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlRequestData)
            Me.columnXmlResponseData = New Global.System.Data.DataColumn("XmlResponseData", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXmlResponseData)
            Me.columnClientIp.DefaultValue = CType("",String)
            Me.columnUserId.DefaultValue = CType("",String)
            Me.columnPassWord.DefaultValue = CType("",String)
            Me.columnCompanyCd.DefaultValue = CType("",String)
            Me.columnSecondCompanyCd.DefaultValue = CType("",String)
            Me.columnCrsUserId.DefaultValue = CType("",String)
            Me.columnCrsPassWord.DefaultValue = CType("",String)
            Me.columnGatewayKbn.DefaultValue = CType("",String)
            Me.columnActionId.DefaultValue = CType("",String)
            Me.columnSessionStateKbn.DefaultValue = CType("",String)
            Me.columnHostSession.DefaultValue = CType("",String)
            Me.columnSessionName.DefaultValue = CType("",String)
            Me.columnSessionId.DefaultValue = CType("",String)
            Me.columnSuccessFlg.DefaultValue = CType("",String)
            Me.columnXmlRequestData.DefaultValue = CType("",String)
            Me.columnXmlResponseData.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewGatewaySystemRow() As GatewaySystemRow
            Return CType(Me.NewRow,GatewaySystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GatewaySystemRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GatewaySystemRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GatewaySystemRowChangedEvent) Is Nothing) Then
                RaiseEvent GatewaySystemRowChanged(Me, New GatewaySystemRowChangeEvent(CType(e.Row,GatewaySystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GatewaySystemRowChangingEvent) Is Nothing) Then
                RaiseEvent GatewaySystemRowChanging(Me, New GatewaySystemRowChangeEvent(CType(e.Row,GatewaySystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GatewaySystemRowDeletedEvent) Is Nothing) Then
                RaiseEvent GatewaySystemRowDeleted(Me, New GatewaySystemRowChangeEvent(CType(e.Row,GatewaySystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GatewaySystemRowDeletingEvent) Is Nothing) Then
                RaiseEvent GatewaySystemRowDeleting(Me, New GatewaySystemRowChangeEvent(CType(e.Row,GatewaySystemRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveGatewaySystemRow(ByVal row As GatewaySystemRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AirAvailRS = New AirAvailRS()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "GatewaySystemDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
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
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class FlightSegmentRow
        Inherits Global.System.Data.DataRow
        
        Private tableFlightSegment As FlightSegmentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFlightSegment = CType(Me.Table,FlightSegmentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestNo() As String
            Get
                If Me.IsRequestNoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.RequestNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.RequestNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PageNo() As String
            Get
                If Me.IsPageNoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.PageNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.PageNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RqDirectAccessAirline() As String
            Get
                If Me.IsRqDirectAccessAirlineNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.RqDirectAccessAirlineColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.RqDirectAccessAirlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlightSegmentRPH() As String
            Get
                Return CType(Me(Me.tableFlightSegment.FlightSegmentRPHColumn),String)
            End Get
            Set
                Me(Me.tableFlightSegment.FlightSegmentRPHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlightSegmentDispNo() As String
            Get
                If Me.IsFlightSegmentDispNoNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.FlightSegmentDispNoColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.FlightSegmentDispNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarketingAirlineCode() As String
            Get
                If Me.IsMarketingAirlineCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.MarketingAirlineCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.MarketingAirlineCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FlightNumber() As String
            Get
                If Me.IsFlightNumberNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.FlightNumberColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.FlightNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperatingAirlineCode() As String
            Get
                If Me.IsOperatingAirlineCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OperatingAirlineCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OperatingAirlineCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DepartureDateTime() As String
            Get
                If Me.IsDepartureDateTimeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.DepartureDateTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.DepartureDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ArrivalDateTime() As String
            Get
                If Me.IsArrivalDateTimeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.ArrivalDateTimeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.ArrivalDateTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OriginLocationLocationCode() As String
            Get
                If Me.IsOriginLocationLocationCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OriginLocationLocationCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OriginLocationLocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DestinationLocationLocationCode() As String
            Get
                If Me.IsDestinationLocationLocationCodeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.DestinationLocationLocationCodeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.DestinationLocationLocationCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StopQuantity() As String
            Get
                If Me.IsStopQuantityNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.StopQuantityColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.StopQuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JourneyDuration() As String
            Get
                If Me.IsJourneyDurationNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.JourneyDurationColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.JourneyDurationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SmokingAllowed() As String
            Get
                If Me.IsSmokingAllowedNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.SmokingAllowedColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.SmokingAllowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Ticket() As String
            Get
                If Me.IsTicketNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.TicketColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.TicketColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EquipmentAirEquipType() As String
            Get
                If Me.IsEquipmentAirEquipTypeNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.EquipmentAirEquipTypeColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.EquipmentAirEquipTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MarriageGrp() As String
            Get
                If Me.IsMarriageGrpNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.MarriageGrpColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.MarriageGrpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperationTimeMon() As String
            Get
                If Me.IsOperationTimeMonNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OperationTimeMonColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OperationTimeMonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperationTimeTue() As String
            Get
                If Me.IsOperationTimeTueNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OperationTimeTueColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OperationTimeTueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperationTimeWeds() As String
            Get
                If Me.IsOperationTimeWedsNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OperationTimeWedsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OperationTimeWedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperationTimeThur() As String
            Get
                If Me.IsOperationTimeThurNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OperationTimeThurColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OperationTimeThurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OperationTimeFri() As String
            Get
                If Me.IsOperationTimeFriNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableFlightSegment.OperationTimeFriColumn),String)
                End If
            End Get
            Set
                Me(Me.tableFlightSegment.OperationTimeFriColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
