' Builds the request datasets for a cached air availability search and turns the search's response
' into a filtered table of candidate flights. airCacheDataSetCreate fills one itinerary row, one
' airline row and one gateway row into an AirAvailRQ, and airCacheUserDataSetCreate fills one
' agent row. Each AvailSet overload merges a response into AirAvailRS and copies every flight
' segment into a CACHE_AVAIL row, with the seat data for the requested booking class. It numbers
' those rows into groups, where each non-married segment after the first starts a new group. It
' then removes whole groups in stages, using DELETE_FLG as a shared mark that each stage sets and
' a backward delete pass then acts on: groups lacking the booking class, groups whose judged
' flight is not in dtSeg, groups failing the dtSegConnect ranges, and groups longer than segLimt.
Imports Newtonsoft.Json
Imports System.Web
Namespace util
Public Class OverSeasTicketCacheAvail
    ''' <summary>
    ''' Shared helper: both AvailSet overloads pass every ResBookDesigQuantity through its
    ''' setNumeric before storing the result in SEAT.
    ''' </summary>
    Private _set As SetValue = New SetValue()


    ''' <summary>
    ''' Fills a new AirAvailRQ with exactly one row in each of its three tables: the itinerary, the
    ''' airline filter and the gateway settings. The values come from the arguments plus fixed
    ''' values, and DepartureDateTime and the location codes are copied as given, with no checking.
    ''' </summary>
    Public Function airCacheDataSetCreate(UserId As String, PassWord As String, CompanyCd As String, CrsUserId As String, CrsPassWord As String, DepartureDateTime As String, OriginLocationLocationCode As String, DestinationLocationLocationCode As String, Code As String, DirectAccessFlg As String) As DataSet
        Dim airAvail As New AirAvailRQ
        ' 日本語DataRowを作成
        ' 旅程情報
        Dim baseAvail As AirAvailRQ.OriginDestinationInformationRow = airAvail.OriginDestinationInformation.NewOriginDestinationInformationRow()

        ' The RPH value 1 is the key that ties this itinerary row to the MarketingAirline row
        ' below, which is given the same 1; changing one without the other breaks that link.
        baseAvail.OriginDestinationInformationRPH = 1 'あいかわらずセットされる連番
        baseAvail.DepartureDateTime = DepartureDateTime
        baseAvail.DepartureTime = ""
        baseAvail.OriginLocationLocationCode = OriginLocationLocationCode
        baseAvail.DestinationLocationLocationCode = DestinationLocationLocationCode
        baseAvail.ViaCityLocationCode = "" '必須ではないがViaを指定すればそこを含む経由便の検索がかかる
        baseAvail.MaxPageNo = 2  '必須ではない キャッシュの場合はMax=6だそうです
        baseAvail.DirectAccessFlg = DirectAccessFlg
        baseAvail.PageDownCmd = "" '必須（？）だがおそらく空でよい（OneSessionEntryなので）
        baseAvail.RepeatDataFilteringFlg = "TRUE"
        airAvail.OriginDestinationInformation.AddOriginDestinationInformationRow(baseAvail)

        ' 引数より航空会社コードを挿入
        Dim airAvailAirLine As AirAvailRQ.MarketingAirlineRow = airAvail.MarketingAirline.NewMarketingAirlineRow()
        airAvailAirLine.OriginDestinationInformationRPH = 1
        ' Code is the only airline filter, and only one MarketingAirline row is added, so each
        ' request carries a single airline.
        airAvailAirLine.Code = Code
        airAvail.MarketingAirline.AddMarketingAirlineRow(airAvailAirLine)

        ' ゲートウェイシステム(これさえ書いとけば動く)
        Dim gatewaySystemRQ As AirAvailRQ.GatewaySystemRow = airAvail.GatewaySystem.NewGatewaySystemRow()
        gatewaySystemRQ.ClientIp = ""

        ' The gateway login (UserId, PassWord, CompanyCd) and the CRS login are both carried in
        ' this one row, exactly as the caller passed them.
        gatewaySystemRQ.UserId = UserId
        gatewaySystemRQ.PassWord = PassWord
        gatewaySystemRQ.CompanyCd = CompanyCd
        gatewaySystemRQ.SecondCompanyCd = ""
        gatewaySystemRQ.CrsUserId = CrsUserId
        gatewaySystemRQ.CrsPassWord = CrsPassWord

        gatewaySystemRQ.GatewayKbn = "InfiniAirCacheGateway" 'キャッシュの場合はここ
        gatewaySystemRQ.ActionId = "AirAvail"
        gatewaySystemRQ.SessionStateKbn = "OneSessionEntry" '必須だがおそらくこれ意外ない
        gatewaySystemRQ.HostSession = "" '空でいいしほかに適切な値もない　InfiniAirCache以外では空以外の可能性あり
        gatewaySystemRQ.SessionName = "" 'HOST専用。空でいい
        gatewaySystemRQ.SessionId = "" 'InfiniAir専用。空でいい
        gatewaySystemRQ.SuccessFlg = "" 'レスポンス時のフラグ。送信時には空欄でよい。

        gatewaySystemRQ.XmlRequestData = "True" 'Trueにした場合リクエスト時のxmlデータをレスポンスにて返してくれる
        gatewaySystemRQ.XmlResponseData = "True" 'Trueにした場合レスポンス時のxmlデータをレスポンスにて返してくれる

        airAvail.GatewaySystem.AddGatewaySystemRow(gatewaySystemRQ)

        ' Returned as the base DataSet type; a caller that needs the typed tables has to cast back
        ' to AirAvailRQ.
        Return airAvail

    End Function
    ''' <summary>
    ''' Builds an AirCacheUserData holding a single M05_AGNT row with the given agent id and
    ''' password; no other column is set.
    ''' </summary>
    Public Function airCacheUserDataSetCreate(AGNT_ID As String, AGNT_PWD As String) As DataSet
        Dim airAvail As New AirCacheUserData

        ' 日本語DataRowを作成
        Dim baseAvail As AirCacheUserData.M05_AGNTRow = airAvail.M05_AGNT.NewM05_AGNTRow()

        baseAvail.AGNT_ID = AGNT_ID
        baseAvail.AGNT_PWD = AGNT_PWD

        airAvail.M05_AGNT.AddM05_AGNTRow(baseAvail)

        Return airAvail

    End Function

    ''' <summary>
    ''' Converts an availability response into CACHE_AVAIL rows and filters them. bookingClass and
    ''' bookingClassTo pick which booking class supplies each segment's seat data, and goingFlg
    ''' switches between outbound and return rules. dtSeg lists accepted flights as carrier plus
    ''' number in a FLIGHT column, dtSegConnect gives carrier and flight number ranges for
    ''' connections, and segLimt caps segments per group. Returns the CACHE_AVAIL table of a new
    ''' AirCacheAvailDataSet.
    ''' </summary>
    Public Function AvailSet(dsAvail_ As DataSet, bookingClass As String, bookingClassTo As String, dtSeg As DataTable, dtSegConnect As DataTable, DEP_D As DateTime, goingFlg As Boolean, segLimt As Integer) As DataTable
        Dim dsAvail As New AirAvailRS
        ' Merging into the typed AirAvailRS gives typed FlightSegment access and the
        ' FlightSegmentBookingClassAvail relation used below; the caller's dataset is only read.
        dsAvail.Merge(dsAvail_)
        Dim Weeks As WeekString = New WeekString

        ' An empty bookingClassTo falls back to bookingClass, so a caller that passes one class
        ' gets it for every segment. Passing Nothing raises an exception at this Equals call.
        If bookingClassTo.Equals("") Then
            bookingClassTo = bookingClass
        End If


        Dim dataRelations As DataRelationCollection = dsAvail.FlightSegment.ChildRelations 'リレーションはちゃんとここにまとまって定義されている
        Dim dataRelation As DataRelation = dataRelations("FlightSegmentBookingClassAvail")

        Dim dsCache As New AirCacheAvailDataSet
        Dim l As Integer
        ' x is the running group number: it starts at 1 and moves up once per new group. Its final
        ' value is the highest group number, which the segment-limit pass walks up to.
        Dim x As Integer = 1
        Dim i As Integer
        Dim m As Integer
        Dim groupFrom As String

        ' Rows are built in response order, so group numbers rise down the table and each group's
        ' rows are contiguous; the later first-row and last-row checks rely on that.
        For l = 0 To dsAvail.FlightSegment.Rows.Count - 1
            Dim row As AirCacheAvailDataSet.CACHE_AVAILRow
            row = dsCache.CACHE_AVAIL.NewCACHE_AVAILRow

            Dim segment As AirAvailRS.FlightSegmentRow
            segment = dsAvail.FlightSegment.Rows(l)

            Dim bookingClassAvailRows() As AirAvailRS.BookingClassAvailRow 'segment.GetChildRows(dataRelation)とどっちがいいか
            ' The BookingClassAvail rows linked to this segment through the relation, each with a
            ' ResBookDesigCode and a ResBookDesigQuantity.
            bookingClassAvailRows = segment.GetChildRows(dataRelation)

            row.PAGE_NO = segment.PageNo
            row.FLIGHT_SEGMENT_DISP_LINE_NO = segment.FlightSegmentRPH
            row.MARRIAGE_SEGMENT_FLG = segment.MarriageGrp
            row.SALES_AIR_COMPANY_CD = segment.MarketingAirlineCode
            row.FLIGHT_NUM = segment.FlightNumber
            row.DEP_AIRPORT_CD = segment.OriginLocationLocationCode
            row.DEP_TIME = segment.DepartureDateTime
            row.ARR_AIRPORT_CD = segment.DestinationLocationLocationCode
            row.ARR_TIME = segment.ArrivalDateTime
            row.OPERATING_AIR_COMPANY_CD = segment.OperatingAirlineCode
            row.SALES_AIR_COMPANY_J = segment.MarketingAirlineNameJ
            row.DEP_AIRPORT_J = segment.OriginLocationLocationNameJ
            row.ARR_AIRPORT_J = segment.DestinationLocationLocationNameJ

            Dim MARRIAGE As Boolean = segment.MarriageGrp

            ' Scans the segment's classes for the one wanted. When more than one row carries the
            ' same code, the last match wins. When none matches, SEAT_CLASS_CD and SEAT stay null
            ' and the group is dropped later. SEAT_CLASS_CD joins code and quantity, so code Y
            ' with quantity 9 gives Y9.
            For m = 0 To bookingClassAvailRows.Length - 1

                ' Outbound: a non-married segment, which opens a group, uses bookingClass, and the
                ' married segments that follow it in the same group use bookingClassTo.
                If goingFlg = True Then
                    If MARRIAGE.Equals(False) Then 'コードシェアやマーケティング区間のコードの予約クラスを入れる
                        If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then
                            row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                            row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                        End If
                    ElseIf (MARRIAGE.Equals(True)) Then
                        If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClassTo) Then 'projectERを代入
                            row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                            row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                        End If
                    End If
                Else '返り便
                    ' Return: the rule is mirrored. A married segment uses bookingClass. A
                    ' non-married segment uses bookingClassTo only when the next segment is
                    ' married, that is when it opens a multi-segment group, and bookingClass when
                    ' it stands alone or is the last segment.
                    If (MARRIAGE.Equals(True)) Then
                        If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then 'projectERを代入
                            row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                            row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                        End If
                    ElseIf (MARRIAGE.Equals(False)) Then
                        ' Look-ahead to the next response segment; the bound check keeps the last
                        ' segment from reading past the end. Example: married flags F, T give the
                        ' first row bookingClassTo and the second bookingClass.
                        If l < dsAvail.FlightSegment.Rows.Count - 1 Then
                            If CBool(dsAvail.FlightSegment.Rows(l + 1)("MarriageGrp")).Equals(False) Then
                                If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then
                                    row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                                    row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                                End If
                            Else
                                If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClassTo) Then 'projectERを代入
                                    row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                                    row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                                End If
                            End If
                        Else
                            If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then
                                row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                                row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                            End If
                        End If

                    End If

                End If
            Next

            ' The stored time swaps the T separator of a yyyy-MM-ddTHH:mm:ss value for a space,
            ' giving yyyy-MM-dd HH:mm:ss. CDate then parses it with the current culture, and a
            ' value it cannot read throws.
            row.DEP_TIME = row.DEP_TIME.Replace("T", " ")

            Dim DEP_TIME As DateTime = CDate(row.DEP_TIME.Replace("T", " "))

            ' DayOfWeek gives Sunday as 0; remapping it to 7 makes the week run Monday 1 to Sunday
            ' 7 before Weeks.change turns the number into DEP_WEEK_NM.
            Dim depWeek As Integer = DEP_TIME.DayOfWeek
            If depWeek.Equals(0) Then
                depWeek = 7
            End If
            row.DEP_WEEK = depWeek
            row.DEP_WEEK_NM = Weeks.change(depWeek)


            ' Same T-to-space conversion and weekday numbering as the departure, so an overnight
            ' segment can have ARR_WEEK one above DEP_WEEK, or 1 after 7.
            row.ARR_TIME = row.ARR_TIME.Replace("T", " ")
            Dim ARR_TIME As DateTime = CDate(row.ARR_TIME.Replace("T", " "))

            Dim ArrWeek As Integer = ARR_TIME.DayOfWeek
            If ArrWeek.Equals(0) Then
                ArrWeek = 7
            End If
            row.ARR_WEEK = ArrWeek
            row.ARR_WEEK_NM = Weeks.change(ArrWeek)

            ' Every non-married segment except the first starts a new group, and married segments
            ' join the group before them. Example: married flags F, T, F, F, T give groups 1, 1,
            ' 2, 3, 3. A first segment that is married still lands in group 1.
            If MARRIAGE.Equals(False) And l <> 0 Then
                x = x + 1
            End If
            row.GROUP = x
            row.DELETE_FLG = False
            row.NUM_STOP = segment.StopQuantity
            dsCache.CACHE_AVAIL.AddCACHE_AVAILRow(row)
            ' Committing each row makes it Unchanged, so a later Delete only marks it and the
            ' table keeps its indexes until the next AcceptChanges. An Added row would instead be
            ' removed at once.
            dsCache.AcceptChanges()
        Next


        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            ' A null SEAT means no booking class row matched, so every row of that group is
            ' marked, not only this one; one segment without seats removes the whole itinerary.
            If IsDBNull(dsCache.CACHE_AVAIL.Rows(l)("SEAT")) Then
                Dim dealGroup As String = dsCache.CACHE_AVAIL.Rows(l)("GROUP")
                Dim cacheRows() As DataRow
                cacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & dealGroup & "'")
                For m = 0 To cacheRows.Count - 1
                    cacheRows(m)("DELETE_FLG") = True
                Next

            ElseIf dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("1") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("2") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("3") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("4") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("5") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("6") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("7") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("8") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("9") Then

            Else
                Continue For
            End If
        Next

        ' Walks from the last row to the first, deleting marked rows and marking all the others.
        ' After this every kept row carries DELETE_FLG True, so the next step works as a keep
        ' list: a group stays only if that step clears its mark.
        Dim delCnt As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True Then
                dsCache.CACHE_AVAIL.Rows(delCnt).Delete()
            Else
                dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True
            End If
            delCnt = delCnt - 1
        Next
        dsCache.CACHE_AVAIL.AcceptChanges()

        groupFrom = ""

        ' Outbound keep list: for the first row of each group, the carrier and flight number are
        ' looked up in dtSeg, and a match clears the mark on every row of the group. Later rows of
        ' the group are not compared.
        If goingFlg Then
            For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
                If (groupFrom.Equals(dsCache.CACHE_AVAIL.Rows(l)("GROUP")) = False) Then 'If(groupFrom === dsCache.CACHE_AVAIL.Rows(l).Item("GROUP")) ThenじゃないのはなぜかGROUPFROMにNothingが入る
                    groupFrom = dsCache.CACHE_AVAIL.Rows(l)("GROUP")
                    Dim coOpAvailFromGroupFrom As String = dsCache.CACHE_AVAIL.Rows(l)("SALES_AIR_COMPANY_CD")
                    ' FLIGHT_NUM is converted to Integer here, so a non-numeric flight number
                    ' throws.
                    Dim coOpAvailFromGroupNo As Integer = dsCache.CACHE_AVAIL.Rows(l)("FLIGHT_NUM")
                    For j = 0 To dtSeg.Rows.Count - 1
                        ' FLIGHT is read as two characters of carrier followed by four characters
                        ' of number, trimmed and converted to Integer; a value such as XX  12
                        ' gives carrier XX and number 12. A FLIGHT shorter than six characters
                        ' throws, and a non-numeric number part fails the conversion.
                        Dim coOpSegCarrier As String = dtSeg.Rows(j)("FLIGHT").ToString.Substring(0, 2)
                        Dim coOpSegFltNum As Integer = dtSeg.Rows(j)("FLIGHT").ToString.Substring(2, 4).Trim
                        ' And evaluates both sides. The integer comparison makes 0012 and 12
                        ' equal.
                        If coOpAvailFromGroupFrom.Equals(coOpSegCarrier) And coOpAvailFromGroupNo.Equals(coOpSegFltNum) Then
                            Dim cacheRows() As DataRow
                            cacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupFrom & "'")    '絶対kariも来てる
                            For m = 0 To cacheRows.Count - 1
                                cacheRows(m)("DELETE_FLG") = False
                            Next
                        End If
                    Next
                End If
            Next
        Else
            '最近追加
            Dim countBefore As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
            ' Return keep list: the table is walked from its last row upward, so the row seen at
            ' each change of group is that group's last segment, and its flight is the one checked
            ' against dtSeg.
            For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
                If (groupFrom.Equals(dsCache.CACHE_AVAIL.Rows(countBefore)("GROUP")) = False) Then 'If(groupFrom === dsCache.CACHE_AVAIL.Rows(l).Item("GROUP")) ThenじゃないのはなぜかGROUPFROMにNothingが入る
                    groupFrom = dsCache.CACHE_AVAIL.Rows(countBefore)("GROUP")
                    Dim coOpAvailFromGroupFrom As String = dsCache.CACHE_AVAIL.Rows(countBefore)("SALES_AIR_COMPANY_CD")
                    Dim coOpAvailFromGroupNo As Integer = dsCache.CACHE_AVAIL.Rows(countBefore)("FLIGHT_NUM")
                    'ADD20180724 検索対象外カリを拾う
                    For j = 0 To dtSeg.Rows.Count - 1
                        Dim coOpSegCarrier As String = dtSeg.Rows(j)("FLIGHT").ToString.Substring(0, 2)
                        Dim coOpSegFltNum As Integer = dtSeg.Rows(j)("FLIGHT").ToString.Substring(2, 4).Trim
                        Dim isMarried As Boolean = dsCache.CACHE_AVAIL.Rows(l)("MARRIAGE_SEGMENT_FLG")
                        Dim deparAirport As String = dsCache.CACHE_AVAIL.Rows(l)("DEP_AIRPORT_CD")
                        If coOpAvailFromGroupFrom.Equals(coOpSegCarrier) And coOpAvailFromGroupNo.Equals(coOpSegFltNum) Then
                            Dim cacheRows() As DataRow
                            ' A match clears the mark for the whole group, so the other segments
                            ' of the itinerary are kept with it.
                            cacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupFrom & "'")
                            For m = 0 To cacheRows.Count - 1
                                cacheRows(m)("DELETE_FLG") = False
                            Next
                        End If
                    Next
                End If
                countBefore = countBefore - 1
            Next
        End If

        ' Second delete pass: rows still marked were not cleared by dtSeg and go. The rest have
        ' the mark reset to False so the following filters can set it again.
        delCnt = dsCache.CACHE_AVAIL.Rows.Count - 1
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True Then
                dsCache.CACHE_AVAIL.Rows(delCnt).Delete()
            Else
                dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = False
            End If
            delCnt = delCnt - 1
        Next

        dsCache.CACHE_AVAIL.AcceptChanges()

        ' The connection filter runs only when dtSegConnect has rows; with an empty table every
        ' group that survived dtSeg is kept.
        Dim cachConnect As Integer = dtSegConnect.Rows.Count
        If goingFlg Then
            If cachConnect > 0 Then
                Dim cnt As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
                ' Walks backward over married rows only. The bound Count - 2 gives one step fewer
                ' than there are rows, so row 0 is not examined; with zero or one rows the loop
                ' does not run.
                For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 2
                    Dim cOpCarrier As String = dsCache.CACHE_AVAIL.Rows(cnt)("SALES_AIR_COMPANY_CD")
                    Dim cOpFltNum As Integer = dsCache.CACHE_AVAIL.Rows(cnt)("FLIGHT_NUM")
                    Dim isMrrid As Boolean = dsCache.CACHE_AVAIL.Rows(cnt)("MARRIAGE_SEGMENT_FLG")
                    If isMrrid Then
                        Dim deleteCnt As Boolean = True
                        For m = 0 To dtSegConnect.Rows.Count - 1
                            ' A connection range matches when the carrier equals
                            ' CONNECT_CARRIER_CD and the flight number lies in the inclusive
                            ' CONNECT_FLIGHT_FROM to CONNECT_FLIGHT_TO range. For a range 100 to
                            ' 199, flights 150 and 199 pass and 200 does not. The first match
                            ' stops the search.
                            If dtSegConnect.Rows(m)("CONNECT_CARRIER_CD").Equals(cOpCarrier) And dtSegConnect.Rows(m)("CONNECT_FLIGHT_FROM") <= cOpFltNum And cOpFltNum <= dtSegConnect.Rows(m)("CONNECT_FLIGHT_TO") Then
                                deleteCnt = False
                                Exit For
                            End If
                        Next
                        ' No range matched this married segment, so its whole group is marked; a
                        ' single unmatched connection removes the itinerary.
                        If deleteCnt Then
                            Dim groupChange As String
                            groupChange = dsCache.CACHE_AVAIL.Rows(cnt)("GROUP")
                            Dim DelCacheRows() As DataRow
                            DelCacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupChange & "'")
                            For m = 0 To DelCacheRows.Count - 1
                                DelCacheRows(m)("DELETE_FLG") = True
                            Next
                        End If
                    End If
                    cnt = cnt - 1
                Next
            End If
        Else
            ' Return connection filter: a segment is checked only when it is not married and its
            ' group has exactly one row, so multi-segment groups pass this step.
            If cachConnect > 0 Then
                Dim cnt As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
                For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
                    Dim cOpCarrier As String = dsCache.CACHE_AVAIL.Rows(cnt)("SALES_AIR_COMPANY_CD")
                    Dim cOpFltNum As Integer = dsCache.CACHE_AVAIL.Rows(cnt)("FLIGHT_NUM")
                    Dim isMrrid As Boolean = dsCache.CACHE_AVAIL.Rows(cnt)("MARRIAGE_SEGMENT_FLG")
                    Dim cGroup As String = dsCache.CACHE_AVAIL.Rows(cnt)("GROUP")
                    Dim delCacheRows() As DataRow
                    delCacheRows = dsCache.CACHE_AVAIL.Select("GROUP = '" & cGroup & "'")
                    ' Any group with more than one row is treated as married, so the check below
                    ' applies to single-segment groups only.
                    If (delCacheRows.Length() > 1) Then isMrrid = True
                    If isMrrid = False Then '絶対カリなしの区間を消す
                        Dim deleteCnt As Boolean = True
                        For m = 0 To dtSegConnect.Rows.Count - 1
                            If dtSegConnect.Rows(m)("CONNECT_CARRIER_CD").Equals(cOpCarrier) And dtSegConnect.Rows(m)("CONNECT_FLIGHT_FROM") <= cOpFltNum And cOpFltNum <= dtSegConnect.Rows(m)("CONNECT_FLIGHT_TO") Then
                                deleteCnt = False
                                Exit For
                            End If
                        Next
                        If deleteCnt Then
                            Dim groupChange As String
                            ' Marks by group, which for a single-row group is just this row.
                            groupChange = dsCache.CACHE_AVAIL.Rows(cnt)("GROUP") 'マーケティンググループ
                            Dim delCacheRows2() As DataRow
                            delCacheRows2 = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupChange & "'")
                            For m = 0 To delCacheRows2.Count - 1
                                delCacheRows2(m)("DELETE_FLG") = True
                            Next
                        End If
                    End If
                    cnt = cnt - 1
                Next
            End If
        End If


        ' Checks every group number from 1 to x, including groups already deleted. For those,
        ' Select finds no rows and nothing is marked, as long as segLimt is not negative.
        For i = 1 To x
            Dim TimeCacheRows() As DataRow
            TimeCacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & i & "'")
            Dim groupLimt As Integer = segLimt
            ' A two-row group with the same carrier and flight number is one flight number over
            ' two segments. It raises that group's limit to 2, so such a pair passes when the
            ' limit given was 1.
            If TimeCacheRows.Length = 2 Then
                If TimeCacheRows(0)("SALES_AIR_COMPANY_CD").Equals(TimeCacheRows(1)("SALES_AIR_COMPANY_CD")) And TimeCacheRows(0)("FLIGHT_NUM").Equals(TimeCacheRows(1)("FLIGHT_NUM")) Then
                    groupLimt = 2
                End If
            End If
            ' A group with more rows than its limit is marked as a whole. Example: segLimt 1 and a
            ' group of two different flights gives 1 < 2, so both rows go.
            If groupLimt < TimeCacheRows.Count Then
                For l = 0 To TimeCacheRows.Count - 1
                    TimeCacheRows(l)("DELETE_FLG") = True
                Next
            End If
        Next

        ' Final delete pass: it removes what the connection and segment-limit steps marked and
        ' leaves DELETE_FLG False on every row returned.
        delCnt = dsCache.CACHE_AVAIL.Rows.Count - 1
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True Then
                dsCache.CACHE_AVAIL.Rows(delCnt).Delete()
            Else
                dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = False
            End If
            delCnt = delCnt - 1
        Next

        dsCache.CACHE_AVAIL.AcceptChanges()

        ' The returned table still belongs to the local AirCacheAvailDataSet, and all its rows are
        ' committed, with no pending changes.
        Return dsCache.CACHE_AVAIL
    End Function


    ''' <summary>
    ''' Runs the same conversion and filter pipeline as the overload above, with a dtGateway table
    ''' as an extra argument; the rows it produces and the filters it applies follow the same rules.
    ''' </summary>
    Public Function AvailSet(dsAvail_ As DataSet, bookingClass As String, bookingClassTo As String, dtSeg As DataTable, dtSegConnect As DataTable, dtGateway As DataTable, DEP_D As DateTime, goingFlg As Boolean, segLimt As Integer) As DataTable
        Dim dsAvail As New AirAvailRS
        dsAvail.Merge(dsAvail_)
        Dim Weeks As WeekString = New WeekString

        If bookingClassTo.Equals("") Then
            bookingClassTo = bookingClass
        End If


        Dim dataRelations As DataRelationCollection = dsAvail.FlightSegment.ChildRelations 'リレーションはちゃんとここにまとまって定義されている
        Dim dataRelation As DataRelation = dataRelations("FlightSegmentBookingClassAvail")

        ' dsCache is created fresh on every call, so no rows carry over between searches.
        Dim dsCache As New AirCacheAvailDataSet
        Dim l As Integer
        Dim x As Integer = 1
        Dim i As Integer
        Dim m As Integer
        Dim groupFrom As String

        ' One CACHE_AVAIL row per FlightSegment, in response order, copying codes, times, names,
        ' the married flag and the stop count.
        For l = 0 To dsAvail.FlightSegment.Rows.Count - 1
            Dim row As AirCacheAvailDataSet.CACHE_AVAILRow
            row = dsCache.CACHE_AVAIL.NewCACHE_AVAILRow

            Dim segment As AirAvailRS.FlightSegmentRow
            segment = dsAvail.FlightSegment.Rows(l)

            Dim bookingClassAvailRows() As AirAvailRS.BookingClassAvailRow 'segment.GetChildRows(dataRelation)とどっちがいいか
            bookingClassAvailRows = segment.GetChildRows(dataRelation)

            row.PAGE_NO = segment.PageNo
            row.FLIGHT_SEGMENT_DISP_LINE_NO = segment.FlightSegmentRPH
            row.MARRIAGE_SEGMENT_FLG = segment.MarriageGrp
            row.SALES_AIR_COMPANY_CD = segment.MarketingAirlineCode
            row.FLIGHT_NUM = segment.FlightNumber
            row.DEP_AIRPORT_CD = segment.OriginLocationLocationCode
            row.DEP_TIME = segment.DepartureDateTime
            row.ARR_AIRPORT_CD = segment.DestinationLocationLocationCode
            row.ARR_TIME = segment.ArrivalDateTime
            row.OPERATING_AIR_COMPANY_CD = segment.OperatingAirlineCode
            row.SALES_AIR_COMPANY_J = segment.MarketingAirlineNameJ
            row.DEP_AIRPORT_J = segment.OriginLocationLocationNameJ
            row.ARR_AIRPORT_J = segment.DestinationLocationLocationNameJ

            Dim MARRIAGE As Boolean = segment.MarriageGrp

            ' Selection of seat data by direction: outbound opens a group with bookingClass and
            ' continues with bookingClassTo. Return does the opposite, opening a multi-segment
            ' group with bookingClassTo and using bookingClass on its married segments.
            For m = 0 To bookingClassAvailRows.Length - 1

                If goingFlg = True Then
                    If MARRIAGE.Equals(False) Then 'コードシェアやマーケティング区間のコードの予約クラスを入れる
                        If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then
                            row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                            row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                        End If
                    ElseIf (MARRIAGE.Equals(True)) Then
                        If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClassTo) Then 'projectERを代入
                            row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                            row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                        End If
                    End If
                Else '返り便
                    If (MARRIAGE.Equals(True)) Then
                        If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then 'projectERを代入
                            row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                            row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                        End If
                    ElseIf (MARRIAGE.Equals(False)) Then
                        ' On the return leg, the class of a non-married segment depends on the
                        ' next segment's MarriageGrp, read from the untyped row and converted with
                        ' CBool.
                        If l < dsAvail.FlightSegment.Rows.Count - 1 Then
                            If CBool(dsAvail.FlightSegment.Rows(l + 1)("MarriageGrp")).Equals(False) Then
                                If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then
                                    row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                                    row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                                End If
                            Else
                                If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClassTo) Then 'projectERを代入
                                    row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                                    row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                                End If
                            End If
                        Else
                            If bookingClassAvailRows(m).Item("ResBookDesigCode").Equals(bookingClass) Then
                                row.SEAT_CLASS_CD = bookingClassAvailRows(m).Item("ResBookDesigCode") & bookingClassAvailRows(m).Item("ResBookDesigQuantity")
                                row.SEAT = _set.setNumeric(bookingClassAvailRows(m).Item("ResBookDesigQuantity"))
                            End If
                        End If

                    End If

                End If
            Next

            row.DEP_TIME = row.DEP_TIME.Replace("T", " ")

            ' Parsing the converted text back to a DateTime only feeds the weekday; the row keeps
            ' the string form.
            Dim DEP_TIME As DateTime = CDate(row.DEP_TIME.Replace("T", " "))

            Dim depWeek As Integer = DEP_TIME.DayOfWeek
            If depWeek.Equals(0) Then
                depWeek = 7
            End If
            row.DEP_WEEK = depWeek
            row.DEP_WEEK_NM = Weeks.change(depWeek)


            row.ARR_TIME = row.ARR_TIME.Replace("T", " ")
            Dim ARR_TIME As DateTime = CDate(row.ARR_TIME.Replace("T", " "))

            Dim ArrWeek As Integer = ARR_TIME.DayOfWeek
            If ArrWeek.Equals(0) Then
                ArrWeek = 7
            End If
            row.ARR_WEEK = ArrWeek
            row.ARR_WEEK_NM = Weeks.change(ArrWeek)

            ' Group numbering: with flags T, F, T the rows fall into groups 1, 2, 2, since the
            ' first row never increments x.
            If MARRIAGE.Equals(False) And l <> 0 Then
                x = x + 1
            End If
            row.GROUP = x
            row.DELETE_FLG = False
            row.NUM_STOP = segment.StopQuantity
            dsCache.CACHE_AVAIL.AddCACHE_AVAILRow(row)
            dsCache.AcceptChanges()
        Next


        ' Marks each group in which any segment has no seat data for its chosen class.
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If IsDBNull(dsCache.CACHE_AVAIL.Rows(l)("SEAT")) Then
                Dim dealGroup As String = dsCache.CACHE_AVAIL.Rows(l)("GROUP")
                Dim cacheRows() As DataRow
                cacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & dealGroup & "'")
                For m = 0 To cacheRows.Count - 1
                    cacheRows(m)("DELETE_FLG") = True
                Next

            ElseIf dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("1") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("2") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("3") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("4") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("5") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("6") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("7") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("8") Or dsCache.CACHE_AVAIL.Rows(l)("SEAT").Equals("9") Then

            Else
                Continue For
            End If
        Next

        ' Deletes the marked rows and then flips the remaining ones to marked, turning the dtSeg
        ' step into a keep list.
        Dim delCnt As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True Then
                dsCache.CACHE_AVAIL.Rows(delCnt).Delete()
            Else
                dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True
            End If
            delCnt = delCnt - 1
        Next
        dsCache.CACHE_AVAIL.AcceptChanges()

        groupFrom = ""

        ' Outbound groups are judged by their first segment, and return groups by their last one
        ' below. A group whose judged flight is missing from dtSeg stays marked and is removed.
        If goingFlg Then
            For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
                If (groupFrom.Equals(dsCache.CACHE_AVAIL.Rows(l)("GROUP")) = False) Then 'If(groupFrom === dsCache.CACHE_AVAIL.Rows(l).Item("GROUP")) ThenじゃないのはなぜかGROUPFROMにNothingが入る
                    groupFrom = dsCache.CACHE_AVAIL.Rows(l)("GROUP")
                    Dim coOpAvailFromGroupFrom As String = dsCache.CACHE_AVAIL.Rows(l)("SALES_AIR_COMPANY_CD")
                    Dim coOpAvailFromGroupNo As Integer = dsCache.CACHE_AVAIL.Rows(l)("FLIGHT_NUM")
                    For j = 0 To dtSeg.Rows.Count - 1
                        Dim coOpSegCarrier As String = dtSeg.Rows(j)("FLIGHT").ToString.Substring(0, 2)
                        Dim coOpSegFltNum As Integer = dtSeg.Rows(j)("FLIGHT").ToString.Substring(2, 4).Trim
                        If coOpAvailFromGroupFrom.Equals(coOpSegCarrier) And coOpAvailFromGroupNo.Equals(coOpSegFltNum) Then
                            Dim cacheRows() As DataRow
                            cacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupFrom & "'")    '絶対kariも来てる
                            For m = 0 To cacheRows.Count - 1
                                cacheRows(m)("DELETE_FLG") = False
                            Next
                        End If
                    Next
                End If
            Next
        Else
            '最近追加
            Dim countBefore As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
            ' countBefore walks indexes from the end while l only counts iterations, so group
            ' changes are seen from the bottom of the table.
            For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
                If (groupFrom.Equals(dsCache.CACHE_AVAIL.Rows(countBefore)("GROUP")) = False) Then 'If(groupFrom === dsCache.CACHE_AVAIL.Rows(l).Item("GROUP")) ThenじゃないのはなぜかGROUPFROMにNothingが入る
                    groupFrom = dsCache.CACHE_AVAIL.Rows(countBefore)("GROUP")
                    Dim coOpAvailFromGroupFrom As String = dsCache.CACHE_AVAIL.Rows(countBefore)("SALES_AIR_COMPANY_CD")
                    Dim coOpAvailFromGroupNo As Integer = dsCache.CACHE_AVAIL.Rows(countBefore)("FLIGHT_NUM")
                    'ADD20180724 検索対象外カリを拾う
                    For j = 0 To dtSeg.Rows.Count - 1
                        Dim coOpSegCarrier As String = dtSeg.Rows(j)("FLIGHT").ToString.Substring(0, 2)
                        Dim coOpSegFltNum As Integer = dtSeg.Rows(j)("FLIGHT").ToString.Substring(2, 4).Trim
                        Dim isMarried As Boolean = dsCache.CACHE_AVAIL.Rows(l)("MARRIAGE_SEGMENT_FLG")
                        Dim deparAirport As String = dsCache.CACHE_AVAIL.Rows(l)("DEP_AIRPORT_CD")
                        If coOpAvailFromGroupFrom.Equals(coOpSegCarrier) And coOpAvailFromGroupNo.Equals(coOpSegFltNum) Then
                            Dim cacheRows() As DataRow
                            cacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupFrom & "'")
                            For m = 0 To cacheRows.Count - 1
                                cacheRows(m)("DELETE_FLG") = False
                            Next
                        End If
                    Next
                End If
                countBefore = countBefore - 1
            Next
        End If

        ' Rows still marked after dtSeg are deleted, and kept rows get DELETE_FLG False so the
        ' later filters start from a clear mark.
        delCnt = dsCache.CACHE_AVAIL.Rows.Count - 1
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True Then
                dsCache.CACHE_AVAIL.Rows(delCnt).Delete()
            Else
                dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = False
            End If
            delCnt = delCnt - 1
        Next

        dsCache.CACHE_AVAIL.AcceptChanges()

        ' Connection checks use dtSegConnect ranges per carrier: outbound tests married segments,
        ' and return tests lone non-married segments.
        Dim cachConnect As Integer = dtSegConnect.Rows.Count
        If goingFlg Then
            If cachConnect > 0 Then
                Dim cnt As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
                ' Backward over married rows; with a loop count one below the row count, row 0
                ' falls outside it.
                For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 2
                    Dim cOpCarrier As String = dsCache.CACHE_AVAIL.Rows(cnt)("SALES_AIR_COMPANY_CD")
                    Dim cOpFltNum As Integer = dsCache.CACHE_AVAIL.Rows(cnt)("FLIGHT_NUM")
                    Dim isMrrid As Boolean = dsCache.CACHE_AVAIL.Rows(cnt)("MARRIAGE_SEGMENT_FLG")
                    If isMrrid Then
                        Dim deleteCnt As Boolean = True
                        For m = 0 To dtSegConnect.Rows.Count - 1
                            ' Inclusive range test on flight number for the matching carrier; the
                            ' first matching range ends the search.
                            If dtSegConnect.Rows(m)("CONNECT_CARRIER_CD").Equals(cOpCarrier) And dtSegConnect.Rows(m)("CONNECT_FLIGHT_FROM") <= cOpFltNum And cOpFltNum <= dtSegConnect.Rows(m)("CONNECT_FLIGHT_TO") Then
                                deleteCnt = False
                                Exit For
                            End If
                        Next
                        If deleteCnt Then
                            Dim groupChange As String
                            groupChange = dsCache.CACHE_AVAIL.Rows(cnt)("GROUP")
                            Dim DelCacheRows() As DataRow
                            DelCacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupChange & "'")
                            For m = 0 To DelCacheRows.Count - 1
                                DelCacheRows(m)("DELETE_FLG") = True
                            Next
                        End If
                    End If
                    cnt = cnt - 1
                Next
            End If
        Else
            If cachConnect > 0 Then
                Dim cnt As Integer = dsCache.CACHE_AVAIL.Rows.Count - 1
                ' All rows are visited here, with cnt moving from the last index down to 0.
                For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
                    Dim cOpCarrier As String = dsCache.CACHE_AVAIL.Rows(cnt)("SALES_AIR_COMPANY_CD")
                    Dim cOpFltNum As Integer = dsCache.CACHE_AVAIL.Rows(cnt)("FLIGHT_NUM")
                    Dim isMrrid As Boolean = dsCache.CACHE_AVAIL.Rows(cnt)("MARRIAGE_SEGMENT_FLG")
                    Dim cGroup As String = dsCache.CACHE_AVAIL.Rows(cnt)("GROUP")
                    Dim delCacheRows() As DataRow
                    delCacheRows = dsCache.CACHE_AVAIL.Select("GROUP = '" & cGroup & "'")
                    ' A group of two or more rows counts as married, so only single-segment groups
                    ' reach the range check.
                    If (delCacheRows.Length() > 1) Then isMrrid = True
                    If isMrrid = False Then '絶対カリなしの区間を消す
                        Dim deleteCnt As Boolean = True
                        For m = 0 To dtSegConnect.Rows.Count - 1
                            If dtSegConnect.Rows(m)("CONNECT_CARRIER_CD").Equals(cOpCarrier) And dtSegConnect.Rows(m)("CONNECT_FLIGHT_FROM") <= cOpFltNum And cOpFltNum <= dtSegConnect.Rows(m)("CONNECT_FLIGHT_TO") Then
                                deleteCnt = False
                                Exit For
                            End If
                        Next
                        If deleteCnt Then
                            Dim groupChange As String
                            groupChange = dsCache.CACHE_AVAIL.Rows(cnt)("GROUP") 'マーケティンググループ
                            Dim delCacheRows2() As DataRow
                            delCacheRows2 = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & groupChange & "'")
                            For m = 0 To delCacheRows2.Count - 1
                                delCacheRows2(m)("DELETE_FLG") = True
                            Next
                        End If
                    End If
                    cnt = cnt - 1
                Next
            End If
        End If


        ' Segment-limit pass over group numbers 1 to x; deleted groups select no rows.
        For i = 1 To x
            Dim TimeCacheRows() As DataRow
            TimeCacheRows = dsCache.CACHE_AVAIL.Select("GROUP=" & "'" & i & "'")
            Dim groupLimt As Integer = segLimt
            ' For exactly two rows sharing carrier and flight number, the limit is set to 2
            ' whatever segLimt was. With segLimt 3, such a pair still passes because 2 rows do not
            ' exceed 2.
            If TimeCacheRows.Length = 2 Then
                If TimeCacheRows(0)("SALES_AIR_COMPANY_CD").Equals(TimeCacheRows(1)("SALES_AIR_COMPANY_CD")) And TimeCacheRows(0)("FLIGHT_NUM").Equals(TimeCacheRows(1)("FLIGHT_NUM")) Then
                    groupLimt = 2
                End If
            End If
            ' Example: segLimt 2 and a group of three segments gives 2 < 3, so all three rows are
            ' marked.
            If groupLimt < TimeCacheRows.Count Then
                For l = 0 To TimeCacheRows.Count - 1
                    TimeCacheRows(l)("DELETE_FLG") = True
                Next
            End If
        Next

        ' Final pass deletes the marked rows and commits, leaving only rows that passed every
        ' filter.
        delCnt = dsCache.CACHE_AVAIL.Rows.Count - 1
        For l = 0 To dsCache.CACHE_AVAIL.Rows.Count - 1
            If dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = True Then
                dsCache.CACHE_AVAIL.Rows(delCnt).Delete()
            Else
                dsCache.CACHE_AVAIL.Rows(delCnt)("DELETE_FLG") = False
            End If
            delCnt = delCnt - 1
        Next

        dsCache.CACHE_AVAIL.AcceptChanges()

        ' The returned table has no pending changes, and its DELETE_FLG values are all False.
        Return dsCache.CACHE_AVAIL
    End Function
End Class
End Namespace
