' Computes a subsidy discount line and a regional coupon line for a domestic reservation, writes
' both into the reservation's order table, and then adds a matching coupon entry to its option
' table. The DataSet overload of Calc reads headcount, travel dates, hotel stays and home
' prefecture from the reservation tables. It passes them to the scalar Calc first and to
' CalcCoupon second, and both start from the same ErrMsg. Each price method first removes its own
' earlier line, found through a common account-type code. It then runs eligibility checks that
' append messages and returns early when any message exists; otherwise it sums committed order
' lines, applies a rate and a per-person, per-night cap, and adds a row. When CalcCoupon reports a
' coupon, the DataSet overload rebuilds the coupon option and links the coupon order line to it
' through GOODS_SEQ.
Imports System.Data.SqlClient

Namespace util
    ''' <summary>
    ''' Declares no fields, so every result depends only on the tables and values passed to each
    ''' call.
    ''' </summary>
    Public Class GoToTravel
        ''' <summary>
        ''' Needs PAGE_03 with at least one row and a RES_ORDER_DATA table, plus RES_OPTION once a
        ''' coupon is produced. RES_ORDER_DATA and RES_OPTION inside dsRR097 are changed in place.
        ''' ErrMsg receives only the messages from the scalar Calc, because CalcCoupon takes ErrMsg
        ''' by value. Leaving dtM031_RT_APP_KBN as Nothing makes CalcCoupon refuse the coupon.
        ''' </summary>
        Public Function Calc(RT_CD As String, ByRef dsRR097 As DataSet,
                             dtM029_ACCOUNT_TYPE As DataTable, dtM035_COMMON_ACCOUNT_TYPE As DataTable,
                             dtM082_RT_WEB_PACKAGE_CITY As DataTable, ByRef ErrMsg As String, Optional dtM031_RT_APP_KBN As DataTable = Nothing) As DataTable

            ' Only the first PAGE_03 row is read here and for every later header value; a kind
            ' other than "02" ends the method at once.
            Dim OverSeas_Domestic_Flg As String = dsRR097.Tables("PAGE_03").Rows(0).Item("OVERSEAS_DOMESTIC_KBN")

            '国内旅行のみ
            If OverSeas_Domestic_Flg.Equals("02") = False Then
                ' Assigns rather than appends, so any text already in ErrMsg is replaced, and the
                ' order table is returned untouched.
                ErrMsg = "対象は国内ツアーまたは国内宿泊のみとなります"
                Return dsRR097.Tables("RES_ORDER_DATA")
            End If

            ' Region "既存処理"
            Dim DEP_CD As String = ""
            Dim ARR_CD As String = ""
            Dim PREFECTURE_CD As String = ""
            Dim STAY_NUM As String = ""
            Dim STAY_DAYS As String = ""
            Dim DEP_TIME As String = ""
            Dim CHECKOUT As String = ""

            Dim isHOTEL_ONLY As Boolean = False

            ' ARR_CD may hold several city codes separated by commas. The scalar Calc checks each
            ' of them, while the coupon option below uses only the first.
            ARR_CD = dsRR097.Tables("PAGE_03").Rows(0).Item("RECORD_CITY_CD")

            Dim NUM_ADULT As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_ADULT")
            Dim NUM_CHILD As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_CHILD")
            Dim NUM_INFANT As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_INFANT")

            ' Despite its name, STAY_NUM holds the headcount as a string, for example 2 adults + 1
            ' child + 0 infants gives "3". It is passed on as PAX_NUM.
            STAY_NUM = NUM_ADULT + NUM_CHILD + NUM_INFANT

            Dim DEP_TIME_DT As DateTime = dsRR097.Tables("PAGE_03").Rows(0).Item("DEP_TIME")
            Dim RET_TIME_DT As DateTime = dsRR097.Tables("PAGE_03").Rows(0).Item("RET_TIME")
            ' STAY_DAYS becomes the STAY_NUM argument of both price methods, so it drives the
            ' nightly cap and the seven-night rule there.
            STAY_DAYS = DateDiff(DateInterval.Day, DEP_TIME_DT, RET_TIME_DT)
            ' These strings feed only the coupon option's dates and the price methods' CHECKOUT
            ' argument. The price methods receive DEP_TIME_DT as their departure, so their date
            ' checks always use the PAGE_03 departure even when hotel rows exist.
            DEP_TIME = DEP_TIME_DT
            CHECKOUT = RET_TIME_DT


            ' When hotel rows exist, their nights replace the date difference, their first
            ' check-in replaces DEP_TIME and their last check-out replaces CHECKOUT.
            If dsRR097.Tables.Contains("RES_HOTEL") AndAlso dsRR097.Tables("RES_HOTEL").Rows.Count > 0 Then
                Dim iSTAY_DAYS As Integer = 0
                STAY_DAYS = 0

                ' Grouping on check-in, check-out and nights makes identical stays count once. For
                ' example, two rooms over the same two nights plus a later one-night stay give
                ' STAY_DAYS 3. Groups come in the order their first row appears.
                For Each g In (From row In dsRR097.Tables("RES_HOTEL")
                               Group By _CHECKIN = row("CHECKIN"), _CHECKOUT = row("CHECKOUT"), _STAY_DAYS = row("STAY_DAYS")
                               Into Group)

                    ' The counter only marks the first group. DEP_TIME therefore follows RES_HOTEL
                    ' row order rather than date order, and CHECKOUT is taken from the last group.
                    If iSTAY_DAYS = 0 Then
                        DEP_TIME = g._CHECKIN
                    End If
                    STAY_DAYS += g._STAY_DAYS
                    CHECKOUT = g._CHECKOUT
                    iSTAY_DAYS += 1
                Next
            End If

            Dim TICKET_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("TICKET_FLG")
            Dim HOTEL_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("HOTEL_FLG")
            Dim OPTION_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("OPTION_FLG")
            Dim PACKAGE_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("PACKAGE_FLG")
            ' A hotel-only booking makes both price methods total only GOODS_KBN "02" lines.
            If TICKET_FLG = False And HOTEL_FLG = True And PACKAGE_FLG = False Then
                isHOTEL_ONLY = True
            End If

            Dim aryAddress As DataRow()
            If dsRR097.Tables.Contains("M021_CLIENT_ADDRESS") Then
                ' Takes the first address with ADDRESS_KBN '01'. Without one, PREFECTURE_CD stays
                ' empty and the residence check in the scalar Calc never matches.
                aryAddress = dsRR097.Tables("M021_CLIENT_ADDRESS").Select("ADDRESS_KBN = '01'")
                If aryAddress.Length > 0 Then
                    PREFECTURE_CD = aryAddress(0).Item("PREFECTURE")
                End If
            End If

            'GoToトラベル支援金
            Dim dtGoToTravel As DataTable = Calc(RT_CD, DEP_CD, ARR_CD, PREFECTURE_CD, _
                                                dsRR097.Tables("RES_ORDER_DATA"), STAY_NUM, _
                                                STAY_DAYS, isHOTEL_ONLY, _
                                                dtM029_ACCOUNT_TYPE, dtM035_COMMON_ACCOUNT_TYPE, _
                                                dtM082_RT_WEB_PACKAGE_CITY, ErrMsg, _
                                                CHECKOUT, DEP_TIME_DT)

            'プレゼント $3,000 クーポン
            Dim isCoupon As Boolean = False
            ' Runs after the subsidy line is already in the order table, and CalcCoupon leaves
            ' that line out of its total. Because CalcCoupon starts from the ErrMsg the scalar
            ' Calc produced, a refused subsidy also stops the coupon. isCoupon becomes True only
            ' when a coupon row is added.
            dtGoToTravel.Merge(CalcCoupon(RT_CD, DEP_CD, ARR_CD, PREFECTURE_CD, _
                                                dsRR097.Tables("RES_ORDER_DATA"), STAY_NUM, _
                                                STAY_DAYS, isHOTEL_ONLY, _
                                                dtM029_ACCOUNT_TYPE, dtM035_COMMON_ACCOUNT_TYPE, _
                                                dtM082_RT_WEB_PACKAGE_CITY, ErrMsg, isCoupon, _
                                                CHECKOUT, DEP_TIME_DT, dtM031_RT_APP_KBN))

            'クーポンのGo
            If isCoupon Then
                ' The coupon's city defaults to the first ARR_CD code and is replaced below by the
                ' earliest-checking-in hotel's city.
                Dim addrsOfficeCode As String = ARR_CD
                Dim placeCode As String = ""
                Dim placeName As String = ""
                If addrsOfficeCode.Contains(",") Then
                    Dim addrsOfficeArr = addrsOfficeCode.Split(",")
                    If addrsOfficeArr.Length > 0 Then
                        addrsOfficeCode = addrsOfficeArr(0)
                    End If
                End If
                Dim aryHotel As DataRow() = New DataRow() {}
                If dsRR097.Tables.Contains("RES_HOTEL") Then
                    ' Sorting by CHECKIN picks the earliest hotel by date, unlike the stay loop
                    ' above, which follows row order.
                    aryHotel = dsRR097.Tables("RES_HOTEL").Select("", "CHECKIN ASC")
                End If
                If aryHotel.Length > 0 Then
                    addrsOfficeCode = aryHotel(0).Item("CITY_CD")
                    placeCode = aryHotel(0).Item("GOODS_CD")
                    placeName = aryHotel(0).Item("GOODS_NM")
                End If

                ' Deletes coupon options left by an earlier run. AcceptChanges then removes them
                ' for good, so the next sequence is taken from the remaining options only.
                Dim aryOption As DataRow() = dsRR097.Tables("RES_OPTION").Select("OPTION_KBN = 'CP' And GOODS_NM = '地域限定クーポン'")
                For Each aryCoupon As DataRow In aryOption
                    aryCoupon.Delete()
                Next
                dsRR097.Tables("RES_OPTION").AcceptChanges()

                Dim option_seq As Integer = 1
                ' MAX inside the filter returns the row holding the highest sequence, so highest 3
                ' gives 4, and an empty table keeps 1.
                Dim aryOpt As DataRow() = dsRR097.Tables("RES_OPTION").Select("OPTION_SEQ = MAX(OPTION_SEQ)")
                If aryOpt.Length > 0 Then
                    option_seq = aryOpt(0)("OPTION_SEQ") + 1
                End If

                '紙と電子の場合分け
                Dim couponUrl = ""
                ' couponUrl is the URL of the first provider row with APP_KBN '12' and a non-empty
                ' USER_ID. The value "1" selects the electronic-coupon wording, while any other
                ' value, or no row at all, selects the paper wording.
                If Not dtM031_RT_APP_KBN Is Nothing Then
                    Dim arySvc As DataRow() = dtM031_RT_APP_KBN.Select("APP_KBN = '12' AND USER_ID <> ''") '12はGOTOトラベル事業者ID
                    If arySvc.Length > 0 Then
                        couponUrl = arySvc(0)("URL")
                    End If
                End If

                Dim remarks As String = ""
                If couponUrl = "1" Then
                    remarks += "※電子地域共通クーポンはお申し込み代表者にまとめて付与いたします。" & vbCrLf
                    remarks += "※初泊の宿泊県と隣県のみとなります。隣県の考え方、使えるお店のリストはGo Toトラベル事務局サイトにてご確認ください。使えるお店のリストは順次公開されます。" & vbCrLf
                    remarks += "※複数の宿泊地を含む旅行の場合は、クーポン全額を最初の宿泊地の属する都道府県およびその隣接都道府県を利用エリアとする地域共通クーポンにて付与します。" & vbCrLf
                    remarks += "※電子地域共通クーポンは旅行当日（宿泊旅行は15時）からご旅行中のみご利用いただけます。旅行開始前・旅行終了後はご利用いただけません。"
                Else
                    remarks += "※地域共通クーポン（紙）はお申し込み代表者にまとめて事前に送付致します。" & vbCrLf
                    remarks += "※初泊の宿泊県と隣県のみとなります。隣県の考え方、使えるお店のリストはGo Toトラベル事務局サイトにてご確認ください。使えるお店のリストは順次公開されます。" & vbCrLf
                    remarks += "※複数の宿泊地を含む旅行の場合は、クーポン全額を最初の宿泊地の属する都道府県およびその隣接都道府県を利用エリアとする地域共通クーポンにて付与します。" & vbCrLf
                    remarks += "※地域共通クーポン（紙）は旅行当日からご旅行中のみご利用いただけます。旅行開始前・旅行終了後はご利用いただけません。" & vbCrLf
                    remarks += "※直前のご予約等の場合は、電子共通クーポン（旅行当日15時から利用可能）での対応になる場合もございますので予めご了承くださいませ。"
                End If

                ' DATE and GROUP_TIME append " 15:00" to DEP_TIME as text. Unused date columns get
                ' "1900/01/01", and DISP_ORDER reuses the option sequence.
                Dim drOpt As DataRow = dsRR097.Tables("RES_OPTION").NewRow()
                drOpt("OPTION_SEQ") = option_seq
                drOpt("DATE") = DEP_TIME & " 15:00"
                drOpt("DATE_TO") = CHECKOUT
                drOpt("RES_STS") = "OK"
                drOpt("CLIENT_STS") = "OK"
                drOpt("OPTION_KBN") = "CP"
                drOpt("CITY_CD") = addrsOfficeCode
                drOpt("CITY_NM") = ""
                drOpt("SEASONALITY") = ""
                drOpt("SEASONALITY_KBN") = ""
                drOpt("GOODS_CD") = "COUPON"
                drOpt("GOODS_NM") = "地域限定クーポン"
                drOpt("PRICE_CD") = ""
                drOpt("PRICE_NM") = ""
                drOpt("ADT_NUM") = NUM_ADULT
                drOpt("CHD_NUM") = NUM_CHILD
                drOpt("INF_NUM") = NUM_INFANT
                drOpt("SENIOR_NUM") = 0
                drOpt("YOUTH_NUM") = 0
                drOpt("STAY_HOTEL_CD") = placeCode
                drOpt("STAY_HOTEL_NM") = placeName
                drOpt("STAY_HOTEL_ADDRESS") = ""
                drOpt("STAY_HOTEL_TEL_NO") = ""
                drOpt("GROUP_PLACE_CD") = placeCode
                drOpt("GROUP_PLACE_NM") = placeName
                drOpt("GROUP_PLACE_ADDRESS") = ""
                drOpt("GROUP_PLACE_TEL") = ""
                drOpt("GROUP_TIME") = DEP_TIME & " 15:00"
                drOpt("URGENT_CONTACT_CD") = ""
                drOpt("SUP_FINAL_REQUEST_DATE") = "1900/01/01"
                drOpt("SUP_FINAL_LIMIT_DATE") = "1900/01/01"
                drOpt("SUP_CD") = ""
                drOpt("SUP_NM") = ""
                drOpt("SUP_GOODS_CD") = ""
                drOpt("SUP_RES_NO") = ""
                drOpt("VENDER_KBN") = ""
                drOpt("VENDER_LOCATOR") = ""
                drOpt("JP_DEP_TIME") = DEP_TIME_DT
                drOpt("JP_DEP_FLIGHT") = ""
                drOpt("LOCAL_ARR_TIME") = "1900/01/01"
                drOpt("LOCAL_ARR_FLIGHT") = ""
                drOpt("LOCAL_DEP_TIME") = "1900/01/01"
                drOpt("LOCAL_DEP_FLIGHT") = ""
                drOpt("JP_ARR_TIME") = RET_TIME_DT
                drOpt("JP_ARR_FLIGHT") = ""
                drOpt("JP_GUIDE") = False
                drOpt("WEB_REFERENCE_NG_FLG") = False
                drOpt("MAIN_PERSON_ONLY") = False
                drOpt("BIRTH_REQUIRED") = False
                drOpt("FLIGHT_REQUIRED") = False
                drOpt("PASSPORT_REQUIRED") = False
                drOpt("FLIGHT_REQUIRED_RETURN") = False
                drOpt("REMARKS") = remarks
                drOpt("GOODS_IMAGE_URL") = "/dataupload/images/common/GotoCoupon.png"
                drOpt("DELETE_URL") = ""
                drOpt("DISP_ORDER") = option_seq
                drOpt("EDIT_TIME") = Now()
                drOpt("EDIT_RT_CD") = RT_CD
                drOpt("EDIT_EMP_CD") = "WEB"
                drOpt("COMMON_SUP_CD") = ""
                drOpt("RETURN_PLACE_CD") = placeCode
                drOpt("RETURN_PLACE_NM") = placeName
                drOpt("RETURN_PLACE_ADDRESS") = ""
                drOpt("RETURN_PLACE_TEL_NO") = ""
                drOpt("RETURN_TIME") = CHECKOUT
                dsRR097.Tables("RES_OPTION").Rows.Add(drOpt)

                '仕入科目の必要数量
                Dim address_type_cd As String = "5703"
                Dim account_type_cd As String = ""
                Dim account_type_nm As String = ""
                ' "5703" is the common code CalcCoupon uses for its row, so this finds the coupon
                ' order line. Only the first match gets GOODS_SEQ set to the new option's
                ' sequence. If the lookup fails, the filter searches for an empty account code.
                Dim aryCom As DataRow() = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = '" & address_type_cd & "'")
                If aryCom.Length > 0 Then
                    account_type_cd = aryCom(0).Item("ACCOUNT_TYPE_CD")
                End If
                Dim aryField As DataRow() = dsRR097.Tables("RES_ORDER_DATA").Select("ACCOUNT_TYPE_CD = '" & account_type_cd & "'")
                If aryField.Length > 0 Then
                    aryField(0)("GOODS_SEQ") = option_seq
                End If
            End If
            Return dtGoToTravel
        End Function


        ''' <summary>
        ''' Adds the subsidy as a negative line to dtRES_ORDER_DATA and returns that same table.
        ''' PAX_NUM is the headcount and STAY_NUM the night count. DEP_TIME must convert to a date,
        ''' because the CDate calls on it sit outside any Try. Messages are appended to ErrMsg, and
        ''' any existing text stops the calculation.
        ''' </summary>
        Public Function Calc(RT_CD As String, DEP_CD As String, ARR_CD As String, PREFECTURE_CD As String, _
                           ByRef dtRES_ORDER_DATA As DataTable, PAX_NUM As Integer, STAY_NUM As Integer, _
                           isHOTEL_ONLY As Boolean,
                           dtM029_ACCOUNT_TYPE As DataTable, dtM035_COMMON_ACCOUNT_TYPE As DataTable,
                           dtM082_RT_WEB_PACKAGE_CITY As DataTable,
                     ByRef ErrMsg As String,
                           Optional CHECKOUT As String = "",
                           Optional DEP_TIME As String = "1900/01/01") As DataTable

            ' STAY_NUM = (ご旅行日数)
            ' CHECKOUT = (ご旅行の終わり)
            ' DEP_TIME = (ご旅行の始まり)
            '   -- ( いずれも Date表記の文字列 )

            Dim UNIT_PRICE_1_NIGHT As Integer = 14000
            ' A trip with zero nights uses half the nightly unit, and the limit below then
            ' multiplies it by headcount only.
            If STAY_NUM = 0 Then
                UNIT_PRICE_1_NIGHT = 7000
            End If

            'GoToトラベル支援金の掛け率
            Const RATE As Double = 0.35


            ' Maps the common code to an account code and then to its name. A missing mapping
            ' leaves both empty.
            Dim ADDRESS_TYPE_CD As String = "5701"
            Dim ACCOUNT_TYPE_CD As String = ""
            Dim ACCOUNT_TYPE_NM As String = ""
            Dim aryCom As DataRow() = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = '" & ADDRESS_TYPE_CD & "'")
            If aryCom.Length > 0 Then
                ACCOUNT_TYPE_CD = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If
            Dim ary As DataRow() = dtM029_ACCOUNT_TYPE.Select("ACCOUNT_TYPE_CD = '" & ACCOUNT_TYPE_CD & "'")
            If ary.Length > 0 Then
                ACCOUNT_TYPE_NM = ary(0).Item("ACCOUNT_TYPE_NM")
            End If

            ' The earlier subsidy line is deleted before any check runs, so a rerun never doubles
            ' it. It stays deleted when a check later fails, and only the first matching line is
            ' removed.
            Dim ary2 As DataRow() = dtRES_ORDER_DATA.Select("ACCOUNT_TYPE_CD = '" & ACCOUNT_TYPE_CD & "'")
            If ary2.Length > 0 Then
                ary2(0).Delete()
            End If

            ' When no mapping exists, the code stays "XXXX", and the totals below compare each
            ' line against that value instead.
            Dim FLIGHT_AMT_ADT_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'ADTSW'")
            If aryCom.Length > 0 Then
                FLIGHT_AMT_ADT_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If
            Dim FLIGHT_AMT_CHD_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'CHDSW'")
            If aryCom.Length > 0 Then
                FLIGHT_AMT_CHD_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If
            Dim FLIGHT_AMT_INF_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'INFSW'")
            If aryCom.Length > 0 Then
                FLIGHT_AMT_INF_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If

            ' Commits the deletion so the deleted row leaves the table. Without this, the totals
            ' below would read fields of a deleted row, and ADO.NET throws on that.
            dtRES_ORDER_DATA.AcceptChanges()

            Const dtChangeFromDate As String = "2020/10/01"

            '東京23区貸切バスが9月末で区切りに。
            '↓復活 2020/10/01
            If CDate(DEP_TIME).ToString("yyyy/MM/dd") < dtChangeFromDate Then '2020/10/01以降は東京もOK
                ' Every city code must exist in the table and its COUNTRY_NM must not contain 東京.
                ' The first failing code adds a message naming it and ends the loop. For example,
                ' with "A,B" where B is unknown, the message names B.
                If dtM082_RT_WEB_PACKAGE_CITY IsNot Nothing Then
                    '複数になるパターン
                    For Each strcityCD As String In ARR_CD.Split(",")
                        '指定都市にフラグたっているか
                        Dim arr As DataRow() = dtM082_RT_WEB_PACKAGE_CITY.Select("CITY_CD = '" + strcityCD + "'")
                        '複数の都市で1つでもそのままだめ

                        '東京フラグが
                        If arr.Length > 0 AndAlso Not arr(0)("COUNTRY_NM").ToString.Contains("東京") Then
                        Else
                            ErrMsg += String.Format("GoToトラベル支援金対象ではありません (都市コード : {0})" & vbCrLf,
                                                           strcityCD)
                            Exit For
                        End If
                    Next
                End If
                '居住地が東京はだめ。
                If PREFECTURE_CD.Equals("13") Then
                    ErrMsg += "GoToトラベル支援金対象ではありません (居住地 : 東京都)" & vbCrLf
                End If
            End If

            ' A check-out later than the cutoff adds a message, and text that is not a date is
            ' caught and reported instead of thrown.
            If CHECKOUT.Equals("") = False Then
                Try
                    'Updated for LorsarixRR
                    If CDate(CHECKOUT).ToString("yyyy/MM/dd") > "2021/02/01" Then
                        ErrMsg += "GoToトラベル支援金対象ではありません (チェックアウト日は2/1までが対象)" & vbCrLf
                    End If
                Catch ex As Exception
                    'Updated for LorsarixRR
                    ErrMsg += "パラメータ異常 (チェックアウト日の指定に誤りがあります. " & CHECKOUT & ")" & vbCrLf
                End Try
            End If

            'Add for LorsarixRR
            Dim dep_yyyyMMdd As String = CDate(DEP_TIME).ToString("yyyy/MM/dd")
            ' A CHECKOUT that is empty or not a date leaves checkout_yyyyMMdd empty, so only the
            ' departure date is checked against the window.
            Dim checkout_yyyyMMdd As String = If(IsDate(CHECKOUT), CDate(CHECKOUT).ToString("yyyy/MM/dd"), "")
            ' Both window bounds are inclusive, so a departure or check-out on either end date is
            ' refused.
            If ("2020/12/28" <= dep_yyyyMMdd AndAlso dep_yyyyMMdd <= "2021/01/11") _
                    Or ("2020/12/28" <= checkout_yyyyMMdd AndAlso checkout_yyyyMMdd <= "2021/01/11") Then
                ErrMsg += String.Format("2020/12/28～2021/1/11 までは対象期間外です (12/14 発表)")
            End If

            ' Any message, including one already present when the method was called, returns the
            ' table with the old line removed and no new line.
            If ErrMsg.Equals("") = False Then
                Return dtRES_ORDER_DATA
            End If


            Dim TOTAL_OF_LAND_ARRANGEMENT As Integer = 0

            ' Both branches sum only COMMIT_FLG lines whose account code is not one of the three
            ' flight-fare codes, and the hotel-only branch further keeps only GOODS_KBN "02". Each
            ' line contributes AMOUNT × (unit × currency rate + unit × tax% / 100), rounded half
            ' away from zero. For example, 2 × (10000 × 1 + 10000 × 10 / 100) = 22000.
            If isHOTEL_ONLY Then
                'ホテルのみの場合
                'ホテルフラグが立っている場合
                TOTAL_OF_LAND_ARRANGEMENT = (From row In dtRES_ORDER_DATA
                                            Where row("COMMIT_FLG") = True And row("GOODS_KBN") = "02" _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_ADT_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_CHD_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_INF_CODE) _
                                           .Sum(Function(row) Math.Round(CDec(row("AMOUNT") * (
                                              (row("SALES_UNIT") * row("SALES_CURR_RATE")) + ((row("SALES_UNIT") * row("SALES_TAX_RATE")) / 100)
                                                                    )), MidpointRounding.AwayFromZero))
            Else
                '上記条件以外
                TOTAL_OF_LAND_ARRANGEMENT = (From row In dtRES_ORDER_DATA
                                            Where row("COMMIT_FLG") = True _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_ADT_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_CHD_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_INF_CODE) _
                                           .Sum(Function(row) Math.Round(CDec(row("AMOUNT") * (
                                              (row("SALES_UNIT") * row("SALES_CURR_RATE")) + ((row("SALES_UNIT") * row("SALES_TAX_RATE")) / 100)
                                                                    )), MidpointRounding.AwayFromZero))
            End If

            ' Trips over seven nights are prorated to seven before the rate is applied. For
            ' example, a total of 100000 over 10 nights becomes 70000, giving a coefficient of
            ' 24500 and a night count of 7.
            Dim COEFFICIENT As Decimal = TOTAL_OF_LAND_ARRANGEMENT * RATE
            If STAY_NUM > 7 Then
                TOTAL_OF_LAND_ARRANGEMENT = (TOTAL_OF_LAND_ARRANGEMENT / STAY_NUM) * 7
                COEFFICIENT = (TOTAL_OF_LAND_ARRANGEMENT) * RATE
                STAY_NUM = 7
            End If

            Dim MONEY_AMT As Decimal = 0
            ' The cap is the nightly unit × headcount × nights. For example, 2 people for 1 night
            ' with a 100000 total give a coefficient of 35000 against a limit of 28000, so
            ' MONEY_AMT is 28000.
            Dim LIMIT As Integer = UNIT_PRICE_1_NIGHT * PAX_NUM * STAY_NUM
            If STAY_NUM > 0 Then
                LIMIT = UNIT_PRICE_1_NIGHT * PAX_NUM * STAY_NUM '6022 ナイト数に関係なく設定　-　PAX
            Else
                LIMIT = UNIT_PRICE_1_NIGHT * PAX_NUM
            End If
            If COEFFICIENT > LIMIT Then
                MONEY_AMT = LIMIT
            Else
                MONEY_AMT = COEFFICIENT
            End If

            Dim UNIT_PRICE As Integer = 0
            ' The amount is split per person. "RT19" floors to the yen, and every other RT_CD
            ' floors to hundreds, so 10000 for 3 people gives 3333 for "RT19" and 3300 otherwise.
            ' PAX_NUM must be positive, because dividing by zero raises an exception here.
            Select Case RT_CD
                Case "RT19"
                    UNIT_PRICE = Math.Floor(MONEY_AMT / PAX_NUM)

                Case Else
                    UNIT_PRICE = Math.Floor((MONEY_AMT / PAX_NUM) / 100) * 100

            End Select

            ' Negated so that the line reduces the order total.
            UNIT_PRICE = UNIT_PRICE * -1

            ' The first line with this code was deleted above, so this branch finds only a further
            ' line with the same code. That line is set to quantity 1 and its subtotals are
            ' recomputed from its own unit prices.
            Dim aryRES_ORDER_DATA As DataRow() = dtRES_ORDER_DATA.Select("ACCOUNT_TYPE_CD = '" & ACCOUNT_TYPE_CD & "'")
            If aryRES_ORDER_DATA.Length > 0 Then
                aryRES_ORDER_DATA(0)("AMOUNT") = 1
                aryRES_ORDER_DATA(0)("SALES_SUB_TOTAL") = aryRES_ORDER_DATA(0)("SALES_UNIT") * aryRES_ORDER_DATA(0)("AMOUNT")
                aryRES_ORDER_DATA(0)("SUP_SUB_TOTAL") = aryRES_ORDER_DATA(0)("SUP_UNIT") * aryRES_ORDER_DATA(0)("AMOUNT")
            Else
                Dim DISP_ORDER As Integer = 1
                ' Places the new line after the highest existing DISP_ORDER, or at 1 when the
                ' table is empty.
                Dim aryTemp As DataRow() = dtRES_ORDER_DATA.Select("", "DISP_ORDER DESC")
                If aryTemp.Length > 0 Then
                    DISP_ORDER = aryTemp(0)("DISP_ORDER") + 1
                End If

                ' The line is committed, with quantity equal to headcount and the negative
                ' per-person unit on both the sales and the supplier side. For example, 2 people
                ' at −14000 give subtotals of −28000.
                Dim dr As DataRow = dtRES_ORDER_DATA.NewRow
                dr("SEQ") = 0
                dr("GOODS_KBN") = "99"
                dr("GOODS_SEQ") = 1
                dr("COMMIT_FLG") = True
                dr("ACCOUNT_TYPE_CD") = ACCOUNT_TYPE_CD
                dr("ACCOUNT_TYPE_NM") = ACCOUNT_TYPE_NM
                dr("AMOUNT") = PAX_NUM
                dr("SALES_CURR_CD") = "JPY"
                dr("SALES_CURR_RATE") = 1.0
                dr("SALES_UNIT") = UNIT_PRICE
                dr("SALES_TAX_RATE") = 0
                dr("SUP_CURR_CD") = "JPY"
                dr("SUP_CURR_RATE") = 1.0
                dr("SUP_UNIT") = UNIT_PRICE
                dr("SUP_TAX_RATE") = 0
                dr("SUP_CD") = RT_CD
                dr("DISP_ORDER") = DISP_ORDER
                dr("DISP_FLG") = True
                dr("REMARKS") = ""
                dr("SALES_SUB_TOTAL") = UNIT_PRICE * PAX_NUM
                dr("SUP_SUB_TOTAL") = UNIT_PRICE * PAX_NUM
                'ここから新WEB用

                Try
                    ' These columns may be absent from the table; assigning a missing column
                    ' throws, and the error is swallowed. A failure here skips the rest of this
                    ' block, which is why the later columns each sit in their own Try.
                    dr("USER_REMARKS") = ""
                    dr("SALES_UNIT_ORIGINAL") = dr("SALES_UNIT")
                    dr("SALES_RATE_PRICE_KBN") = "01"       '掛率使用しない
                    dr("SALES_RATE_PRICE") = 0
                    dr("SUP_UNIT_ORIGINAL") = dr("SALES_UNIT")
                    dr("SUP_RATE_PRICE_KBN") = "01"       '掛率使用しない
                    dr("SUP_RATE_PRICE") = 0
                Catch ex As Exception
                End Try
                '>>2020/03/18　Web連携時の一括請求禁止対応
                Try : dr("COMBINED_INVOICE_NO") = ""
                Catch ex As Exception
                End Try
                '<<2020/03/18　Web連携時の一括請求禁止対応

                '>>2020/03/23　同行者同士の関連付け
                Try : dr("PAX_SEQ") = ""
                Catch ex As Exception
                End Try
                '<<2020/03/23　同行者同士の関連付け

                '>>2020/05/01　集客ランディングページ対応
                Try : dr("AUTO_CAL_FLG") = True
                Catch ex As Exception
                End Try
                '<<2020/05/01　集客ランディングページ対応

                dtRES_ORDER_DATA.Rows.Add(dr)
            End If

            ' Returns the same table object that was passed in and changed in place.
            Return dtRES_ORDER_DATA

        End Function

        ''' <summary>
        ''' Follows the same steps as the scalar Calc, with a 15% rate, nightly caps of 6000 and
        ''' 3000, its own account code and extra checks. The coupon row it adds is left uncommitted.
        ''' ErrMsg is taken by value, so messages added here stay local, and isCoupon is set only
        ''' when a row is added.
        ''' </summary>
        Public Function CalcCoupon(RT_CD As String, DEP_CD As String, ARR_CD As String, PREFECTURE_CD As String, _
                           ByRef dtRES_ORDER_DATA As DataTable, PAX_NUM As Integer, STAY_NUM As Integer, _
                           isHOTEL_ONLY As Boolean, _
                           dtM029_ACCOUNT_TYPE As DataTable, dtM035_COMMON_ACCOUNT_TYPE As DataTable, _
                           dtM082_RT_WEB_PACKAGE_CITY As DataTable, ErrMsg As String, ByRef isCoupon As Boolean,
                           Optional CHECKOUT As String = "",
                           Optional DEP_TIME As String = "1900/01/01",
                           Optional dtM031_RT_APP_KBN As DataTable = Nothing) As DataTable

            ' STAY_NUM = (ご旅行日数)
            ' CHECKOUT = (ご旅行の終わり)
            ' DEP_TIME = (ご旅行の始まり)
            '   -- ( いずれも Date表記の文字列 )

            Dim UNIT_PRICE_1_NIGHT As Integer = 6000
            If STAY_NUM = 0 Then
                UNIT_PRICE_1_NIGHT = 3000
            End If

            'プレゼント $3,000クーポン の掛け率
            Const RATE As Double = 0.15


            Dim ADDRESS_TYPE_CD As String = "5703"
            Dim ACCOUNT_TYPE_CD As String = ""
            Dim ACCOUNT_TYPE_NM As String = ""
            Dim aryCom As DataRow() = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = '" & ADDRESS_TYPE_CD & "'")
            If aryCom.Length > 0 Then
                ACCOUNT_TYPE_CD = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If
            Dim ary As DataRow() = dtM029_ACCOUNT_TYPE.Select("ACCOUNT_TYPE_CD = '" & ACCOUNT_TYPE_CD & "'")
            If ary.Length > 0 Then
                ACCOUNT_TYPE_NM = ary(0).Item("ACCOUNT_TYPE_NM")
            End If

            Dim ary2 As DataRow() = dtRES_ORDER_DATA.Select("ACCOUNT_TYPE_CD = '" & ACCOUNT_TYPE_CD & "'")
            If ary2.Length > 0 Then
                ary2(0).Delete()
            End If

            dtRES_ORDER_DATA.AcceptChanges()

            Dim FLIGHT_AMT_ADT_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'ADTSW'")
            If aryCom.Length > 0 Then
                FLIGHT_AMT_ADT_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If
            Dim FLIGHT_AMT_CHD_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'CHDSW'")
            If aryCom.Length > 0 Then
                FLIGHT_AMT_CHD_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If
            Dim FLIGHT_AMT_INF_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'INFSW'")
            If aryCom.Length > 0 Then
                FLIGHT_AMT_INF_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If


            ' "5701" is the code the scalar Calc uses for its subsidy line. Excluding it keeps the
            ' coupon based on the price before the subsidy.
            Dim COUPON_CODE As String = "XXXX"
            aryCom = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = '5701'")
            If aryCom.Length > 0 Then
                COUPON_CODE = aryCom(0).Item("ACCOUNT_TYPE_CD")
            End If


            ' Compares the local current time as fixed-width "yyyy/MM/dd HH:mm" text, so bookings
            ' made before the cutoff are refused.
            If Now().ToString("yyyy/MM/dd HH:mm") < "2020/10/01 10:00" Then
                '10/1朝から
                ErrMsg += "GoToクーポン支援金対象ではありません (2020/10/01 10:00以降予約分から対象)" & vbCrLf
            End If

            'クーポンの制限について確認が取れていないので、GoTo事業の仮対応
            If CHECKOUT.Equals("") = False Then
                Try
                    'Updated for LorsarixRR
                    If CDate(CHECKOUT).ToString("yyyy/MM/dd") > "2021/02/01" Then
                        ErrMsg += "GoToトラベル支援金対象ではありません (チェックアウト日は2/1までが対象)" & vbCrLf
                    End If
                Catch ex As Exception
                    'Updated for LorsarixRR
                    ErrMsg += "パラメータ異常 (チェックアウト日の指定に誤りがあります. " & CHECKOUT & ")" & vbCrLf
                End Try
            End If

            ' A provider row with APP_KBN '12' and a non-empty USER_ID is required, and a missing
            ' table or a missing row each add a message.
            If dtM031_RT_APP_KBN Is Nothing Then
                ErrMsg += "事業者IDが不明です" & vbCrLf
            Else
                Dim ary12 As DataRow() = dtM031_RT_APP_KBN.Select("APP_KBN = '12' AND USER_ID <> ''") '12はGOTOトラベル事業者ID
                If ary12.Length > 0 Then
                Else
                    ErrMsg += "事業者IDが未登録です" & vbCrLf
                End If
            End If


            'Add for LorsarixRR
            Dim dep_yyyyMMdd As String = CDate(DEP_TIME).ToString("yyyy/MM/dd")
            Dim checkout_yyyyMMdd As String = If(IsDate(CHECKOUT), CDate(CHECKOUT).ToString("yyyy/MM/dd"), "")
            If ("2020/12/28" <= dep_yyyyMMdd AndAlso dep_yyyyMMdd <= "2021/01/11") _
                    Or ("2020/12/28" <= checkout_yyyyMMdd AndAlso checkout_yyyyMMdd <= "2021/01/11") Then
                ErrMsg += String.Format("2020/12/28～2021/1/11 までは対象期間外です (12/14 発表)")
            End If

            ' Messages inherited from the caller count here too, so a refused subsidy also yields
            ' no coupon.
            If ErrMsg.Equals("") = False Then
                Return dtRES_ORDER_DATA
            End If


            Dim TOTAL_OF_LAND_ARRANGEMENT As Integer = 0

            If isHOTEL_ONLY Then
                'ホテルのみの場合
                'ホテルフラグが立っている場合
                TOTAL_OF_LAND_ARRANGEMENT = (From row In dtRES_ORDER_DATA
                                            Where row("COMMIT_FLG") = True And row("GOODS_KBN") = "02" _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_ADT_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_CHD_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_INF_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> COUPON_CODE) _
                                           .Sum(Function(row) Math.Round(CDec(row("AMOUNT") * (
                                              (row("SALES_UNIT") * row("SALES_CURR_RATE")) + ((row("SALES_UNIT") * row("SALES_TAX_RATE")) / 100)
                                                                    )), MidpointRounding.AwayFromZero))
            Else
                '上記条件以外
                TOTAL_OF_LAND_ARRANGEMENT = (From row In dtRES_ORDER_DATA
                                            Where row("COMMIT_FLG") = True _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_ADT_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_CHD_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> FLIGHT_AMT_INF_CODE _
                                                And row("ACCOUNT_TYPE_CD") <> COUPON_CODE) _
                                           .Sum(Function(row) Math.Round(CDec(row("AMOUNT") * (
                                              (row("SALES_UNIT") * row("SALES_CURR_RATE")) + ((row("SALES_UNIT") * row("SALES_TAX_RATE")) / 100)
                                                                    )), MidpointRounding.AwayFromZero))
            End If


            ' Uses the same seven-night proration as the scalar Calc. For example, 100000 over 10
            ' nights becomes 70000, giving 10500.
            Dim COEFFICIENT As Decimal = TOTAL_OF_LAND_ARRANGEMENT * RATE
            '6012 御旅行期間が7泊以上の場合には、ご旅行日数を7日として試算いたします
            If STAY_NUM > 7 Then
                TOTAL_OF_LAND_ARRANGEMENT = (TOTAL_OF_LAND_ARRANGEMENT / STAY_NUM) * 7
                COEFFICIENT = (TOTAL_OF_LAND_ARRANGEMENT) * RATE
                STAY_NUM = 7
            End If

            Dim MONEY_AMT As Decimal = 0
            Dim LIMIT As Integer = UNIT_PRICE_1_NIGHT * PAX_NUM * STAY_NUM
            If STAY_NUM > 0 Then
                LIMIT = UNIT_PRICE_1_NIGHT * PAX_NUM * STAY_NUM '6022 ナイト数に関係なく設定　-　PAX
            Else
                LIMIT = UNIT_PRICE_1_NIGHT * PAX_NUM
            End If
            If COEFFICIENT > LIMIT Then
                MONEY_AMT = LIMIT
            Else
                MONEY_AMT = COEFFICIENT
            End If

            '500円単位丸め
            MONEY_AMT = RoundInt(MONEY_AMT, 3)


            ' RoundInt with 3 rounded the amount to the nearest thousand, so 12400 becomes 12000
            ' and 4500 becomes 5000. A result of 0, such as from 400, adds no row and leaves
            ' isCoupon unchanged.
            If MONEY_AMT > 0 Then

                Dim DISP_ORDER As Integer = 1
                Dim aryTemp As DataRow() = dtRES_ORDER_DATA.Select("", "DISP_ORDER DESC")
                If aryTemp.Length > 0 Then
                    DISP_ORDER = aryTemp(0)("DISP_ORDER") + 1
                End If

                ' The row is one unit at a positive amount, with COMMIT_FLG False and DISP_FLG
                ' False. Being uncommitted keeps it out of both methods' totals on later runs.
                Dim dr As DataRow = dtRES_ORDER_DATA.NewRow
                dr("SEQ") = 0
                dr("GOODS_KBN") = "05"
                dr("GOODS_SEQ") = 1
                dr("COMMIT_FLG") = False

                dr("ACCOUNT_TYPE_CD") = ACCOUNT_TYPE_CD
                dr("ACCOUNT_TYPE_NM") = ACCOUNT_TYPE_NM

                dr("AMOUNT") = 1
                dr("SALES_CURR_CD") = "JPY"
                dr("SALES_CURR_RATE") = 1.0
                dr("SALES_UNIT") = MONEY_AMT
                dr("SALES_TAX_RATE") = 0
                dr("SUP_CURR_CD") = "JPY"
                dr("SUP_CURR_RATE") = 1.0
                dr("SUP_UNIT") = MONEY_AMT
                dr("SUP_TAX_RATE") = 0
                dr("SUP_CD") = RT_CD

                dr("DISP_ORDER") = DISP_ORDER
                dr("DISP_FLG") = False

                dr("REMARKS") = ""

                dr("SALES_SUB_TOTAL") = MONEY_AMT
                dr("SUP_SUB_TOTAL") = MONEY_AMT

                'ここから新WEB用

                Try
                    dr("USER_REMARKS") = ""
                    dr("SALES_UNIT_ORIGINAL") = dr("SALES_UNIT")
                    dr("SALES_RATE_PRICE_KBN") = "01"       '掛率使用しない
                    dr("SALES_RATE_PRICE") = 0
                    dr("SUP_UNIT_ORIGINAL") = dr("SALES_UNIT")
                    dr("SUP_RATE_PRICE_KBN") = "01"       '掛率使用しない
                    dr("SUP_RATE_PRICE") = 0
                Catch ex As Exception
                End Try
                '>>2020/03/18　Web連携時の一括請求禁止対応
                Try : dr("COMBINED_INVOICE_NO") = ""
                Catch ex As Exception
                End Try
                '<<2020/03/18　Web連携時の一括請求禁止対応

                '>>2020/03/23　同行者同士の関連付け
                Try : dr("PAX_SEQ") = ""
                Catch ex As Exception
                End Try
                '<<2020/03/23　同行者同士の関連付け

                '>>2020/05/01　集客ランディングページ対応
                Try : dr("AUTO_CAL_FLG") = False
                Catch ex As Exception
                End Try
                '<<2020/05/01　集客ランディングページ対応

                dtRES_ORDER_DATA.Rows.Add(dr)

                ' Tells the DataSet overload to build the matching coupon option and link it to
                ' this line.
                isCoupon = True
            End If

            Return dtRES_ORDER_DATA

        End Function

        ''' <summary>
        ''' Rounds n to the nearest multiple of 10^d, halves away from zero. For example, 12345 with
        ''' d 3 gives 12000, and −1500 gives −2000. A Decimal argument is converted to Integer
        ''' before the division.
        ''' </summary>
        Public Function RoundInt(ByVal n As Integer, ByVal d As Integer) As Integer
            Dim f As Double = Math.Pow(10, d)
            Return CInt(Math.Round(n / f, 0, MidpointRounding.AwayFromZero) * f)
        End Function
    End Class

End Namespace
