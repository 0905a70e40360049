''' <summary>The air availability cache and the domestic air codes.</summary>
Public Class AirTests
    Inherits TestBase

    Private ReadOnly cache As New OverSeasTicketCacheAvail

    <Fact>
    Public Sub RequestDataSetsCarryTheItineraryAirlineGatewayAndAgent()
        ' The ten arguments fill the gateway login (user, password, company, CRS user and CRS
        ' password). Then come departure date, origin, destination, airline, and the RPH that ties
        ' the itinerary row to the airline row.
        Dim rq = CType(cache.airCacheDataSetCreate("U1", "P1", "CO", "CU", "CP", "2024-07-01", "NRT", "LAX", "AB", "1"), AirAvailRQ)
        Dim agent = CType(cache.airCacheUserDataSetCreate("A1", "PW"), AirCacheUserData).M05_AGNT.Rows(0)

        Dim od = rq.OriginDestinationInformation(0)
        ' MaxPageNo 2, DirectAccessFlg 1 and RepeatDataFilteringFlg TRUE come from none of the
        ' arguments; they are fixed values of every request built here.
        Assert.Equal({"1", "2024-07-01", "NRT", "LAX", "2", "1", "TRUE"},
                     {od.OriginDestinationInformationRPH, od.DepartureDateTime, od.OriginLocationLocationCode, od.DestinationLocationLocationCode, od.MaxPageNo, od.DirectAccessFlg, od.RepeatDataFilteringFlg})
        Assert.Equal({"1", "AB"}, {rq.MarketingAirline(0).OriginDestinationInformationRPH, rq.MarketingAirline(0).Code})
        Dim gw = rq.GatewaySystem(0)
        ' The first five fields echo the login arguments in order, while GatewayKbn, ActionId and
        ' SessionStateKbn are fixed texts.
        Assert.Equal({"U1", "P1", "CO", "CU", "CP", "InfiniAirCacheGateway", "AirAvail", "OneSessionEntry"},
                     {gw.UserId, gw.PassWord, gw.CompanyCd, gw.CrsUserId, gw.CrsPassWord, gw.GatewayKbn, gw.ActionId, gw.SessionStateKbn})
        ' airCacheUserDataSetCreate is expected to put the agent id and password into the first
        ' M05_AGNT row.
        Assert.Equal({"A1", "PW"}, {agent("AGNT_ID"), agent("AGNT_PWD")})
    End Sub

    ''' <summary>An answer from segments "RPH|carrier|number|married|departure|arrival|classes".</summary>
    Private Shared Function Answer(ParamArray segments As String()) As AirAvailRS
        Dim rs As New AirAvailRS
        For Each s In segments
            ' Fields are split on the bar in the order given in the summary. Times stay as text
            ' with a T between date and time; AvailSet is expected to show them with a space
            ' instead.
            Dim f = s.Split("|"c)
            Dim seg = rs.FlightSegment.NewFlightSegmentRow()
            seg.FlightSegmentRPH = f(0)
            seg.MarketingAirlineCode = f(1)
            seg.FlightNumber = f(2)
            seg.MarriageGrp = f(3)
            seg.DepartureDateTime = f(4)
            seg.ArrivalDateTime = f(5)
            ' Page and stop count are the same for every segment, so only the fields taken from
            ' the text vary between cases.
            seg.PageNo = "1"
            seg.StopQuantity = "0"
            rs.FlightSegment.AddFlightSegmentRow(seg)
            ' Each comma-separated class token is split after its first character: "Y9" gives
            ' class Y with 9 seats, and "M4" gives class M with 4.
            For Each c In f(6).Split(","c)
                rs.BookingClassAvail.AddBookingClassAvailRow(seg, c.Substring(0, 1), c.Substring(1))
            Next
        Next
        Return rs
    End Function

    Private Shared Function Flights(ParamArray numbers As String()) As DataTable
        ' One FLIGHT column holding "carrier number" text such as "AB 100", which is the form the
        ' listed flights take.
        Return Table("SEG", "FLIGHT", numbers.Select(Function(f) New Object() {f}).ToArray())
    End Function

    Private Shared Function Connects(ParamArray ranges As Object()()) As DataTable
        ' Each range row names a carrier with the lowest and highest connecting flight number it
        ' permits.
        Return Table("CONNECT", "CONNECT_CARRIER_CD,CONNECT_FLIGHT_FROM:I,CONNECT_FLIGHT_TO:I", ranges)
    End Function

    ''' <summary>
    ''' AB 100 and AB 200 form one married group (segment 2 is flagged). CD 300 has only M seats,
    ''' and EF 400 has Y seats but is never listed.
    ''' </summary>
    Private Shared ReadOnly Outbound As String() = {
        "1|AB|100|false|2024-07-01T10:00|2024-07-01T14:00|Y9,M4",
        "2|AB|200|true|2024-07-01T16:00|2024-07-02T09:00|Y4",
        "3|CD|300|false|2024-07-01T11:00|2024-07-02T08:00|M9",
        "4|EF|400|false|2024-07-01T12:00|2024-07-02T09:00|Y9"}

    <Fact>
    Public Sub AnswerKeepsTheListedConnectionsWithSeatsInTheClass()
        ' The call asks for class Y with no second class, lists AB 100 and CD 300, passes no
        ' ranges, is outbound, and allows two segments. AB 200 stays through its group with AB 100
        ' even though it is unlisted. CD 300 drops for lacking Y seats and EF 400 for being
        ' unlisted, leaving two rows.
        Dim rows = CType(cache.AvailSet(Answer(Outbound), "Y", "", Flights("AB 100", "CD 300"), Connects(), Today, True, 2), AirCacheAvailDataSet.CACHE_AVAILDataTable)

        Assert.Equal(2, rows.Count)
        Dim first = rows(0), second = rows(1)
        ' SEAT_CLASS_CD keeps the class token whole while SEAT holds only the count. Both rows
        ' share GROUP 1, and the weekday number comes with its label.
        Assert.Equal({"AB", "100", "Y9", "9", "1", "2024-07-01 10:00", "1", "月"},
                     {first.SALES_AIR_COMPANY_CD, first.FLIGHT_NUM, first.SEAT_CLASS_CD, first.SEAT, first.GROUP, first.DEP_TIME, first.DEP_WEEK, first.DEP_WEEK_NM})
        Assert.Equal({"200", "Y4", "1", "2024-07-02 09:00", "2", "火"},
                     {second.FLIGHT_NUM, second.SEAT_CLASS_CD, second.GROUP, second.ARR_TIME, second.ARR_WEEK, second.ARR_WEEK_NM})
        Assert.True(second.MARRIAGE_SEGMENT_FLG)
    End Sub

    <Theory>
    <InlineData(150, 250, 2)>
    <InlineData(201, 250, 0)>
    Public Sub ConnectingFlightMustLieInAPermittedRange(fromNo As Integer, toNo As Integer, kept As Integer)
        ' Once a range table is present, the group's second flight, AB 200, must lie inside the AB
        ' range. A range of 150 to 250 keeps both rows, while 201 to 250 drops the whole group.
        Dim rows = cache.AvailSet(Answer(Outbound), "Y", "Y", Flights("AB 100"), Connects({"AB", fromNo, toNo}), Today, True, 2)

        Assert.Equal(kept, rows.Rows.Count)
    End Sub

    <Fact>
    Public Sub SegmentLimitDropsLongerGroupsButOneFlightOverTwoSegmentsCountsAsOne()
        Dim sameFlight = Answer("1|AB|100|false|2024-07-01T10:00|2024-07-01T14:00|Y9", "2|AB|100|true|2024-07-01T16:00|2024-07-02T09:00|Y9")

        ' With a limit of 1, the AB 100 + AB 200 group has two different flights and is dropped
        ' entirely.
        Assert.Empty(cache.AvailSet(Answer(Outbound), "Y", "", Flights("AB 100"), Connects(), Today, True, 1).Rows)
        ' Two segments of the same flight number count as one, so this group passes the limit of 1
        ' and both rows stay.
        Assert.Equal(2, cache.AvailSet(sameFlight, "Y", "", Flights("AB 100"), Connects(), Today, True, 1).Rows.Count)
        Dim thenConnection = Answer("1|AB|100|false|2024-07-01T10:00|2024-07-01T14:00|Y9", "2|AB|100|true|2024-07-01T16:00|2024-07-02T09:00|Y9",
                                    "3|CD|300|false|2024-07-01T11:00|2024-07-01T15:00|Y9", "4|CD|400|true|2024-07-01T17:00|2024-07-02T08:00|Y9")
        ' The CD 300 + CD 400 group has two flights and is dropped, leaving only the two AB 100
        ' rows.
        Assert.Equal(2, cache.AvailSet(thenConnection, "Y", "", Flights("AB 100", "CD 300"), Connects(), Today, True, 1).Rows.Count)
    End Sub

    <Theory>
    <InlineData("AB 200", 2)>
    <InlineData("AB 100", 0)>
    Public Sub ReturnLegIsMatchedOnItsLastFlightAndOpensWithTheSecondClass(flight As String, kept As Integer)
        Dim rs = Answer("1|AB|100|false|2024-07-10T10:00|2024-07-10T14:00|Y9,C2", "2|AB|200|true|2024-07-10T16:00|2024-07-11T09:00|Y4,C3")

        ' This is a return leg (False), with a gateway table as an extra argument. Listing AB 200,
        ' the last flight, keeps the group; listing AB 100, the first, keeps nothing.
        Dim rows = cache.AvailSet(rs, "Y", "C", Flights(flight), Connects(), Table("GW", "GATEWAY"), Today, False, 2)

        Assert.Equal(kept, rows.Rows.Count)
        ' The first segment takes the second class C (C2), and the later segment takes the first
        ' class Y (Y4).
        If kept > 0 Then Assert.Equal({"C2", "Y4"}, rows.AsEnumerable().Select(Function(r) r("SEAT_CLASS_CD")))
    End Sub

    <Fact>
    Public Sub CarrierCodesConvertBetweenTwoAndThreeLetters()
        Dim air As New RealTicketUtil

        ' Codes the method does not know, such as XYZ, pass through unchanged.
        Assert.Equal({"NH", "JL", "6J", "XYZ"}, {"ANA", "J-AIR", "SNJ", "XYZ"}.Select(Function(c) air.ConvIataCarrierCd(c)))
        ' The mappings are not inverses: SNJ gives 6J, but 6J gives SNA unless the extra argument
        ' is True, as the next line shows.
        Assert.Equal({"ANA", "SFJ", "SNA", "XX"}, {"NH", "MQ", "6J", "XX"}.Select(Function(c) air.ConvRealCarrierCd(c)))
        Assert.Equal("SNJ", air.ConvRealCarrierCd("6J", True))
        Assert.Equal("(スターアライアンス)", New AirUtil().getAlience("NH"))
    End Sub

    <Theory>
    <InlineData("tokuwari21", "ANA", "旅割・スーパーバリュー21", "Y", False)>
    <InlineData("normal_p", "NH", "プレミアム運賃", "P", True)>
    <InlineData("tokuwari3_p", "MM", "バリューピーチ", "Y", True)>
    <InlineData("tokuwari7", "FDA", "tokuwari7", "Y", True)>
    <InlineData("normal_j", "ZZ", "normal_j", "J", True)>
    <InlineData("flex", "SKY", "いま得", "Y", False)>
    <InlineData("tokuwari3_p", "SIJ", "スプリングプラス", "P", False)>
    Public Sub FareBasisNameDependsOnCarrierAndClass(code As String, carrier As String, name As String, seat As String, changeable As Boolean)
        ' seatClass and isChangeable start as empty and True. The assertions read them after the
        ' call, so the method is expected to set both through its arguments.
        Dim seatClass = ""
        Dim isChangeable = True

        ' Carriers with no name for a code (FDA, ZZ) get the code itself back. tokuwari3_p shows
        ' that the seat class also depends on the carrier: Y for MM and P for SIJ.
        Assert.Equal(name, New RealTicketUtil().GetFareBasisName(code, seatClass, carrier, isChangeable))
        Assert.Equal(seat, seatClass)
        Assert.Equal(changeable, isChangeable)
    End Sub

    <Theory>
    <InlineData("tokuwari3", "PMM", "シンプルピーチ", False)>
    <InlineData("tokuwari3_p", "JL", "3日前迄 特割3 (変更不可)", False)>
    <InlineData("tokuwari7B", "JH", "ひょいとe割", False)>
    <InlineData("tokuwari21C", "JL", "tokuwari21C", True)>
    Public Sub CarrierNeutralFareNameOverridesOnlyForSomeCarriers(code As String, carrier As String, name As String, changeable As Boolean)
        Dim seatClass = ""
        Dim isChangeable = True

        ' Only some carriers get a different name. For JL with tokuwari21C the code itself comes
        ' back and the fare stays changeable.
        Assert.Equal(name, New RealTicketUtil().GetFareBasisNameNew(code, seatClass, carrier, isChangeable))
        Assert.Equal(changeable, isChangeable)
    End Sub

    <Fact>
    Public Sub EmptyFareCodeLeavesTheOutputsAlone()
        Dim seatClass = "F"

        ' The optional last argument is left out. With an empty code both methods return empty and
        ' leave the seat class at F.
        Assert.Equal("", New RealTicketUtil().GetFareBasisName("", seatClass, "NH"))
        Assert.Equal("", New RealTicketUtil().GetFareBasisNameNew("", seatClass, "NH"))
        Assert.Equal("F", seatClass)
    End Sub

    <Theory>
    <InlineData("ANA", "01", "1", "N007")>
    <InlineData("NH", "02", "1.0", "N008")>
    <InlineData("JAL", "02", "2", "L012")>
    <InlineData("SNJ", "02", "1", "E23")>
    <InlineData("ORC", "01", "1", "L010")>
    <InlineData("SJ", "01", "1", "SS03")>
    <InlineData("NH", "03", "1", "")>
    <InlineData("XYZ", "01", "1", "")>
    Public Sub ShareholderFeeCodeFollowsCarrierDirectionAndSegment(carrier As String, direction As String, segment As String, code As String)
        ' Direction 03 and an unknown carrier both give an empty code. The segment is text, so
        ' "1.0" is passed as written.
        Assert.Equal(code, New RealTicketUtil().GetAccCdShareHolderFee(carrier, direction, segment))
    End Sub

    <Theory>
    <InlineData("tokuwari21", 21)>
    <InlineData("a1b2", 12)>
    <InlineData("FreeFlex", 3)>
    <InlineData("normal", 1)>
    <InlineData("*", 1)>
    Public Sub TicketLimitDaysComeFromTheDigits(code As String, days As Integer)
        ' The digits are read in order and joined, so "a1b2" gives 12. A code without digits gives
        ' 1, except FreeFlex, which gives 3.
        Assert.Equal(days, New RealTicketUtil().GetTicketLimitDays(code))
    End Sub

    <Theory>
    <InlineData("AB", "(ワンワールド)")>
    <InlineData("KE", "(スカイチーム)")>
    <InlineData("FR", "(LCC)")>
    <InlineData("ZZ", "非加盟")>
    <InlineData("", "非加盟")>
    Public Sub AllianceIsTheFirstListHoldingTheCarrier(carrier As String, label As String)
        ' Unknown and empty carriers both fall to the non-member label.
        Assert.Equal(label, New AirUtil().getAlience(carrier))
    End Sub

End Class
