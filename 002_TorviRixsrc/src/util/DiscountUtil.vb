' Computes a reservation's discount lines from goods-class definition rows and writes them into
' the order-data table, plus a CP option row in RES_OPTION for discount kinds "03" and "04". Two
' thin Calc overloads collect the passenger count, nights, dates, hotel-only flag and client
' prefecture, one from flat arguments and one from the PAGE_03, RES_HOTEL and M021_CLIENT_ADDRESS
' tables of a DataSet, and both hand off to the overload with the long argument list. That
' overload groups the definitions by CLASS_CD and walks every stay night, taking for each night
' the highest PRIORITY_RANK row that passes all checks. It then sums those nights' discounts,
' rounds and signs the sum, and updates or inserts the order row. Tables passed in are changed in
' place: the definition table may be filtered, PAGE_04 ages are filled from birth dates, and
' ErrMsg gathers rejection messages that are cleared once any class has been walked.
Namespace util
Public Class DiscountUtil
    ''' <summary>
    ''' One helper instance serves every call on this object, both for the numeric and DBNull reads
    ''' of PAGE_04 and for rounding the discount sums.
    ''' </summary>
    Dim SetValue As New SetValue

    ''' <summary>
    ''' Flat-argument entry point. It sums the passengers and treats goods kind "02" as hotel-only,
    ''' then delegates with a new DataSet holding an empty PAGE_03, PAGE_04 and a copy of
    ''' RES_ORDER_DATA, and returns that DataSet with the discount lines added.
    ''' </summary>
    Public Function Calc(RT_CD As String, SEASONALITY As String, SEASONALITY_KBN As String, GOODS_CD As String, GOODS_KBN As String, RES_DATE As String, RES_TIME As String, DEP_DATE As String, DEP_TIME As String, RET_DATE As String, NUM_ADULT As Integer, NUM_CHILD As Integer, NUM_INFANT As Integer, CLIENT_PREFECTURE_CD As String, COUPON_CD As String, MEMBER_CD As String, dtPAGE_04 As DataTable, dtRES_ORDER_DATA As DataTable, ARR_CD As String, dtGOODS_CLASS_DEFINITION As DataTable, dtM035_COMMON_ACCOUNT_TYPE As DataTable, ByRef ErrMsg As String) As DataSet
        Dim PAX_NUM = NUM_ADULT + NUM_CHILD + NUM_INFANT
        ' DateDiff by day counts calendar-date boundaries, so a return on the day after departure
        ' gives 1 and a same-day return gives 0, which the worker overload later raises to one
        ' night; both strings must parse with CDate.
        Dim STAY_DAYS As Integer = DateDiff(DateInterval.Day, CDate(DEP_DATE), CDate(RET_DATE))

        Dim IsHotelOnly As Boolean = False
        If GOODS_KBN.Equals("02") Then
            IsHotelOnly = True
        End If

        Dim dsRR097 = New DataSet
        ' PAGE_03 is left without rows, so the worker's class filter, which needs a PAGE_03 row,
        ' is skipped on this path.
        dsRR097.Tables.Add("PAGE_03")
        ' PAGE_04 is added only when given; without it the worker counts every passenger as
        ' eligible instead of checking age and sex.
        If dtPAGE_04 IsNot Nothing Then dsRR097.Tables.Add("PAGE_04").Merge(dtPAGE_04)
        ' The worker writes into this table inside the new DataSet. DEP_TIME, not DEP_DATE, is
        ' handed on as the day the nights are counted from, and RET_DATE becomes the checkout
        ' written to option rows.
        dsRR097.Tables.Add("RES_ORDER_DATA").Merge(dtRES_ORDER_DATA)
        '処理(ホテル宿泊情報を集計してから計算するように修正したものを呼び出す)
        Calc(RT_CD, ARR_CD, CLIENT_PREFECTURE_CD, dsRR097.Tables("RES_ORDER_DATA"), PAX_NUM, STAY_DAYS, IsHotelOnly, dtM035_COMMON_ACCOUNT_TYPE, ErrMsg, RET_DATE, DEP_TIME, dtGOODS_CLASS_DEFINITION, RES_DATE, RES_TIME, COUPON_CD, MEMBER_CD, dsRR097)
        Return dsRR097
    End Function

    ''' <summary>
    ''' Reads the trip from the first PAGE_03 row, which must exist and hold non-null values in
    ''' every column read here, derives nights and dates, lets RES_HOTEL override them, and returns
    ''' the order table as filled by the worker overload. The DataSet is passed on whole, so
    ''' RES_OPTION, PAGE_04 and the definition table can all be changed by the call.
    ''' </summary>
    Public Function Calc(RT_CD As String, ByRef dsRR097 As DataSet, dtM035_COMMON_ACCOUNT_TYPE As DataTable, dtGOODS_CLASS_DEFINITION As DataTable, ByRef ErrMsg As String, COUPON_CD As String, MEMBER_CD As String) As DataTable
        Dim CHECKOUT As String = ""
        Dim ARR_CD As String = ""
        Dim PREFECTURE_CD As String = ""
        Dim PAX_NUM As String = ""
        Dim STAY_NUM As String = ""
        Dim DEP_DATE As String = ""
        Dim RET_TIME As String = ""
        Dim IsHotelOnly As Boolean = False

        ' ARR_CD may be a comma-separated list; when the worker picks a city for an option row,
        ' only its first entry is used.
        ARR_CD = dsRR097.Tables("PAGE_03").Rows(0).Item("RECORD_CITY_CD")
        Dim NUM_ADULT As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_ADULT")
        Dim NUM_CHILD As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_CHILD")
        Dim NUM_INFANT As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_INFANT")

        PAX_NUM = NUM_ADULT + NUM_CHILD + NUM_INFANT

        ' One RES_TIME value yields both the reservation date as yyyy/MM/dd and the time as HHmm,
        ' the two forms the worker compares against RES_FROM/RES_TO and RES_TIME_FROM/RES_TIME_TO.
        Dim RES_TIME = CDate(dsRR097.Tables("PAGE_03").Rows(0).Item("RES_TIME"))
        Dim RES_DATE = RES_TIME.ToString("yyyy/MM/dd")
        Dim RES_TIME_HHMM = RES_TIME.ToString("HHmm")
        Dim DEP_TIME_DateTime = CDate(dsRR097.Tables("PAGE_03").Rows(0).Item("DEP_TIME"))
        Dim RET_TIME_DateTime = CDate(dsRR097.Tables("PAGE_03").Rows(0).Item("RET_TIME"))
        ' By default, nights are the calendar-day difference between departure and return, so
        ' DEP_TIME on one day and RET_TIME three days later give 3.
        STAY_NUM = DateDiff(DateInterval.Day, DEP_TIME_DateTime, RET_TIME_DateTime)

        ' These values stand when RES_HOTEL is missing or empty. RET_TIME is passed on as the
        ' checkout, while the call below passes DEP_TIME_DateTime, not DEP_DATE, as the departure.
        DEP_DATE = DEP_TIME_DateTime
        RET_TIME = RET_TIME_DateTime

        'ホテル選択したホテルをDistinctしつつ滞在日数を集計する対応 TFS76658
        If dsRR097.Tables.Contains("RES_HOTEL") AndAlso
                dsRR097.Tables("RES_HOTEL").Rows.Count > 0 Then
            STAY_NUM = 0
            ' Grouping on CHECKIN, CHECKOUT and STAY_DAYS collapses identical hotel rows, so two
            ' rows for the same dates with STAY_DAYS 2 add 2 nights rather than 4. Groups come out
            ' in the order their first row appears in the table, so DEP_DATE takes the first
            ' group's CHECKIN and RET_TIME the last group's CHECKOUT in table order, not the
            ' earliest and latest dates.
            Dim groupByHotels = From row In dsRR097.Tables("RES_HOTEL").AsEnumerable Group row By _CHECKIN = row.Item("CHECKIN"), _CHECKOUT = row.Item("CHECKOUT"), _STAY_DAYS = row.Item("STAY_DAYS") Into Group
            Dim i = 0
            For Each Hotels In groupByHotels
                If i = 0 Then
                    DEP_DATE = Hotels._CHECKIN
                End If
                STAY_NUM += Hotels._STAY_DAYS
                RET_TIME = Hotels._CHECKOUT
                i += 1
            Next
        End If

        'ホテルのみフラグ
        Dim TICKET_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("TICKET_FLG")
        Dim HOTEL_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("HOTEL_FLG")
        Dim OPTION_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("OPTION_FLG")
        Dim PACKAGE_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("PACKAGE_FLG")

        ' Hotel-only means a hotel is booked with neither the ticket flag nor the package flag;
        ' OPTION_FLG plays no part. In the worker this limits the priced lines to GOODS_KBN "02".
        If TICKET_FLG = False And HOTEL_FLG = True And PACKAGE_FLG = False Then
            IsHotelOnly = True
        End If

        '居住エリア情報取得
        If dsRR097.Tables.Contains("M021_CLIENT_ADDRESS") Then
            ' Only addresses of kind '01' are considered, and the first match supplies the
            ' prefecture. With no table or no match, PREFECTURE_CD stays empty and the worker
            ' skips its residence-area check.
            Dim drM021s = dsRR097.Tables("M021_CLIENT_ADDRESS").Select("ADDRESS_KBN = '01'")
            If drM021s.Length > 0 Then
                PREFECTURE_CD = drM021s(0).Item("PREFECTURE")
            End If
        End If

        ' PAX_NUM and STAY_NUM are held as strings here and converted back to Integer by this
        ' call.
        Dim dtRR097_RES_ORDER_DATA = Calc(RT_CD, ARR_CD, PREFECTURE_CD, dsRR097.Tables("RES_ORDER_DATA"), PAX_NUM, STAY_NUM, IsHotelOnly, dtM035_COMMON_ACCOUNT_TYPE, ErrMsg, RET_TIME, DEP_TIME_DateTime, dtGOODS_CLASS_DEFINITION, RES_DATE, RES_TIME_HHMM, COUPON_CD, MEMBER_CD, dsRR097)
        Return dtRR097_RES_ORDER_DATA
    End Function

    ''' <summary>
    ''' Returns the same dtRES_ORDER_DATA it was given, changed in place, or untouched when no
    ''' definition row has a DISCOUNT_KBN. dsRR097 is optional: with Nothing, the class filter, the
    ''' PAGE_04 passenger checks and every RES_OPTION step are skipped. RES_DATE must parse with
    ''' CDate, and RES_TIME should be HHmm, since the time check compares strings.
    ''' </summary>
    Public Function Calc(RT_CD As String, ARR_CD As String, PREFECTURE_CD As String, ByRef dtRES_ORDER_DATA As DataTable, PAX_NUM As Integer, STAY_NUM As Integer, isHOTEL_ONLY As Boolean, dtM035_COMMON_ACCOUNT_TYPE As DataTable, ByRef ErrMsg As String, CHECKOUT As String, DEP_TIME As String, dtGOODS_CLASS_DEFINITION As DataTable, RES_DATE As String, RES_TIME As String, COUPON_CD As String, MEMBER_CD As String, Optional ByRef dsRR097 As DataSet = Nothing) As DataTable
        'カテゴリ削除
        If Not dsRR097 Is Nothing AndAlso dsRR097.Tables("PAGE_03").Rows.Count > 0 Then
            Dim TICKET_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("TICKET_FLG")
            Dim HOTEL_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("HOTEL_FLG")
            Dim PACKAGE_FLG As Boolean = dsRR097.Tables("PAGE_03").Rows(0).Item("PACKAGE_FLG")
            'ホテル付帯のチケット単品利用の時はホテル付帯のみ表示
            If PACKAGE_FLG = False And HOTEL_FLG = True Then
                ' The filter applies only to hotel bookings without a package. With a ticket as
                ' well, classes whose CLASS_CD contains SHIEN_HTL are dropped, otherwise those
                ' containing SHIEN_DP. ToTable copies the kept rows before Clear empties the
                ' caller's table and Merge writes them back, so the caller sees the filtered
                ' definitions after this call.
                Dim view = New DataView(dtGOODS_CLASS_DEFINITION)
                Dim DeletedGoodsClass As New DataTable
                If TICKET_FLG = True Then
                    view.RowFilter = "CLASS_CD NOT LIKE '%SHIEN_HTL%'"
                    DeletedGoodsClass = view.ToTable
                Else
                    view.RowFilter = "CLASS_CD NOT LIKE '%SHIEN_DP%'"
                    DeletedGoodsClass = view.ToTable
                End If

                dtGOODS_CLASS_DEFINITION.Clear()
                dtGOODS_CLASS_DEFINITION.Merge(DeletedGoodsClass)
            End If
        End If

        ' This only tests whether any definition has a DISCOUNT_KBN; drDefs is reassigned per
        ' class below, so this DISP_ORDER sort plays no further part.
        Dim drDefs = dtGOODS_CLASS_DEFINITION.Select("DISCOUNT_KBN <> ''", "DISP_ORDER DESC")
        If drDefs.Length = 0 Then
            ErrMsg += "割引設定の登録がありません (テーマなし)" & vbCrLf
            Return dtRES_ORDER_DATA
        End If

        'クーポン商品追加によりここから下 5/27追加 TFS77646
        Dim dtDeleteClass = New DataTable
        ' Holds one CLASS_CD per class walked; only its row count is read, to clear ErrMsg at the
        ' end.
        dtDeleteClass.Columns.Add("CLASS_CD", GetType(String))
        Dim groupByAcctTypes_page3 = From row In dtGOODS_CLASS_DEFINITION.AsEnumerable
                                     Where row("DISCOUNT_KBN") <> "" Group row By _CLASS_CD = row.Item("CLASS_CD") Into Group
        For Each page3row In groupByAcctTypes_page3
            Dim CLASS_CD_key As String = page3row._CLASS_CD
            ' The class's rows are reselected by CLASS_CD alone, so rows of the class whose
            ' DISCOUNT_KBN is blank are still evaluated, highest PRIORITY_RANK first.
            drDefs = dtGOODS_CLASS_DEFINITION.Select("CLASS_CD = '" & CLASS_CD_key & "'", "PRIORITY_RANK DESC")

            ' Class-level settings come from the top-ranked row only, so lower-ranked rows of the
            ' same class vary just in the per-row values read inside the night loop. A DBNull in
            ' any of these columns throws on conversion.
            Dim s3GOODS_KBN As String = drDefs(0).Item("GOODS_KBN")
            Dim s3TITLE As String = drDefs(0).Item("TITLE")
            Dim s3DISP_TERM_FROM As DateTime = drDefs(0).Item("DISP_TERM_FROM")
            Dim s3DISP_TERM_TO As DateTime = drDefs(0).Item("DISP_TERM_TO")
            Dim s3DISCOUNT_KBN As String = drDefs(0).Item("DISCOUNT_KBN")
            Dim s3STAY_KBN As String = drDefs(0).Item("STAY_KBN")
            Dim s3PAX_KBN As String = drDefs(0).Item("PAX_KBN")
            Dim s3ADDRESS_COUNTRY_CD As String = drDefs(0).Item("ADDRESS_COUNTRY_CD")
            Dim s3OVERSEAS_DOMESTIC_KBN As String = drDefs(0).Item("OVERSEAS_DOMESTIC_KBN")
            Dim s3APPLY_MIN_PRICE As Integer = drDefs(0).Item("APPLY_MIN_PRICE")
            Dim s3UPPER_LIMIT_STAY As Integer = drDefs(0).Item("UPPER_LIMIT_STAY")
            Dim s3DISCOUNT_AMOUNT_ROUND_UNIT As String = drDefs(0).Item("DISCOUNT_AMOUNT_ROUND_UNIT")
            Dim s3DISCOUNT_AMOUNT_FRACTION_KBN As String = drDefs(0).Item("DISCOUNT_AMOUNT_FRACTION_KBN")
            Dim s3ACCOUNT_TYPE_CD_ADT As String = drDefs(0).Item("ACCOUNT_TYPE_CD_ADT")
            Dim s3ACCOUNT_TYPE_CD_CHD As String = drDefs(0).Item("ACCOUNT_TYPE_CD_CHD")
            Dim s3ACCOUNT_TYPE_CD_INF As String = drDefs(0).Item("ACCOUNT_TYPE_CD_INF")
            Dim s3INC_PFC As Boolean = drDefs(0).Item("INCLUDE_PFC")
            Dim s3COMMENT As String = drDefs(0).Item("DISCOUNT_COMMENT")
            Dim s3IMAGE_URL As String = drDefs(0).Item("IMAGE_URL")
            Dim s3LIVE_COUNTRY_CD_EXCLUDE As String = drDefs(0).Item("LIVE_COUNTRY_CD_EXCLUDE")
            Dim s3MEMBER_CD_KEY As String = drDefs(0).Item("MEMBER_CD")

            ' FIRST_FLG stays True until some night accepts a row. It gates the removal of the old
            ' order line, the rounded-up share and the whole-stay rate snapshot in
            ' DISCOUNT_AMOUNT_daberur_IF. DISCOUNT_AMOUNT_TOTAL sums the accepted nights, and
            ' ACCT_PAX_NUM holds the quantity from the last row evaluated under PAX_KBN "1" or
            ' "2".
            Dim FIRST_FLG = True
            Dim DISCOUNT_AMOUNT_TOTAL As Decimal = 0
            Dim ACCT_PAX_NUM As Integer = 0
            Dim DISCOUNT_AMOUNT_daberur_IF As Integer = 0
            ' A zero-night trip is walked as one night. The change holds for every later class and
            ' for the per-night divisions below, so STAY_NUM is at least 1 from here on.
            If STAY_NUM = 0 Then STAY_NUM = 1
            For j As Integer = 0 To STAY_NUM - 1
                ' Night j is the departure plus j days: a 3-night stay from day D checks D, D+1
                ' and D+2, each tested separately against the stay period and stay weekdays.
                Dim STAY_DATE As DateTime = CDate(DEP_TIME).AddDays(j)
                ' Rows are tried in PRIORITY_RANK order, and the first one with no message wins
                ' the night through the Exit For below. Each rejected row appends its messages to
                ' ErrMsg.
                For Each dr In drDefs
                    Dim ErrMsg_wk As String = ""
                    Dim SEQ As String = dr.Item("SEQ")
                    Dim PRICE_FROM As Integer = dr("PRICE_FROM")
                    Dim PRICE_TO As Integer = dr("PRICE_TO")
                    Dim DISCOUNT_RATE_PRICE_KBN As String = dr("DISCOUNT_RATE_PRICE_KBN")
                    Dim DISCOUNT_VALUE As Integer = dr("DISCOUNT_VALUE")
                    Dim DISCOUNT_FIXED_VALUE As Integer = dr("DISCOUNT_FIXED_VALUE")
                    Dim UPPER_LIMIT_PRICE As Integer = dr("UPPER_LIMIT_PRICE")
                    Dim AGE_FROM As String = dr("AGE_FROM")
                    Dim AGE_TO As String = dr("AGE_TO")
                    Dim SEX_KBN As String = dr("SEX_KBN")
                    Dim RES_FROM As DateTime = dr("RES_FROM")
                    Dim RES_TO As DateTime = dr("RES_TO")
                    Dim RES_WEEK As String = dr("RES_WEEK")
                    Dim RES_TIME_FROM As String = dr("RES_TIME_FROM")
                    Dim RES_TIME_TO As String = dr("RES_TIME_TO")
                    Dim STAY_FROM As DateTime = dr("STAY_FROM")
                    Dim STAY_TO As DateTime = dr("STAY_TO")
                    Dim STAY_WEEK As String = dr("STAY_WEEK")
                    Dim RES_LIMIT_DAY As String = dr("RES_LIMIT_DAY")
                    Dim RES_LIMIT_TIME As String = dr("RES_LIMIT_TIME")
                    Dim COUPON_CD_KEY As String = dr("COUPON_CD")
                    ' Zero or blank limits mean unrestricted: 999 nights, a 9,999,999 price cap,
                    ' age from 0 up to 99, every weekday, and the full day from 0000 to 2359.
                    If s3UPPER_LIMIT_STAY = 0 Then s3UPPER_LIMIT_STAY = 999
                    If UPPER_LIMIT_PRICE = 0 Then UPPER_LIMIT_PRICE = 9999999
                    If AGE_FROM.Equals("") Then AGE_FROM = 0
                    If AGE_TO.Equals("") Then AGE_TO = 99
                    If RES_WEEK.Equals("") Then RES_WEEK = "1234567"
                    If RES_TIME_FROM.Equals("") Then RES_TIME_FROM = "0000"
                    If RES_TIME_TO.Equals("") Then RES_TIME_TO = "2359"
                    If STAY_WEEK.Equals("") Then STAY_WEEK = "1234567"

                    'PREFECTUREのチェック
                    If Not s3ADDRESS_COUNTRY_CD.Equals("") Then
                        ' Padding with commas makes the test match whole entries: a list "13,14"
                        ' becomes ",13,14,", which matches prefecture 13 but not 1. The variable
                        ' is reassigned, so the padding is redone on each pass; this only adds
                        ' commas and does not change the result. An empty PREFECTURE_CD skips the
                        ' test.
                        s3ADDRESS_COUNTRY_CD = "," & s3ADDRESS_COUNTRY_CD & ","
                        If Not PREFECTURE_CD.Equals("") Then
                            If s3ADDRESS_COUNTRY_CD.Contains("," + PREFECTURE_CD + ",") Then
                            Else
                                ErrMsg_wk += "割引対象外です (居住エリア)" + vbCrLf
                            End If
                        End If
                    End If

                    '表示期間チェック
                    If s3DISP_TERM_FROM.ToString("yyyy/MM/dd") <= Today.ToString("yyyy/MM/dd") And Today.ToString("yyyy/MM/dd") <= s3DISP_TERM_TO.ToString("yyyy/MM/dd") Then
                    Else
                        ' Dates are compared as fixed-width yyyy/MM/dd text, which orders them as
                        ' dates and ignores the time of day. The display term is checked against
                        ' today, not against the reservation date.
                        ErrMsg_wk += "割引対象外です (表示期間外)" + vbCrLf
                    End If

                    '予約期間チェック
                    If RES_FROM.ToString("yyyy/MM/dd") <= CDate(RES_DATE).ToString("yyyy/MM/dd") And CDate(RES_DATE).ToString("yyyy/MM/dd") <= RES_TO.ToString("yyyy/MM/dd") Then
                    Else
                        ' RES_FROM and RES_TO are both inclusive and are compared with the
                        ' reservation date in the same text form.
                        ErrMsg_wk += "割引対象外です (予約期間外)" + vbCrLf
                    End If

                    '予約時間チェック
                    If Not RES_TIME.Equals("") Then
                        ' The comparison is textual, so RES_TIME must be four-digit HHmm: 0930
                        ' lies inside 0900..1800, but 930 would compare as later than 1800.
                        If RES_TIME_FROM <= RES_TIME AndAlso RES_TIME <= RES_TIME_TO Then
                        Else
                            ErrMsg_wk += "割引対象外です (時間外)" + vbCrLf
                        End If
                    End If

                    '予約曜日チェック
                    Dim RES_WEEK_dow As String = CDate(RES_DATE).DayOfWeek
                    ' DayOfWeek becomes its number as a string, Sunday 0 to Saturday 6, and Sunday
                    ' is renumbered 7, so RES_WEEK digits run from Monday 1 to Sunday 7.
                    If RES_WEEK_dow.Equals("0") Then RES_WEEK_dow = "7"
                    If RES_WEEK.Contains(RES_WEEK_dow) Then
                    Else
                        ErrMsg_wk += "割引対象外です (予約曜日外)" + vbCrLf
                    End If

                    '宿泊期間チェック
                    If STAY_FROM.ToString("yyyy/MM/dd") <= STAY_DATE.ToString("yyyy/MM/dd") And STAY_DATE.ToString("yyyy/MM/dd") <= STAY_TO.ToString("yyyy/MM/dd") Then
                    Else
                        ' Only night j is checked against STAY_FROM..STAY_TO here; how many nights
                        ' of the whole stay fall inside the window is counted separately below.
                        ErrMsg_wk += "割引対象外です (宿泊期間外)" + vbCrLf
                    End If

                    '宿泊曜日チェック
                    Dim STAY_dow As String = STAY_DATE.DayOfWeek
                    ' The stay weekday uses the same numbering, Monday 1 to Sunday 7.
                    If STAY_dow.Equals("0") Then STAY_dow = "7"
                    If STAY_WEEK.Contains(STAY_dow) Then
                    Else
                        ErrMsg_wk += "割引対象外です (宿泊曜日外)" + vbCrLf
                    End If

                    ' Counts the passengers who pass this row's age and sex limits; without
                    ' PAGE_04 rows, every passenger counts.
                    Dim s3ACCT_PAX_NUM As Integer = 0
                    Dim ageErr = ""
                    If Not dsRR097 Is Nothing AndAlso dsRR097.Tables.Contains("PAGE_04") AndAlso 0 < dsRR097.Tables("PAGE_04").Rows.Count Then
                        Dim calcAge = New CalcAgeByBirth
                        Dim ExistBirth = False
                        For Each accounter In dsRR097.Tables("PAGE_04").Rows
                            Dim AGE = SetValue.setNumeric(accounter("AGE"))
                            Dim BIRTH = SetValue.setDBNullValue(accounter("BIRTH"))
                            ' An age of 0 with a real birth date is taken as unknown and
                            ' recomputed against the departure. The result is written back to the
                            ' PAGE_04 row, so it persists for later rows, later classes and the
                            ' caller. A birth date of 1900/01/01 is treated as none.
                            If AGE = 0 And Not BIRTH.Equals("") And Not BIRTH.Equals("1900/01/01") Then
                                AGE = calcAge.calc(BIRTH, DEP_TIME)
                                accounter("AGE") = AGE
                            End If
                            ' The age limit is enforced only when at least one passenger has a
                            ' positive age; if none does, no passenger is checked for age.
                            If AGE > 0 Then ExistBirth = True
                        Next

                        For Each accounter In dsRR097.Tables("PAGE_04").Rows
                            Dim msg As String = ""

                            If ExistBirth Then
                                Dim ACCT_AGE = SetValue.setNumeric(accounter("AGE"))
                                ' Both bounds are inclusive, so a passenger aged 12 passes
                                ' AGE_FROM 12 to AGE_TO 18.
                                If AGE_FROM <= ACCT_AGE And ACCT_AGE <= AGE_TO Then
                                Else
                                    msg += String.Format("割引対象外です (年齢対象外 ({0}～{1}))" + vbCrLf, AGE_FROM, AGE_TO)
                                End If
                            End If

                            ' A stored SEX must equal SEX_KBN. When SEX is blank, the title
                            ' decides: MR or MSTR for "01", and MS, MISS or MRS for "02". A
                            ' SEX_KBN other than "01" or "02" adds no message.
                            If Not SEX_KBN.Equals("") Then
                                Dim TITLE_KBN = SetValue.setDBNullValue(accounter("TITLE"))
                                Dim SEX As String = accounter("SEX")

                                If Not SEX.Equals("") Then
                                    If Not SEX_KBN.Equals(SEX) Then
                                        Select Case SEX_KBN
                                            Case "01"
                                                msg += "割引対象外です (男性限定)" + vbCrLf
                                            Case "02"
                                                msg += "割引対象外です (女性限定)" + vbCrLf
                                        End Select
                                    End If
                                Else
                                    Select Case SEX_KBN
                                        Case "01"
                                            If Not (TITLE_KBN = "MR" Or TITLE_KBN = "MSTR") Then
                                                msg += "割引対象外です (男性限定)" + vbCrLf
                                            End If
                                        Case "02"
                                            If Not (TITLE_KBN = "MS" Or TITLE_KBN = "MISS" Or TITLE_KBN = "MRS") Then
                                                msg += "割引対象外です (女性限定)" + vbCrLf
                                            End If
                                    End Select
                                End If
                            End If

                            ' Per-passenger messages are gathered in ageErr and reach ErrMsg_wk
                            ' only under the rule below.
                            If msg.Equals("") Then
                                s3ACCT_PAX_NUM += 1
                            Else
                                ageErr = ageErr & msg & vbCrLf
                            End If

                        Next
                    Else
                        s3ACCT_PAX_NUM = PAX_NUM
                    End If
                    ' The passenger checks reject the row only when no passenger qualifies, or,
                    ' for a rate row ("01"), when any passenger fails. With 3 passengers of whom 2
                    ' qualify, a "01" row is rejected, while a "02" row is kept for 2 people.
                    If s3ACCT_PAX_NUM = 0 Or (DISCOUNT_RATE_PRICE_KBN.Equals("01") And PAX_NUM <> s3ACCT_PAX_NUM) Then
                        ErrMsg_wk += ageErr
                    End If

                    '会員チェック
                    If Not s3MEMBER_CD_KEY.Equals("") Then
                        ' An empty key list means no member limit; otherwise MEMBER_CD must equal
                        ' one comma-separated entry exactly, with case and spaces counting.
                        Dim keys = s3MEMBER_CD_KEY.Split({","c}, System.StringSplitOptions.RemoveEmptyEntries)
                        Dim match = Array.IndexOf(keys, MEMBER_CD)
                        If match < 0 Then
                            ErrMsg_wk += "割引対象外です (会員コードアンマッチ)" + vbCrLf
                        End If
                    End If

                    'クーポンチェック
                    If Not COUPON_CD_KEY.Equals("") Then
                        ' COUPON_CD must likewise equal one entry of the row's coupon list
                        ' exactly.
                        Dim keys = COUPON_CD_KEY.Split({","c}, System.StringSplitOptions.RemoveEmptyEntries)
                        Dim match = Array.IndexOf(keys, COUPON_CD)
                        If match < 0 Then
                            ErrMsg_wk += "割引対象外です (会員コードアンマッチ)" + vbCrLf
                        End If
                    End If

                    '勘定科目マスタがマスタデータ(設定画面で設定できない場合)
                    If s3ACCOUNT_TYPE_CD_ADT.Equals("") Then
                        ' When the definition has no adult account type, the code is taken from
                        ' the common account type master by DISCOUNT_KBN, and kind "01" looks up
                        ' an empty code. The result is stored in the class-level variable, so
                        ' later rows of the class reuse it; a code that is still empty rejects the
                        ' row further down.
                        Dim s3COMMON_ACCOUNT_TYPE_CD As String = ""
                        Select Case s3DISCOUNT_KBN
                            Case "01"
                            Case "02"
                                s3COMMON_ACCOUNT_TYPE_CD = "5700"
                            Case "03"
                                s3COMMON_ACCOUNT_TYPE_CD = "5703"
                            Case "04"
                                s3COMMON_ACCOUNT_TYPE_CD = "5703"
                        End Select

                        Dim drAcctTypes = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = '" & s3COMMON_ACCOUNT_TYPE_CD & "'")
                        If drAcctTypes.Length > 0 Then
                            s3ACCOUNT_TYPE_CD_ADT = drAcctTypes(0).Item("ACCOUNT_TYPE_CD")
                        End If
                    End If

                    '一度AMOUNTをゼロにする
                    If FIRST_FLG Then
                        ' While no row has been accepted, each pass deletes one existing order row
                        ' with this account type, so a rerun replaces the earlier discount line
                        ' instead of adding a second. AcceptChanges removes the deleted row before
                        ' the price loop reads the table, where a deleted row's fields would
                        ' throw; it also marks every remaining row Unchanged.
                        Dim drResOrders_delete = dtRES_ORDER_DATA.Select("ACCOUNT_TYPE_CD = '" & s3ACCOUNT_TYPE_CD_ADT & "'")
                        If drResOrders_delete.Length > 0 Then
                            drResOrders_delete(0).Delete()
                        End If
                        dtRES_ORDER_DATA.AcceptChanges()
                    End If

                    '一度RES_OPTIONをゼロにする
                    If (s3DISCOUNT_KBN.Equals("03") Or s3DISCOUNT_KBN.Equals("04")) AndAlso Not dsRR097 Is Nothing Then
                        ' Earlier CP option rows of this class are removed on every pass, not only
                        ' the first, and one new row is added after the nights are summed.
                        Dim s0RES_OPTION_drs = dsRR097.Tables("RES_OPTION").Select("OPTION_KBN = 'CP' And GOODS_CD = '" & CLASS_CD_key & "'")
                        For Each s0RES_OPTION_dr As DataRow In s0RES_OPTION_drs
                            s0RES_OPTION_dr.Delete()
                        Next
                        dsRR097.Tables("RES_OPTION").AcceptChanges()
                    End If

                    ' Six account type codes are looked up on each pass, and the placeholder
                    ' "XXXX" stands when the master lacks a mapping. The codes mapped from ADTSW,
                    ' CHDSW and INFSW are left out of the price unless INCLUDE_PFC is set, and
                    ' those mapped from ADTTK, CHDTK and INFTK are left out always.
                    Dim ADTSW As String = "XXXX"
                    Dim drAcctTypes_SW = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'ADTSW'")
                    If drAcctTypes_SW.Length > 0 Then
                        ADTSW = drAcctTypes_SW(0).Item("ACCOUNT_TYPE_CD")
                    End If
                    Dim CHDSW As String = "XXXX"
                    Dim drAcctTypes_SW2 = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'CHDSW'")
                    If drAcctTypes_SW2.Length > 0 Then
                        CHDSW = drAcctTypes_SW2(0).Item("ACCOUNT_TYPE_CD")
                    End If
                    Dim INFSW As String = "XXXX"
                    Dim drAcctTypes_SW3 = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'INFSW'")
                    If drAcctTypes_SW3.Length > 0 Then
                        INFSW = drAcctTypes_SW3(0).Item("ACCOUNT_TYPE_CD")
                    End If
                    Dim ADTTK As String = "XXXX"
                    Dim drAcctTypes_TK = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'ADTTK'")
                    If drAcctTypes_TK.Length > 0 Then
                        ADTTK = drAcctTypes_TK(0).Item("ACCOUNT_TYPE_CD")
                    End If
                    Dim CHDTK As String = "XXXX"
                    Dim drAcctTypes_TK2 = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'CHDTK'")
                    If drAcctTypes_TK2.Length > 0 Then
                        CHDTK = drAcctTypes_TK2(0).Item("ACCOUNT_TYPE_CD")
                    End If
                    Dim INFTK As String = "XXXX"
                    Dim drAcctTypes_TK3 = dtM035_COMMON_ACCOUNT_TYPE.Select("COMMON_ACCOUNT_TYPE_CD = 'INFTK'")
                    If drAcctTypes_TK3.Length > 0 Then
                        INFTK = drAcctTypes_TK3(0).Item("ACCOUNT_TYPE_CD")
                    End If

                    If s3ACCOUNT_TYPE_CD_ADT.Equals("") Then ErrMsg_wk += "勘定科目が設定されていません" + vbCrLf

                    Dim TK_PRICE As Integer = 0
                    ' TK_PRICE is the base the discount is taken from. Each committed row counts,
                    ' limited to GOODS_KBN "02" when hotel-only and minus the excluded account
                    ' types. It adds SALES_UNIT × SALES_CURR_RATE plus SALES_UNIT × SALES_TAX_RATE
                    ' / 100, times AMOUNT, rounded half away from zero. For example, unit 100,
                    ' rate 1.5, tax 10 and amount 2 give (150 + 10) × 2 = 320.
                    For Each TKrowResOrders As Object In dtRES_ORDER_DATA.Rows
                        '非確定除外
                        If Not TKrowResOrders("COMMIT_FLG") Then
                            Continue For
                        End If
                        If (isHOTEL_ONLY = True) Then
                            If Not TKrowResOrders("GOODS_KBN").Equals("02") Then
                                Continue For
                            End If
                        End If

                        If Not s3INC_PFC Then
                            Dim TK_ACCOUNT_TYPE_CD As Object = TKrowResOrders("ACCOUNT_TYPE_CD")
                            If TK_ACCOUNT_TYPE_CD = ADTSW OrElse TK_ACCOUNT_TYPE_CD = CHDSW OrElse TK_ACCOUNT_TYPE_CD = INFSW Then
                                Continue For
                            End If
                        End If

                        Dim TK_ACCOUNT_TYPE_CD_tk As Object = TKrowResOrders("ACCOUNT_TYPE_CD")
                        If TK_ACCOUNT_TYPE_CD_tk = ADTTK OrElse TK_ACCOUNT_TYPE_CD_tk = CHDTK OrElse TK_ACCOUNT_TYPE_CD_tk = INFTK Then
                            Continue For
                        End If
                        Dim AMOUNT As Integer = TKrowResOrders("AMOUNT")
                        Dim SALES_UNIT As Decimal = TKrowResOrders("SALES_UNIT")
                        Dim SALES_CURR_RATE As Decimal = TKrowResOrders("SALES_CURR_RATE")
                        Dim SALES_TAX_RATE As Decimal = TKrowResOrders("SALES_TAX_RATE")
                        ' Rows with a SALES_UNIT of zero or below add nothing, which keeps the
                        ' negative discount lines written by kinds "02" and "04" out of the base.
                        If SALES_UNIT > 0 Then
                            Dim TK_SUM = SALES_UNIT * SALES_CURR_RATE + (SALES_UNIT * SALES_TAX_RATE) / 100
                            Dim TK_SALES As Decimal = TK_SUM * AMOUNT
                            TK_PRICE += Math.Round(TK_SALES, MidpointRounding.AwayFromZero)
                        End If
                    Next

                    '全体の滞在中の必要日数
                    Dim DAY_CNT As Integer = 1
                    ' DAY_CNT stays 1 when both the first and the last night lie inside
                    ' STAY_FROM..STAY_TO; otherwise it counts the nights inside, so a window
                    ' covering 2 of 4 nights gives 2. It feeds only the UPPER_LIMIT_STAY test
                    ' below.
                    Dim STAY_TARGET_DEP_DATE As DateTime = CDate(DEP_TIME)
                    Dim STAY_TARGET_RET_DATE As DateTime = STAY_TARGET_DEP_DATE.AddDays(STAY_NUM - 1)
                    If (STAY_FROM.ToString("yyyyMMdd") <= STAY_TARGET_DEP_DATE.ToString("yyyyMMdd") And
                        STAY_TARGET_DEP_DATE.ToString("yyyyMMdd") <= STAY_TO.ToString("yyyyMMdd") And
                        STAY_FROM.ToString("yyyyMMdd") <= STAY_TARGET_RET_DATE.ToString("yyyyMMdd") And
                        STAY_TARGET_RET_DATE.ToString("yyyyMMdd") <= STAY_TO.ToString("yyyyMMdd")) Then
                    Else
                        DAY_CNT = 0
                        Do Until STAY_TARGET_DEP_DATE > STAY_TARGET_RET_DATE
                            If (STAY_FROM.ToString("yyyyMMdd") <= STAY_TARGET_DEP_DATE.ToString("yyyyMMdd") And
                                STAY_TARGET_DEP_DATE.ToString("yyyyMMdd") <= STAY_TO.ToString("yyyyMMdd")) Then
                                DAY_CNT += 1
                            End If
                            '日付をプラスする
                            STAY_TARGET_DEP_DATE = STAY_TARGET_DEP_DATE.AddDays(1)
                        Loop
                    End If

                    ' Going over the night limit rejects the row when STAY_KBN is "1". For other
                    ' kinds the count is capped, and nights past the limit get a zero discount
                    ' further down.
                    If (DAY_CNT > s3UPPER_LIMIT_STAY) Then
                        If (s3STAY_KBN.Equals("1")) Then
                            '全泊の場合は対象外にしたい
                            ErrMsg_wk += "割引対象外です (全泊が指定されていますが、上限泊数を上回っています)" + vbCrLf
                        Else
                            '全泊ではない場合はUPPER_LIMIT_STAYに制限
                            DAY_CNT = s3UPPER_LIMIT_STAY
                        End If
                    End If

                    ' Per-person share of the base. PAX_NUM must be above zero: the / operator
                    ' yields a Double, and an infinite or NaN result cannot be stored in a
                    ' Decimal.
                    Dim WK_TK_PRICE As Decimal = TK_PRICE / PAX_NUM
                    Dim DISCOUNT_AMOUNT As Decimal = 0
                    Dim DISCOUNT_AMOUNT_daberu As Decimal = 0
                    If STAY_NUM = 0 Then
                        DISCOUNT_AMOUNT = TK_PRICE
                        DISCOUNT_AMOUNT_daberu = TK_PRICE / PAX_NUM
                    Else
                        '宿泊の商品の時だけ
                        If FIRST_FLG Then
                            ' Until a night is accepted, the per-person nightly share is rounded
                            ' up to a whole number, and later nights keep the fraction. With a
                            ' base of 10000, 3 passengers and 2 nights, the first night uses 1667
                            ' and later nights about 1666.67.
                            DISCOUNT_AMOUNT = TK_PRICE / STAY_NUM
                            DISCOUNT_AMOUNT_daberu = SetValue.ToRoundUp(TK_PRICE / PAX_NUM / STAY_NUM, 0)
                        Else
                            DISCOUNT_AMOUNT = TK_PRICE / STAY_NUM
                            DISCOUNT_AMOUNT_daberu = TK_PRICE / PAX_NUM / STAY_NUM
                        End If
                    End If

                    Dim DISCOUNT_AMOUNT_DISCOUNT As Integer = 0
                    Dim DISCOUNT_AMOUNT_MAX As Integer = UPPER_LIMIT_PRICE

                    ' PAX_KBN "1" discounts per qualifying passenger, and PAX_KBN "2" gives a
                    ' single unit for the booking. Any other PAX_KBN or STAY_KBN adds no message
                    ' and no amount, so such a row still wins its night with a zero discount.
                    Select Case s3PAX_KBN
                        Case "1"
                            ACCT_PAX_NUM = s3ACCT_PAX_NUM
                            Select Case s3STAY_KBN
                                Case "1"
                                    'チケットトータルで対象金額（分岐）
                                    Dim TARGET_PRICE As Decimal = TK_PRICE / PAX_NUM
                                    ' The whole-stay per-person price must lie within
                                    ' PRICE_FROM..PRICE_TO. A rate row takes DISCOUNT_VALUE
                                    ' percent of it, so 16000 at 5 gives 800, and a fixed row
                                    ' gives DISCOUNT_VALUE. CInt rounds half to even.
                                    If PRICE_FROM <= TARGET_PRICE And TARGET_PRICE <= PRICE_TO Then
                                        Select Case DISCOUNT_RATE_PRICE_KBN
                                            Case "01"
                                                If TARGET_PRICE < s3APPLY_MIN_PRICE Then
                                                    ErrMsg_wk += "割引対象外です (下限料金を下回っています)" + vbCrLf
                                                Else
                                                    DISCOUNT_AMOUNT_DISCOUNT = CInt(TARGET_PRICE * (DISCOUNT_VALUE / 100))
                                                End If
                                            Case "02"
                                                DISCOUNT_AMOUNT_DISCOUNT = DISCOUNT_VALUE
                                        End Select
                                    Else
                                        ErrMsg_wk += "割引対象外です (対象料金を満たしていません)" + vbCrLf
                                    End If
                                Case "2"
                                    '料金幅に商品が入っているか
                                    Dim TARGET_PRICE As Decimal = DISCOUNT_AMOUNT_daberu
                                    ' Here the per-night per-person share is tested and
                                    ' discounted. While no night is accepted yet, the rate is also
                                    ' applied to the whole per-person share WK_TK_PRICE and saved
                                    ' for the tolerance snap after the night loop.
                                    If PRICE_FROM <= TARGET_PRICE And TARGET_PRICE <= PRICE_TO Then
                                        Select Case DISCOUNT_RATE_PRICE_KBN
                                            Case "01"
                                                If DISCOUNT_AMOUNT_daberu < s3APPLY_MIN_PRICE Then
                                                    ErrMsg_wk += "割引対象外です (下限料金を下回っています)" + vbCrLf
                                                Else
                                                    DISCOUNT_AMOUNT_DISCOUNT = CInt(TARGET_PRICE * (DISCOUNT_VALUE / 100))
                                                    If FIRST_FLG Then DISCOUNT_AMOUNT_daberur_IF = CInt(WK_TK_PRICE * (DISCOUNT_VALUE / 100))
                                                End If
                                            Case "02"
                                                DISCOUNT_AMOUNT_DISCOUNT = DISCOUNT_VALUE
                                        End Select
                                    Else
                                        ErrMsg_wk += "割引対象外です (対象料金を満たしていません)" + vbCrLf
                                    End If
                            End Select
                        Case "2"
                            ' A per-booking discount is written as a quantity of one.
                            ACCT_PAX_NUM = 1
                            Select Case s3STAY_KBN
                                Case "1"
                                    'チケットトータルで対象金額（分岐）
                                    If PRICE_FROM <= TK_PRICE And TK_PRICE <= PRICE_TO Then
                                        ' Here the whole base TK_PRICE is tested and discounted,
                                        ' with no APPLY_MIN_PRICE check.
                                        Select Case DISCOUNT_RATE_PRICE_KBN
                                            Case "01"
                                                DISCOUNT_AMOUNT_DISCOUNT = CInt(TK_PRICE * (DISCOUNT_VALUE / 100))
                                            Case "02"
                                                DISCOUNT_AMOUNT_DISCOUNT = DISCOUNT_VALUE
                                        End Select
                                    Else
                                        ErrMsg_wk += "割引対象外です (対象料金を満たしていません)" + vbCrLf
                                    End If
                                Case "2"
                                    '料金幅に商品が入っているか
                                    Dim TARGET_PRICE As Decimal = DISCOUNT_AMOUNT_daberu
                                    If PRICE_FROM <= TARGET_PRICE And TARGET_PRICE <= PRICE_TO Then
                                        Select Case DISCOUNT_RATE_PRICE_KBN
                                            Case "01"
                                                If DISCOUNT_AMOUNT_daberu < s3APPLY_MIN_PRICE Then
                                                    ErrMsg_wk += "割引対象外です (下限料金を下回っています)" + vbCrLf
                                                Else
                                                    DISCOUNT_AMOUNT_DISCOUNT = CInt(TARGET_PRICE * (DISCOUNT_VALUE / 100))
                                                    If FIRST_FLG Then DISCOUNT_AMOUNT_daberur_IF = CInt(WK_TK_PRICE * (DISCOUNT_VALUE / 100))
                                                End If
                                            Case "02"
                                                DISCOUNT_AMOUNT_DISCOUNT = DISCOUNT_VALUE
                                        End Select
                                    Else
                                        ErrMsg_wk += "割引対象外です (対象料金を満たしていません)" + vbCrLf
                                    End If
                            End Select
                    End Select

                    ' Any message rejects this row for the night: its messages join ErrMsg, and
                    ' the next row in priority order is tried.
                    If ErrMsg_wk.Equals("") Then
                    Else
                        ErrMsg += ErrMsg_wk
                        Continue For
                    End If

                    ' The cap applies to each night's discount before the nights are summed.
                    If (DISCOUNT_AMOUNT_MAX < DISCOUNT_AMOUNT_DISCOUNT) Then
                        DISCOUNT_AMOUNT_DISCOUNT = DISCOUNT_AMOUNT_MAX
                    End If
                    ' j counts from 0, so a limit of 2 keeps nights 0 and 1 and zeroes the rest.
                    ' Such a night is still accepted, so no lower-ranked row can discount it.
                    If Not s3UPPER_LIMIT_STAY > j Then
                        DISCOUNT_AMOUNT_DISCOUNT = 0
                    End If
                    ' A rate of the whole-stay kind ("1") is taken on the whole ticket total, so only
                    ' the first accepted night adds it.
                    If s3STAY_KBN.Equals("1") AndAlso DISCOUNT_RATE_PRICE_KBN.Equals("01") AndAlso Not FIRST_FLG Then DISCOUNT_AMOUNT_DISCOUNT = 0

                    DISCOUNT_AMOUNT_TOTAL = DISCOUNT_AMOUNT_TOTAL + DISCOUNT_AMOUNT_DISCOUNT

                    ' From here on, later nights use the unrounded share and skip the deletion of
                    ' the old order row.
                    FIRST_FLG = False
                    Exit For
                Next
            Next
            ' The night sum snaps to the whole-stay figure when it is within 3 of it, which
            ' absorbs per-night rounding. A base of 10000, 3 passengers and 2 nights at 10% give
            ' 167 + 167 = 334 against a snapshot of CInt(333.33) = 333, so the total becomes 333.
            If DISCOUNT_AMOUNT_daberur_IF <> 0 Then
                Dim DISCOUNT_AMOUNT_daberur_IF_BREAK = 3
                If DISCOUNT_AMOUNT_daberur_IF - DISCOUNT_AMOUNT_daberur_IF_BREAK <= DISCOUNT_AMOUNT_TOTAL And DISCOUNT_AMOUNT_TOTAL <= DISCOUNT_AMOUNT_daberur_IF + DISCOUNT_AMOUNT_daberur_IF_BREAK Then
                    DISCOUNT_AMOUNT_TOTAL = DISCOUNT_AMOUNT_daberur_IF
                End If
            End If

            ' A zero sum writes no line, but the class is still recorded in dtDeleteClass.
            If Not DISCOUNT_AMOUNT_TOTAL = 0 Then
                Dim GOODS_KBN As String
                Dim COMMIT_FLG As Boolean
                Dim DISP_FLG As Boolean
                ' Round unit "5" has its own helper. Units "1" to "4" pass digits 0 to -3, and
                ' fraction kind "1", "2" or "3" chooses ToRound, ToRoundDown or ToRoundUp. An
                ' unknown unit uses 0, and an unknown fraction kind leaves the sum unrounded.
                If s3DISCOUNT_AMOUNT_ROUND_UNIT.Equals("5") Then
                    DISCOUNT_AMOUNT_TOTAL = SetValue.ToRoundDown500(DISCOUNT_AMOUNT_TOTAL)
                Else
                    Dim digit As Integer = 0
                    Select Case s3DISCOUNT_AMOUNT_ROUND_UNIT
                        Case "1"
                            digit = 0
                        Case "2"
                            digit = -1
                        Case "3"
                            digit = -2
                        Case "4"
                            digit = -3
                    End Select

                    Select Case s3DISCOUNT_AMOUNT_FRACTION_KBN
                        Case "1"
                            DISCOUNT_AMOUNT_TOTAL = SetValue.ToRound(DISCOUNT_AMOUNT_TOTAL, digit)
                        Case "2"
                            DISCOUNT_AMOUNT_TOTAL = SetValue.ToRoundDown(DISCOUNT_AMOUNT_TOTAL, digit)
                        Case "3"
                            DISCOUNT_AMOUNT_TOTAL = SetValue.ToRoundUp(DISCOUNT_AMOUNT_TOTAL, digit)
                    End Select
                End If

                GOODS_KBN = ""
                COMMIT_FLG = True   '確定
                DISP_FLG = True     '表示

                ' Kind "01" keeps a positive, committed, shown line with no GOODS_KBN. Kind "02"
                ' gives GOODS_KBN "99" and a negative amount, "03" a positive GOODS_KBN "05" line
                ' that is neither committed nor shown, and "04" a negative GOODS_KBN "05" line.
                Select Case s3DISCOUNT_KBN
                    Case "01"
                    Case "02"
                        GOODS_KBN = "99"
                        DISCOUNT_AMOUNT_TOTAL = DISCOUNT_AMOUNT_TOTAL * -1
                    Case "03"
                        GOODS_KBN = "05"
                        COMMIT_FLG = False
                        DISP_FLG = False
                    Case "04"
                        GOODS_KBN = "05"
                        DISCOUNT_AMOUNT_TOTAL = DISCOUNT_AMOUNT_TOTAL * -1
                End Select


                ' A row still present with this account type keeps its own unit prices; only its
                ' AMOUNT is set to 1 and its subtotals recomputed, so the new sum is not written
                ' into it.
                Dim drResOrders = dtRES_ORDER_DATA.Select("ACCOUNT_TYPE_CD = '" & s3ACCOUNT_TYPE_CD_ADT & "'")
                If drResOrders.Length > 0 Then
                    '追加された行を更新
                    drResOrders(0).Item("AMOUNT") = 1
                    drResOrders(0).Item("SALES_SUB_TOTAL") = drResOrders(0).Item("SALES_UNIT") * drResOrders(0).Item("AMOUNT")
                    drResOrders(0).Item("SUP_SUB_TOTAL") = drResOrders(0).Item("SUP_UNIT") * drResOrders(0).Item("AMOUNT")
                Else
                    Dim DISP_ORDER As Integer = 1
                    ' New lines go after the current highest DISP_ORDER, or at 1 in an empty
                    ' table.
                    Dim drOrder = dtRES_ORDER_DATA.Select("", "DISP_ORDER DESC")
                    If drOrder.Length > 0 Then
                        DISP_ORDER = drOrder(0).Item("DISP_ORDER") + 1
                    End If
                    '行追加
                    Dim drResOrder = dtRES_ORDER_DATA.NewRow
                    drResOrder.Item("SEQ") = 0
                    drResOrder.Item("GOODS_KBN") = GOODS_KBN
                    drResOrder.Item("GOODS_SEQ") = 1
                    drResOrder.Item("COMMIT_FLG") = COMMIT_FLG
                    drResOrder.Item("ACCOUNT_TYPE_CD") = s3ACCOUNT_TYPE_CD_ADT
                    drResOrder.Item("ACCOUNT_TYPE_NM") = s3TITLE
                    ' AMOUNT is the passenger quantity and SALES_UNIT the per-unit sum, so the
                    ' subtotals are their product: -800 for 2 passengers gives -1600.
                    drResOrder.Item("AMOUNT") = ACCT_PAX_NUM
                    drResOrder.Item("SALES_CURR_CD") = "JPY"
                    drResOrder.Item("SALES_CURR_RATE") = 1.0
                    drResOrder.Item("SALES_UNIT") = DISCOUNT_AMOUNT_TOTAL
                    drResOrder.Item("SALES_TAX_RATE") = 0
                    drResOrder.Item("SUP_CURR_CD") = "JPY"
                    drResOrder.Item("SUP_CURR_RATE") = 1.0
                    drResOrder.Item("SUP_UNIT") = DISCOUNT_AMOUNT_TOTAL
                    drResOrder.Item("SUP_TAX_RATE") = 0
                    drResOrder.Item("SUP_CD") = ""
                    drResOrder.Item("DISP_ORDER") = DISP_ORDER
                    drResOrder.Item("DISP_FLG") = DISP_FLG
                    drResOrder.Item("REMARKS") = page3row._CLASS_CD
                    drResOrder.Item("SALES_SUB_TOTAL") = DISCOUNT_AMOUNT_TOTAL * ACCT_PAX_NUM
                    drResOrder.Item("SUP_SUB_TOTAL") = DISCOUNT_AMOUNT_TOTAL * ACCT_PAX_NUM
                    ' These columns may be absent from the order table. A missing column throws
                    ' and the empty Catch passes over it, but inside one Try a missing column also
                    ' skips every assignment after it.
                    Try
                        drResOrder.Item("USER_REMARKS") = ""
                        drResOrder.Item("SALES_UNIT_ORIGINAL") = drResOrder.Item("SALES_UNIT")
                        drResOrder.Item("SALES_RATE_PRICE_KBN") = "01"
                        drResOrder.Item("SALES_RATE_PRICE") = 0
                        drResOrder.Item("SUP_UNIT_ORIGINAL") = drResOrder.Item("SALES_UNIT")
                        drResOrder.Item("SUP_RATE_PRICE_KBN") = "01"
                        drResOrder.Item("SUP_RATE_PRICE") = 0
                    Catch ex As Exception

                    End Try

                    Try
                        drResOrder.Item("COMBINED_INVOICE_NO") = ""

                    Catch ex As Exception

                    End Try

                    '2015/03/11　予約情報区分項目を設定
                    Try
                        drResOrder.Item("PAX_SEQ") = ""
                    Catch ex As Exception

                    End Try

                    Try
                        drResOrder.Item("AUTO_CAL_FLG") = False
                    Catch ex As Exception

                    End Try

                    'クーポン商品追加対応 TFS77646
                    If drResOrder.Table.Columns.Contains("COUPON_CD") Then
                        ' COUPON_CD is tested for explicitly rather than caught, so the line
                        ' records the coupon passed in whenever the column exists.
                        drResOrder.Item("COUPON_CD") = COUPON_CD
                    End If

                    dtRES_ORDER_DATA.Rows.Add(drResOrder)

                End If

                'HOTELの場合はRES_OPTIONにも追加
                If (s3DISCOUNT_KBN.Equals("03") Or s3DISCOUNT_KBN.Equals("04")) AndAlso Not dsRR097 Is Nothing Then
                    ' The counts come from PAGE_03 row 0, which must exist on this path.
                    Dim ADT_NUM As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_ADULT")
                    Dim CHD_NUM As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_CHILD")
                    Dim INF_NUM As Integer = dsRR097.Tables("PAGE_03").Rows(0).Item("NUM_INFANT")

                    Dim CTY_CD As String = ARR_CD
                    Dim GOODS_CD As String = ""
                    Dim GOODS_NM As String = ""
                    ' Only the first entry of a comma-separated arrival list is kept as the city.
                    If CTY_CD.Contains(",") Then
                        Dim ARR_Arr = CTY_CD.Split(","c)
                        If ARR_Arr.Length > 0 Then
                            CTY_CD = ARR_Arr(0)
                        End If
                    End If

                    If dsRR097.Tables.Contains("RES_HOTEL") Then
                        ' The hotel with the earliest CHECKIN supplies CITY_CD, overriding the
                        ' arrival code.
                        Dim aryHotels = dsRR097.Tables("RES_HOTEL").Select("", "CHECKIN ASC")
                        If aryHotels.Length > 0 Then
                            CTY_CD = aryHotels(0).Item("CITY_CD")
                            GOODS_CD = aryHotels(0).Item("GOODS_CD")
                            GOODS_NM = aryHotels(0).Item("GOODS_NM")

                        End If
                    End If

                    Dim DISP_ORDER_HTL As Integer = 1
                    ' The aggregate filter picks the row with the largest OPTION_SEQ, and the new
                    ' option takes the next number, or 1 when RES_OPTION is empty.
                    Dim aryOption = dsRR097.Tables("RES_OPTION").Select("OPTION_SEQ = MAX(OPTION_SEQ)")
                    If 0 < aryOption.Length Then
                        DISP_ORDER_HTL = aryOption(0).Item("OPTION_SEQ") + 1

                    End If

                    Dim TRPRemark As String = s3COMMENT

                    'RR097に追加まとめ
                    Dim drOption As DataRow
                    ' Dates without a value get 1900/01/01, the same value the age step treats as
                    ' no birth date. DATE and GROUP_TIME take the departure, and DATE_TO and
                    ' RETURN_TIME take the checkout. GOODS_CD holds the class code, which the
                    ' removal step above matches on a rerun.
                    drOption = dsRR097.Tables("RES_OPTION").NewRow
                    drOption.Item("OPTION_SEQ") = DISP_ORDER_HTL
                    drOption.Item("DATE") = DEP_TIME
                    drOption.Item("DATE_TO") = CHECKOUT
                    drOption.Item("RES_STS") = "OK"
                    drOption.Item("CLIENT_STS") = "OK"
                    drOption.Item("OPTION_KBN") = "CP"
                    drOption.Item("CITY_CD") = CTY_CD
                    drOption.Item("CITY_NM") = ""
                    drOption.Item("SEASONALITY") = ""
                    drOption.Item("SEASONALITY_KBN") = ""

                    drOption.Item("GOODS_CD") = CLASS_CD_key
                    drOption.Item("GOODS_NM") = s3TITLE

                    drOption.Item("PRICE_CD") = ""
                    drOption.Item("PRICE_NM") = ""
                    drOption.Item("ADT_NUM") = ADT_NUM
                    drOption.Item("CHD_NUM") = CHD_NUM
                    drOption.Item("INF_NUM") = INF_NUM
                    drOption.Item("SENIOR_NUM") = 0
                    drOption.Item("YOUTH_NUM") = 0
                    drOption.Item("STAY_HOTEL_CD") = ""
                    drOption.Item("STAY_HOTEL_NM") = ""
                    drOption.Item("STAY_HOTEL_ADDRESS") = ""
                    drOption.Item("STAY_HOTEL_TEL_NO") = ""
                    drOption.Item("GROUP_PLACE_CD") = ""
                    drOption.Item("GROUP_PLACE_NM") = ""
                    drOption.Item("GROUP_PLACE_ADDRESS") = ""
                    drOption.Item("GROUP_PLACE_TEL") = ""
                    drOption.Item("GROUP_TIME") = DEP_TIME
                    drOption.Item("URGENT_CONTACT_CD") = ""
                    drOption.Item("SUP_FINAL_REQUEST_DATE") = "1900/01/01"
                    drOption.Item("SUP_FINAL_LIMIT_DATE") = "1900/01/01"
                    drOption.Item("SUP_CD") = ""
                    drOption.Item("SUP_NM") = ""
                    drOption.Item("SUP_GOODS_CD") = ""
                    drOption.Item("SUP_RES_NO") = ""
                    drOption.Item("VENDER_KBN") = ""
                    drOption.Item("VENDER_LOCATOR") = ""
                    drOption.Item("JP_DEP_TIME") = DEP_TIME
                    drOption.Item("JP_DEP_FLIGHT") = ""
                    drOption.Item("LOCAL_ARR_TIME") = "1900/01/01"
                    drOption.Item("LOCAL_ARR_FLIGHT") = ""
                    drOption.Item("LOCAL_DEP_TIME") = "1900/01/01"
                    drOption.Item("LOCAL_DEP_FLIGHT") = ""
                    drOption.Item("JP_ARR_TIME") = "1900/01/01"
                    drOption.Item("JP_ARR_FLIGHT") = ""
                    drOption.Item("JP_GUIDE") = False
                    drOption.Item("WEB_REFERENCE_NG_FLG") = False
                    drOption.Item("MAIN_PERSON_ONLY") = False
                    drOption.Item("BIRTH_REQUIRED") = False
                    drOption.Item("FLIGHT_REQUIRED") = False
                    drOption.Item("PASSPORT_REQUIRED") = False
                    drOption.Item("FLIGHT_REQUIRED_RETURN") = False
                    drOption.Item("REMARKS") = TRPRemark
                    drOption.Item("GOODS_IMAGE_URL") = s3IMAGE_URL
                    drOption.Item("DELETE_URL") = ""
                    drOption.Item("DISP_ORDER") = DISP_ORDER_HTL
                    drOption.Item("EDIT_TIME") = Now
                    drOption.Item("EDIT_RT_CD") = RT_CD
                    drOption.Item("EDIT_EMP_CD") = "WEB"
                    drOption.Item("COMMON_SUP_CD") = ""
                    drOption.Item("RETURN_PLACE_CD") = ""
                    drOption.Item("RETURN_PLACE_NM") = ""
                    drOption.Item("RETURN_PLACE_ADDRESS") = ""
                    drOption.Item("RETURN_PLACE_TEL_NO") = ""
                    drOption.Item("RETURN_TIME") = CHECKOUT
                    dsRR097.Tables("RES_OPTION").Rows.Add(drOption)

                    '新しく追加したRES_OPTIONのGOODS_SEQを、ORDERに伝える
                    Dim aryClientOrder = dsRR097.Tables("RES_ORDER_DATA").Select("ACCOUNT_TYPE_CD = '" & s3ACCOUNT_TYPE_CD_ADT & "'")
                    ' This links the discount line to its option row by GOODS_SEQ. In both wrapper
                    ' overloads this is the same table as dtRES_ORDER_DATA, so the line just added
                    ' or updated is the one found.
                    If 0 < aryClientOrder.Length Then
                        aryClientOrder(0).Item("GOODS_SEQ") = DISP_ORDER_HTL
                    End If

                End If

            End If
            ' Every class walked is recorded, whether or not it produced a line.
            dtDeleteClass.Rows.Add(page3row._CLASS_CD)
        Next

        ' This clears the whole ErrMsg, including the rejection messages from this call and any
        ' text the caller passed in, so messages survive only when no class was walked.
        If dtDeleteClass.Rows.Count > 0 Then
            ErrMsg = ""
        End If

        Return dtRES_ORDER_DATA

    End Function

End Class
End Namespace
