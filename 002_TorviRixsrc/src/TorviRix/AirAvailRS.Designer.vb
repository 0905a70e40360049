Imports TorviRix.src
Namespace Global.TorviRix
Partial Public Class AirAvailRS
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FlightSegmentDataTable
        Inherits Global.System.Data.TypedTableBase(Of FlightSegmentRow)
        
        Private columnRequestNo As Global.System.Data.DataColumn
        
        Private columnPageNo As Global.System.Data.DataColumn
        
        Private columnRqDirectAccessAirline As Global.System.Data.DataColumn
        
        Private columnFlightSegmentRPH As Global.System.Data.DataColumn
        
        Private columnFlightSegmentDispNo As Global.System.Data.DataColumn
        
        Private columnMarketingAirlineCode As Global.System.Data.DataColumn
        
        Private columnFlightNumber As Global.System.Data.DataColumn
        
        Private columnOperatingAirlineCode As Global.System.Data.DataColumn
        
        Private columnDepartureDateTime As Global.System.Data.DataColumn
        
        Private columnArrivalDateTime As Global.System.Data.DataColumn
        
        Private columnOriginLocationLocationCode As Global.System.Data.DataColumn
        
        Private columnDestinationLocationLocationCode As Global.System.Data.DataColumn
        
        Private columnStopQuantity As Global.System.Data.DataColumn
        
        Private columnJourneyDuration As Global.System.Data.DataColumn
        
        Private columnSmokingAllowed As Global.System.Data.DataColumn
        
        Private columnTicket As Global.System.Data.DataColumn
        
        Private columnEquipmentAirEquipType As Global.System.Data.DataColumn
        
        Private columnMarriageGrp As Global.System.Data.DataColumn
        
        Private columnOperationTimeMon As Global.System.Data.DataColumn
        
        Private columnOperationTimeTue As Global.System.Data.DataColumn
        
        Private columnOperationTimeWeds As Global.System.Data.DataColumn
        
        Private columnOperationTimeThur As Global.System.Data.DataColumn
        
        Private columnOperationTimeFri As Global.System.Data.DataColumn
        
        Private columnOperationTimeSat As Global.System.Data.DataColumn
        
        Private columnOperationTimeSun As Global.System.Data.DataColumn
        
        Private columnLinkLevelCode As Global.System.Data.DataColumn
        
        Private columnOriginLocationTmnl As Global.System.Data.DataColumn
        
        Private columnDestinationLocationTmnl As Global.System.Data.DataColumn
        
        Private columnMealMealCode As Global.System.Data.DataColumn
        
        Private columnMarketingAirlineNameJ As Global.System.Data.DataColumn
        
        Private columnOperatingAirlineNameJ As Global.System.Data.DataColumn
        
        Private columnOriginLocationLocationNameJ As Global.System.Data.DataColumn
        
        Private columnDestinationLocationLocationNameJ As Global.System.Data.DataColumn
        
        Private columnMealMealCodeJ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MealMealCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMealMealCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MarketingAirlineNameJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarketingAirlineNameJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OperatingAirlineNameJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperatingAirlineNameJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OriginLocationLocationNameJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginLocationLocationNameJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DestinationLocationLocationNameJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDestinationLocationLocationNameJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MealMealCodeJColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMealMealCodeJ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As FlightSegmentRow
            Get
                Return CType(Me.Rows(index),FlightSegmentRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FlightSegmentRowChanging As FlightSegmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FlightSegmentRowChanged As FlightSegmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FlightSegmentRowDeleting As FlightSegmentRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event FlightSegmentRowDeleted As FlightSegmentRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddFlightSegmentRow(ByVal row As FlightSegmentRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddFlightSegmentRow( _
                    ByVal RequestNo As String,  _
                    ByVal PageNo As String,  _
                    ByVal RqDirectAccessAirline As String,  _
                    ByVal FlightSegmentRPH As String,  _
                    ByVal FlightSegmentDispNo As String,  _
                    ByVal MarketingAirlineCode As String,  _
                    ByVal FlightNumber As String,  _
                    ByVal OperatingAirlineCode As String,  _
                    ByVal DepartureDateTime As String,  _
                    ByVal ArrivalDateTime As String,  _
                    ByVal OriginLocationLocationCode As String,  _
                    ByVal DestinationLocationLocationCode As String,  _
                    ByVal StopQuantity As String,  _
                    ByVal JourneyDuration As String,  _
                    ByVal SmokingAllowed As String,  _
                    ByVal Ticket As String,  _
                    ByVal EquipmentAirEquipType As String,  _
                    ByVal MarriageGrp As String,  _
                    ByVal OperationTimeMon As String,  _
                    ByVal OperationTimeTue As String,  _
                    ByVal OperationTimeWeds As String,  _
                    ByVal OperationTimeThur As String,  _
                    ByVal OperationTimeFri As String,  _
                    ByVal OperationTimeSat As String,  _
                    ByVal OperationTimeSun As String,  _
                    ByVal LinkLevelCode As String,  _
                    ByVal OriginLocationTmnl As String,  _
                    ByVal DestinationLocationTmnl As String,  _
                    ByVal MealMealCode As String,  _
                    ByVal MarketingAirlineNameJ As String,  _
                    ByVal OperatingAirlineNameJ As String,  _
                    ByVal OriginLocationLocationNameJ As String,  _
                    ByVal DestinationLocationLocationNameJ As String,  _
                    ByVal MealMealCodeJ As String) As FlightSegmentRow
            Dim rowFlightSegmentRow As FlightSegmentRow = CType(Me.NewRow,FlightSegmentRow)
            Dim columnValuesArray() As Object = New Object() {RequestNo, PageNo, RqDirectAccessAirline, FlightSegmentRPH, FlightSegmentDispNo, MarketingAirlineCode, FlightNumber, OperatingAirlineCode, DepartureDateTime, ArrivalDateTime, OriginLocationLocationCode, DestinationLocationLocationCode, StopQuantity, JourneyDuration, SmokingAllowed, Ticket, EquipmentAirEquipType, MarriageGrp, OperationTimeMon, OperationTimeTue, OperationTimeWeds, OperationTimeThur, OperationTimeFri, OperationTimeSat, OperationTimeSun, LinkLevelCode, OriginLocationTmnl, DestinationLocationTmnl, MealMealCode, MarketingAirlineNameJ, OperatingAirlineNameJ, OriginLocationLocationNameJ, DestinationLocationLocationNameJ, MealMealCodeJ}
            rowFlightSegmentRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFlightSegmentRow)
            Return rowFlightSegmentRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FlightSegmentDataTable = CType(MyBase.Clone,FlightSegmentDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FlightSegmentDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnRequestNo = MyBase.Columns("RequestNo")
            Me.columnPageNo = MyBase.Columns("PageNo")
            Me.columnRqDirectAccessAirline = MyBase.Columns("RqDirectAccessAirline")
            Me.columnFlightSegmentRPH = MyBase.Columns("FlightSegmentRPH")
            Me.columnFlightSegmentDispNo = MyBase.Columns("FlightSegmentDispNo")
            Me.columnMarketingAirlineCode = MyBase.Columns("MarketingAirlineCode")
            Me.columnFlightNumber = MyBase.Columns("FlightNumber")
            Me.columnOperatingAirlineCode = MyBase.Columns("OperatingAirlineCode")
            Me.columnDepartureDateTime = MyBase.Columns("DepartureDateTime")
            Me.columnArrivalDateTime = MyBase.Columns("ArrivalDateTime")
            Me.columnOriginLocationLocationCode = MyBase.Columns("OriginLocationLocationCode")
            Me.columnDestinationLocationLocationCode = MyBase.Columns("DestinationLocationLocationCode")
            Me.columnStopQuantity = MyBase.Columns("StopQuantity")
            Me.columnJourneyDuration = MyBase.Columns("JourneyDuration")
            Me.columnSmokingAllowed = MyBase.Columns("SmokingAllowed")
            Me.columnTicket = MyBase.Columns("Ticket")
            Me.columnEquipmentAirEquipType = MyBase.Columns("EquipmentAirEquipType")
            Me.columnMarriageGrp = MyBase.Columns("MarriageGrp")
            Me.columnOperationTimeMon = MyBase.Columns("OperationTimeMon")
            Me.columnOperationTimeTue = MyBase.Columns("OperationTimeTue")
            Me.columnOperationTimeWeds = MyBase.Columns("OperationTimeWeds")
            Me.columnOperationTimeThur = MyBase.Columns("OperationTimeThur")
            Me.columnOperationTimeFri = MyBase.Columns("OperationTimeFri")
            Me.columnOperationTimeSat = MyBase.Columns("OperationTimeSat")
            Me.columnOperationTimeSun = MyBase.Columns("OperationTimeSun")
            Me.columnLinkLevelCode = MyBase.Columns("LinkLevelCode")
            Me.columnOriginLocationTmnl = MyBase.Columns("OriginLocationTmnl")
            Me.columnDestinationLocationTmnl = MyBase.Columns("DestinationLocationTmnl")
            Me.columnMealMealCode = MyBase.Columns("MealMealCode")
            Me.columnMarketingAirlineNameJ = MyBase.Columns("MarketingAirlineNameJ")
            Me.columnOperatingAirlineNameJ = MyBase.Columns("OperatingAirlineNameJ")
            Me.columnOriginLocationLocationNameJ = MyBase.Columns("OriginLocationLocationNameJ")
            Me.columnDestinationLocationLocationNameJ = MyBase.Columns("DestinationLocationLocationNameJ")
            Me.columnMealMealCodeJ = MyBase.Columns("MealMealCodeJ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnRequestNo = New Global.System.Data.DataColumn("RequestNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRequestNo)
            Me.columnPageNo = New Global.System.Data.DataColumn("PageNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPageNo)
            Me.columnRqDirectAccessAirline = New Global.System.Data.DataColumn("RqDirectAccessAirline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRqDirectAccessAirline)
            Me.columnFlightSegmentRPH = New Global.System.Data.DataColumn("FlightSegmentRPH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlightSegmentRPH)
            Me.columnFlightSegmentDispNo = New Global.System.Data.DataColumn("FlightSegmentDispNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlightSegmentDispNo)
            Me.columnMarketingAirlineCode = New Global.System.Data.DataColumn("MarketingAirlineCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketingAirlineCode)
            Me.columnFlightNumber = New Global.System.Data.DataColumn("FlightNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlightNumber)
            Me.columnOperatingAirlineCode = New Global.System.Data.DataColumn("OperatingAirlineCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperatingAirlineCode)
            Me.columnDepartureDateTime = New Global.System.Data.DataColumn("DepartureDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepartureDateTime)
            Me.columnArrivalDateTime = New Global.System.Data.DataColumn("ArrivalDateTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArrivalDateTime)
            Me.columnOriginLocationLocationCode = New Global.System.Data.DataColumn("OriginLocationLocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginLocationLocationCode)
            Me.columnDestinationLocationLocationCode = New Global.System.Data.DataColumn("DestinationLocationLocationCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinationLocationLocationCode)
            Me.columnStopQuantity = New Global.System.Data.DataColumn("StopQuantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStopQuantity)
            Me.columnJourneyDuration = New Global.System.Data.DataColumn("JourneyDuration", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJourneyDuration)
            Me.columnSmokingAllowed = New Global.System.Data.DataColumn("SmokingAllowed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmokingAllowed)
            Me.columnTicket = New Global.System.Data.DataColumn("Ticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTicket)
            Me.columnEquipmentAirEquipType = New Global.System.Data.DataColumn("EquipmentAirEquipType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEquipmentAirEquipType)
            Me.columnMarriageGrp = New Global.System.Data.DataColumn("MarriageGrp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarriageGrp)
            Me.columnOperationTimeMon = New Global.System.Data.DataColumn("OperationTimeMon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeMon)
            Me.columnOperationTimeTue = New Global.System.Data.DataColumn("OperationTimeTue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeTue)
            Me.columnOperationTimeWeds = New Global.System.Data.DataColumn("OperationTimeWeds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeWeds)
            Me.columnOperationTimeThur = New Global.System.Data.DataColumn("OperationTimeThur", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeThur)
            Me.columnOperationTimeFri = New Global.System.Data.DataColumn("OperationTimeFri", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeFri)
            Me.columnOperationTimeSat = New Global.System.Data.DataColumn("OperationTimeSat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeSat)
            Me.columnOperationTimeSun = New Global.System.Data.DataColumn("OperationTimeSun", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperationTimeSun)
            Me.columnLinkLevelCode = New Global.System.Data.DataColumn("LinkLevelCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLinkLevelCode)
            Me.columnOriginLocationTmnl = New Global.System.Data.DataColumn("OriginLocationTmnl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginLocationTmnl)
            Me.columnDestinationLocationTmnl = New Global.System.Data.DataColumn("DestinationLocationTmnl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinationLocationTmnl)
            Me.columnMealMealCode = New Global.System.Data.DataColumn("MealMealCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMealMealCode)
            Me.columnMarketingAirlineNameJ = New Global.System.Data.DataColumn("MarketingAirlineNameJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarketingAirlineNameJ)
            Me.columnOperatingAirlineNameJ = New Global.System.Data.DataColumn("OperatingAirlineNameJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperatingAirlineNameJ)
            Me.columnOriginLocationLocationNameJ = New Global.System.Data.DataColumn("OriginLocationLocationNameJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOriginLocationLocationNameJ)
            Me.columnDestinationLocationLocationNameJ = New Global.System.Data.DataColumn("DestinationLocationLocationNameJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDestinationLocationLocationNameJ)
            Me.columnMealMealCodeJ = New Global.System.Data.DataColumn("MealMealCodeJ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMealMealCodeJ)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("key1", New Global.System.Data.DataColumn() {Me.columnFlightSegmentRPH}, false))
            Me.columnRequestNo.DefaultValue = CType("",String)
            Me.columnPageNo.DefaultValue = CType("",String)
            Me.columnRqDirectAccessAirline.DefaultValue = CType("",String)
            Me.columnFlightSegmentRPH.AllowDBNull = false
            Me.columnFlightSegmentRPH.Unique = true
            Me.columnFlightSegmentRPH.DefaultValue = CType("",String)
            Me.columnFlightSegmentDispNo.DefaultValue = CType("",String)
            Me.columnMarketingAirlineCode.DefaultValue = CType("",String)
            Me.columnFlightNumber.DefaultValue = CType("",String)
            Me.columnOperatingAirlineCode.DefaultValue = CType("",String)
            Me.columnDepartureDateTime.DefaultValue = CType("",String)
            Me.columnArrivalDateTime.DefaultValue = CType("",String)
            Me.columnOriginLocationLocationCode.DefaultValue = CType("",String)
            Me.columnDestinationLocationLocationCode.DefaultValue = CType("",String)
            Me.columnStopQuantity.DefaultValue = CType("",String)
            Me.columnJourneyDuration.DefaultValue = CType("",String)
            Me.columnSmokingAllowed.DefaultValue = CType("",String)
            Me.columnTicket.DefaultValue = CType("",String)
            Me.columnEquipmentAirEquipType.DefaultValue = CType("",String)
            Me.columnMarriageGrp.DefaultValue = CType("",String)
            Me.columnOperationTimeMon.DefaultValue = CType("",String)
            Me.columnOperationTimeTue.DefaultValue = CType("",String)
            Me.columnOperationTimeWeds.DefaultValue = CType("",String)
            Me.columnOperationTimeThur.DefaultValue = CType("",String)
            Me.columnOperationTimeFri.DefaultValue = CType("",String)
            Me.columnOperationTimeSat.DefaultValue = CType("",String)
            Me.columnOperationTimeSun.DefaultValue = CType("",String)
            Me.columnLinkLevelCode.DefaultValue = CType("",String)
            Me.columnOriginLocationTmnl.DefaultValue = CType("",String)
            Me.columnDestinationLocationTmnl.DefaultValue = CType("",String)
            Me.columnMealMealCode.DefaultValue = CType("",String)
            Me.columnMarketingAirlineNameJ.DefaultValue = CType("",String)
            Me.columnOperatingAirlineNameJ.DefaultValue = CType("",String)
            Me.columnOriginLocationLocationNameJ.DefaultValue = CType("",String)
            Me.columnDestinationLocationLocationNameJ.DefaultValue = CType("",String)
            Me.columnMealMealCodeJ.DefaultValue = CType("",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewFlightSegmentRow() As FlightSegmentRow
            Return CType(Me.NewRow,FlightSegmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FlightSegmentRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FlightSegmentRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FlightSegmentRowChangedEvent) Is Nothing) Then
                RaiseEvent FlightSegmentRowChanged(Me, New FlightSegmentRowChangeEvent(CType(e.Row,FlightSegmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FlightSegmentRowChangingEvent) Is Nothing) Then
                RaiseEvent FlightSegmentRowChanging(Me, New FlightSegmentRowChangeEvent(CType(e.Row,FlightSegmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FlightSegmentRowDeletedEvent) Is Nothing) Then
                RaiseEvent FlightSegmentRowDeleted(Me, New FlightSegmentRowChangeEvent(CType(e.Row,FlightSegmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FlightSegmentRowDeletingEvent) Is Nothing) Then
                RaiseEvent FlightSegmentRowDeleting(Me, New FlightSegmentRowChangeEvent(CType(e.Row,FlightSegmentRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveFlightSegmentRow(ByVal row As FlightSegmentRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
End Namespace
