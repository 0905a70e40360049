Imports TorviRix.src.est

''' <summary>Client and supplier commissions, discounts (all three entry points) and the Go To subsidy.</summary>
Public Class CommissionTests
    Inherits TestBase

    ''' <summary>
    ''' The columns are in the order Rule fills them: nine window and ranking fields, the eight
    ''' match fields, then rate kind, rate, tax rate and extra amount.
    ''' </summary>
    Private Const RuleColumns As String = "FROM_PRICE:I,TO_PRICE:I,SAIKO_FROM:T,SAIKO_TO:T,RES_FROM:T,RES_TO:T,GOODS_KBN,SEQ,PRIORITY_RANK," &
        "CARRIER_CD,DEP_PLACE_CD,ARR_PLACE_CD,SEAT_CLASS,FARE_TYPE,BOOKING_CLASS,OPTION_KBN,SUP_CD,RATE_PRICE_KBN,RATE_PRICE,TAX_RATE:D,RATE_PRICE_SUB:I"

    ''' <summary>
    ''' A rate rule for sales dated in 2024 (widened by saleYears each way) at any price: goods kind, rank, the match fields
    ''' "CARRIER|DEP|ARR|SEAT|FARE|BOOKING|OPTION|SUP", rate kind, rate and extra amount.
    ''' </summary>
    Private Shared Function Rule(goods As String, rank As Integer, matches As String, kind As String, rate As Integer, extra As Integer,
                                 Optional saleYears As Integer = 0) As Object()
        ' Sets a price range of 0 to 9999999, a one-year sale window widened by saleYears, and a
        ' wide-open reservation window. Rank goes into both SEQ and PRIORITY_RANK. The match text
        ' needs exactly seven bars to split into the eight match fields, keeping the row at 21
        ' values. The rate is stored as text.
        Return New Object() {0, 9999999, #1/1/2024#.AddYears(-saleYears), #12/31/2024#.AddYears(saleYears), #1/1/2000#, #1/1/2100#, goods, rank, rank}.
            Concat(matches.Split("|"c)).Concat({kind, CStr(rate), 0D, extra}).ToArray()
    End Function

    Private Shared Function RuleTable(name As String) As DataTable
        ' In the expected results, kind 01 acts as a percentage and kind 02 as a fixed amount. On
        ' a 50000 sale, the catch-all gives 3% = 1500, and the NH/JL rule for booking class Y or M
        ' gives 5% = 2500 plus 300. The other rules give a fixed 1000, 400, 600 or 800.
        Return Table(name, RuleColumns,
                     Rule("", 1, "|||||||", "01", 3, 0),
                     Rule("01", 0, "NH,JL|||||Y,M||", "01", 5, 300),
                     Rule("01", 5, "NH||||||S1|S1", "02", 1000, 0),
                     Rule("02", 0, "||CTS|||||", "02", 400, 0),
                     Rule("05", 0, "||||||S1|", "02", 600, 0),
                     Rule("03", 0, "HZ|||||||", "02", 800, 0))
    End Function

    Private Shared Function Fallback() As DataTable
        ' A single catch-all of a fixed 700. Its sale window spans 100 years each way, so it
        ' covers sales outside the one-year window of the other rules.
        Return Table("M215_RT_COMMISSION", RuleColumns, Rule("", 0, "|||||||", "02", 700, 0, 100))
    End Function

    <Fact>
    Public Sub ClientCommissionTakesTheMostSpecificRuleNegated()
        ' For NH, booking M and goods 01, both the catch-all and the NH/JL rule match, and the
        ' more specific one wins: 5% of 50000 + 300 = 2800, returned negative.
        Dim comm = New ClientCommission().GetPrice(SetOf(RuleTable("M162_CLIENT_COMM")), "RT01", "2024/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", "")

        Assert.Equal(-2800D, comm)
    End Sub

    ''' <summary>
    ''' MM is neither Y nor M, so it falls to the catch-all, while an empty booking class still
    ''' takes the NH rule. Supplier S1 selects the fixed 1000 rule, and another or empty carrier
    ''' gets the catch-all 3%.
    ''' </summary>
    <Theory>
    <InlineData("NH", "M", "", -2800)>
    <InlineData("NH", "M", "S1", -1000)>
    <InlineData("NH", "MM", "", -1500)>
    <InlineData("NH", "", "", -2800)>
    <InlineData("QF", "M", "", -1500)>
    <InlineData("", "M", "", -1500)>
    Public Sub AirRulesMatchCarrierBookingClassAndSupplier(carrier As String, booking As String, supCd As String, expected As Decimal)
        Dim comm = New ClientCommission().GetPrice(SetOf(RuleTable("M162_CLIENT_COMM")), "RT01", "2024/07/01", 50000, "01", carrier, "HND", "CTS", "Y", "F1", booking, "", supCd)

        Assert.Equal(expected, comm)
    End Sub

    ''' <summary>
    ''' Goods 02 matches on arrival, 05 on the option kind and 03 on the carrier. Goods 04 has no
    ''' rule of its own and gets the catch-all 3% of 50000.
    ''' </summary>
    <Theory>
    <InlineData("02", "", "CTS", "", -400)>
    <InlineData("05", "", "", "S1", -600)>
    <InlineData("03", "HZ", "", "", -800)>
    <InlineData("04", "HZ", "CTS", "S1", -1500)>
    Public Sub EachGoodsKindMatchesItsOwnFields(goods As String, carrier As String, arr As String, optionKbn As String, expected As Decimal)
        Dim comm = New ClientCommission().GetPrice(SetOf(RuleTable("M162_CLIENT_COMM")), "RT01", "2024/07/01", 50000, goods, carrier, "HND", arr, "Y", "F1", "M", optionKbn)

        Assert.Equal(expected, comm)
    End Sub

    <Fact>
    Public Sub RtCommissionIsTheFallbackWhenNoClientRuleCoversTheSale()
        Dim client As New ClientCommission
        Dim own = SetOf(Fallback())
        Dim both = SetOf(RuleTable("M162_CLIENT_COMM"), Fallback())

        ' A sale a year after the window matches no client rule, so the M215_RT_COMMISSION table
        ' in the same DataSet supplies -700.
        Assert.Equal(-700D, client.GetPrice(both, "RT01", "2025/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", "", ""))
        ' The fallback table is still in the DataSet after the call.
        Assert.True(both.Tables.Contains("M215_RT_COMMISSION"))
        ' The fallback can also come as a separate DataSet in the last argument, with the same
        ' result.
        Assert.Equal(-700D, client.GetPrice(SetOf(RuleTable("M162_CLIENT_COMM")), "RT01", "2025/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", "", own))
        ' Without any fallback, the out-of-window sale gets 0.
        Assert.Equal(0D, client.GetPrice(SetOf(RuleTable("M162_CLIENT_COMM")), "RT01", "2025/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", ""))
    End Sub

    <Fact>
    Public Sub SupplierCommissionUsesTheSameMatchingWithoutTheExtraAmount()
        Dim supplier As New SupplierCommission
        Dim rules = SetOf(RuleTable("M208_SUP_COMM"))

        ' This uses the same table and the same match as for the client, but no extra amount: 5%
        ' of 50000 alone gives -2500.
        Assert.Equal(-2500D, supplier.GetPrice(rules, "RT01", "2024/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", ""))
        ' Option S1 and supplier S1 pick the fixed 1000 rule.
        Assert.Equal(-1000D, supplier.GetPrice(rules, "RT01", "2024/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", "S1", "S1"))
        Assert.Equal(-1500D, supplier.GetPrice(rules, "RT01", "2024/07/01", 50000, "01", "", "HND", "CTS", "Y", "F1", "M", ""))
        ' Goods 02 needs only the arrival CTS; every other match field may be empty.
        Assert.Equal(-400D, supplier.GetPrice(rules, "RT01", "2024/07/01", 50000, "02", "", "", "CTS", "", "", "", ""))
        ' A DataSet without the rule table gives 0 rather than an error.
        Assert.Equal(0D, supplier.GetPrice(New DataSet, "RT01", "2024/07/01", 50000, "01", "NH", "HND", "CTS", "Y", "F1", "M", ""))
    End Sub

    <Theory>
    <InlineData("TYO", "G1", 10000, 0, 11500)>
    <InlineData("OSA", "G2", 10000, 0, 12000)>
    <InlineData("NGO", "G2", 12345, -2, 13645)>
    <InlineData("NGO", "G2", 100000, 0, -1)>
    Public Sub B2bPriceAddsTheHighestRateOfTheMostSpecificRows(city As String, goods As String, price As Integer, roundUnit As Integer, expected As Integer)
        ' Four rows, all for prices up to 99999: two for TYO/G1 at 15 and 5, one for OSA with any
        ' goods at 20, and one with neither at 10.
        Dim rates = Table("M123", "TERM_FROM:T,TERM_TO:T,FROM_PRICE:I,TO_PRICE:I,CITY_CD,GOODS_CD,SALE_RATE:D,DISCOUNT_RATE:D",
                          {#1/1/2024#, #12/31/2024#, 0, 99999, "TYO", "G1", 15, 0}, {#1/1/2024#, #12/31/2024#, 0, 99999, "TYO", "G1", 5, 0},
                          {#1/1/2024#, #12/31/2024#, 0, 99999, "OSA", "", 20, 0}, {#1/1/2024#, #12/31/2024#, 0, 99999, "", "", 10, 0})

        ' TYO/G1 uses its two own rows, highest rate 15: 10000 + 1500 = 11500. For OSA/G2 the OSA
        ' row beats the blank one: 10000 + 2000. NGO/G2 has only the blank row; with roundUnit -2
        ' the added 1234.5 becomes 1300, so 12345 + 1300 = 13645. A price of 100000 is past every
        ' TO_PRICE and gives -1.
        Assert.Equal(expected, New SupplierCommission().GetPriceB2B(rates, city, goods, #7/1/2024#, price, roundUnit))
    End Sub

    ' ---- Discounts ----

    Private Const ClassDefaults As String = "CLASS_CD=C1;DISCOUNT_KBN=02;DISP_ORDER=1;PRIORITY_RANK=1;GOODS_KBN=;TITLE=割引;" &
        "DISP_TERM_FROM=2000/01/01;DISP_TERM_TO=2100/01/01;STAY_KBN=1;PAX_KBN=1;ADDRESS_COUNTRY_CD=;OVERSEAS_DOMESTIC_KBN=;" &
        "APPLY_MIN_PRICE=0;UPPER_LIMIT_STAY=0;DISCOUNT_AMOUNT_ROUND_UNIT=1;DISCOUNT_AMOUNT_FRACTION_KBN=1;ACCOUNT_TYPE_CD_ADT=;" &
        "ACCOUNT_TYPE_CD_CHD=;ACCOUNT_TYPE_CD_INF=;INCLUDE_PFC=False;DISCOUNT_COMMENT=;IMAGE_URL=;LIVE_COUNTRY_CD_EXCLUDE=;MEMBER_CD=;" &
        "SEQ=1;PRICE_FROM=0;PRICE_TO=9999999;DISCOUNT_RATE_PRICE_KBN=01;DISCOUNT_VALUE=10;DISCOUNT_FIXED_VALUE=0;UPPER_LIMIT_PRICE=0;" &
        "AGE_FROM=0;AGE_TO=;SEX_KBN=;RES_FROM=2000/01/01;RES_TO=2100/01/01;RES_WEEK=;RES_TIME_FROM=;RES_TIME_TO=;" &
        "STAY_FROM=2000/01/01;STAY_TO=2100/01/01;STAY_WEEK=;RES_LIMIT_DAY=;RES_LIMIT_TIME=;COUPON_CD="

    ''' <summary>Discount class rows, each the defaults with its "NAME=value;..." changes.</summary>
    Private Shared Function Classes(ParamArray changes As String()) As DataTable
        ' Each default becomes a name/value pair; a default written as "NAME=" yields an
        ' empty-string value.
        Dim fields = ClassDefaults.Split(";"c).Select(Function(f) f.Split("="c)).ToList()
        ' The column order is the order of the defaults, so each row of default values lines up
        ' with the columns.
        Dim dt = Table("M134", String.Join(",", fields.Select(Function(f) f(0))))
        For Each change In changes
            ' One row is added per change string: Classes("") gives one all-default row, and
            ' Classes() gives an empty table.
            Dim row = dt.Rows.Add(fields.Select(Function(f) CObj(f(1))).ToArray())
            ' RemoveEmptyEntries lets an empty change string, or a trailing semicolon, mean no
            ' change. Each pair overwrites the default in its column.
            For Each kv In change.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(c) c.Split("="c))
                row(kv(0)) = kv(1)
            Next
        Next
        Return dt
    End Function

    ''' <summary>RES_ORDER_DATA with committed lines "goods kind|account|amount|unit".</summary>
    Private Shared Function OrderLines(ParamArray lines As String()) As DataTable
        ' One row per line text, numbered from 1 in SEQ and DISP_ORDER. Each row is committed and
        ' shown, in JPY at rate 1 with tax 0, with the same unit on the sales and supplier sides.
        Return Table("RES_ORDER_DATA", "SEQ,GOODS_KBN,GOODS_SEQ,COMMIT_FLG:B,ACCOUNT_TYPE_CD,ACCOUNT_TYPE_NM,AMOUNT:I,SALES_CURR_CD,SALES_CURR_RATE:D," &
                     "SALES_UNIT:D,SALES_TAX_RATE:D,SUP_CURR_CD,SUP_CURR_RATE:D,SUP_UNIT:D,SUP_TAX_RATE:D,SUP_CD,DISP_ORDER:I,DISP_FLG:B,REMARKS,SALES_SUB_TOTAL:D,SUP_SUB_TOTAL:D",
                     lines.Select(Function(l, i)
                                      Dim f = l.Split("|"c)
                                      ' Multiplying the two text fields converts them to numbers,
                                      ' so "2" and "10000" give a 20000 subtotal on both sides.
                                      Return New Object() {i + 1, f(0), 1, True, f(1), "", f(2), "JPY", 1, f(3), 0, "JPY", 1, f(3), 0, "", i + 1, True, "", f(2) * f(3), f(2) * f(3)}
                                  End Function).ToArray())
    End Function

    ''' <summary>The order line of an account as "amount|unit|goods kind|committed|remarks", or Nothing.</summary>
    Private Shared Function Line(orders As DataTable, account As String) As String
        ' Only the first row for the account is read, so a second line of the same account would
        ' go unseen.
        Dim r = orders.Select("ACCOUNT_TYPE_CD = '" & account & "'").FirstOrDefault()
        ' Nothing means the account has no line at all, which is how a discount that did not apply
        ' shows up in these tests.
        Return If(r Is Nothing, Nothing, String.Join("|", r("AMOUNT"), r("SALES_UNIT"), r("GOODS_KBN"), r("COMMIT_FLG"), r("REMARKS")))
    End Function

    Private Shared Function Accounts() As DataTable
        ' Links common account codes to the shop's codes. The tests then look for the discount
        ' under D01, the subsidy under G01 and the coupon under C01.
        Return Table("M035", "COMMON_ACCOUNT_TYPE_CD,ACCOUNT_TYPE_CD", {"5700", "D01"}, {"5701", "G01"}, {"5703", "C01"}, {"ADTSW", "SW1"})
    End Function

    Private Const OptionColumns As String = "OPTION_SEQ,DATE,DATE_TO,RES_STS,CLIENT_STS,OPTION_KBN,CITY_CD,CITY_NM,SEASONALITY,SEASONALITY_KBN,GOODS_CD,GOODS_NM," &
        "PRICE_CD,PRICE_NM,ADT_NUM,CHD_NUM,INF_NUM,SENIOR_NUM,YOUTH_NUM,STAY_HOTEL_CD,STAY_HOTEL_NM,STAY_HOTEL_ADDRESS,STAY_HOTEL_TEL_NO,GROUP_PLACE_CD," &
        "GROUP_PLACE_NM,GROUP_PLACE_ADDRESS,GROUP_PLACE_TEL,GROUP_TIME,URGENT_CONTACT_CD,SUP_FINAL_REQUEST_DATE,SUP_FINAL_LIMIT_DATE,SUP_CD,SUP_NM," &
        "SUP_GOODS_CD,SUP_RES_NO,VENDER_KBN,VENDER_LOCATOR,JP_DEP_TIME,JP_DEP_FLIGHT,LOCAL_ARR_TIME,LOCAL_ARR_FLIGHT,LOCAL_DEP_TIME,LOCAL_DEP_FLIGHT," &
        "JP_ARR_TIME,JP_ARR_FLIGHT,JP_GUIDE,WEB_REFERENCE_NG_FLG,MAIN_PERSON_ONLY,BIRTH_REQUIRED,FLIGHT_REQUIRED,PASSPORT_REQUIRED,FLIGHT_REQUIRED_RETURN," &
        "REMARKS,GOODS_IMAGE_URL,DELETE_URL,DISP_ORDER,EDIT_TIME,EDIT_RT_CD,EDIT_EMP_CD,COMMON_SUP_CD,RETURN_PLACE_CD,RETURN_PLACE_NM,RETURN_PLACE_ADDRESS," &
        "RETURN_PLACE_TEL_NO,RETURN_TIME"

    ''' <summary>A booking of two adults: PAGE_03, the order lines, and empty RES_OPTION and RES_HOTEL.</summary>
    Private Shared Function BookingSet(dep As Date, ret As Date, ticket As Boolean, hotel As Boolean, ParamArray lines As String()) As DataSet
        ' One PAGE_03 row: two adults and no children, a fixed reservation time, the given
        ' departure and return, domestic kind 02, and neither an option nor a package flag.
        Return SetOf(Table("PAGE_03", "RECORD_CITY_CD,NUM_ADULT:I,NUM_CHILD:I,NUM_INFANT:I,RES_TIME:T,DEP_TIME:T,RET_TIME:T,TICKET_FLG:B,HOTEL_FLG:B," &
                           "OPTION_FLG:B,PACKAGE_FLG:B,OVERSEAS_DOMESTIC_KBN", {"C1", 2, 0, 0, #6/1/2024 10:30#, dep, ret, ticket, hotel, False, False, "02"}),
                     OrderLines(lines), Table("RES_OPTION", OptionColumns),
                     Table("RES_HOTEL", "CHECKIN:T,CHECKOUT:T,STAY_DAYS:I,CITY_CD,GOODS_CD,GOODS_NM"))
    End Function

    <Fact>
    Public Sub FlatDiscountReturnsTheBookingWithItsDiscountLine()
        Dim orders = OrderLines("02|H01|2|10000", "01|SW1|2|5000")
        Dim passengers = Table("PAGE_04", "AGE:I,BIRTH,TITLE,SEX", {30, "", "MR", ""}, {40, "", "MRS", ""})
        Dim err = "old"

        ' With the default class, 10% of the 20000 hotel line is 2000, booked as 2 × -1000. The
        ' SW1 line does not enter the base, or the total would be 3000.
        Dim ds = New DiscountUtil().Calc("RT01", "S", "K", "G", "01", "2024/06/01", "1030", "2024/07/01", "2024/07/01", "2024/07/02",
                                        2, 0, 0, "", "", "", passengers, orders, "C1", Classes(""), Accounts(), err)

        ' The discount line has goods kind 99, is committed and carries the class code C1 in
        ' REMARKS; its name is the class TITLE.
        Assert.Equal("2|-1000|99|True|C1", Line(ds.Tables("RES_ORDER_DATA"), "D01"))
        Assert.Equal("割引", ds.Tables("RES_ORDER_DATA").Select("ACCOUNT_TYPE_CD = 'D01'")(0)("ACCOUNT_TYPE_NM"))
        ' err is passed by reference and comes back empty, replacing its old text.
        Assert.Equal("", err)
        ' The table passed in keeps its two lines; the discount line is in the table of the
        ' returned DataSet.
        Assert.Equal(2, orders.Rows.Count)

        ' A whole-stay rate is taken once, however many nights the booking has.
        ds = New DiscountUtil().Calc("RT01", "S", "K", "G", "01", "2024/06/01", "1030", "2024/07/01", "2024/07/01", "2024/07/04",
                                    2, 0, 0, "", "", "", passengers, OrderLines("02|H01|2|10000"), "C1", Classes(""), Accounts(), err)
        Assert.Equal("2|-1000|99|True|C1", Line(ds.Tables("RES_ORDER_DATA"), "D01"))
    End Sub

    <Theory>
    <InlineData("AGE_FROM=60;DISCOUNT_RATE_PRICE_KBN=02;DISCOUNT_VALUE=500", "1|-500|99|True|C1")>
    <InlineData("AGE_FROM=60", Nothing)>
    <InlineData("SEX_KBN=02;DISCOUNT_RATE_PRICE_KBN=02;DISCOUNT_VALUE=500", "1|-500|99|True|C1")>
    <InlineData("SEX_KBN=01;DISCOUNT_RATE_PRICE_KBN=02;DISCOUNT_VALUE=500", "1|-500|99|True|C1", "02")>
    <InlineData("AGE_FROM=;AGE_TO=60;DISCOUNT_RATE_PRICE_KBN=02;DISCOUNT_VALUE=500", "1|-500|99|True|C1")>
    Public Sub PassengerRulesCountOnlyTheQualifyingPassengers(change As String, expected As String, Optional firstSex As String = "")
        ' The second passenger has no age but a birth date that makes her 69 at departure.
        Dim passengers = Table("PAGE_04", "AGE:I,BIRTH,TITLE,SEX", {30, "1900/01/01", "MRS", firstSex}, {0, "1954/07/02", "MR", ""})

        ' DISCOUNT_RATE_PRICE_KBN 02 makes DISCOUNT_VALUE a fixed 500 per qualifying passenger, so
        ' one of the two qualifying gives 1 × -500. AGE_FROM 60 keeps only the second passenger
        ' and AGE_TO 60 only the first. The sex cases also leave exactly one, and AGE_FROM 60 at
        ' the default 10% gives no line.
        Dim ds = New DiscountUtil().Calc("RT01", "S", "K", "G", "01", "2024/06/01", "1030", "2024/07/01", "2024/07/01", "2024/07/02",
                                        2, 0, 0, "", "", "", passengers, OrderLines("02|H01|2|10000"), "C1", Classes(change), Accounts(), "")

        Assert.Equal(expected, Line(ds.Tables("RES_ORDER_DATA"), "D01"))
    End Sub

    Private Shared Function CoreDiscount(defs As DataTable, Optional memberCd As String = "M3", Optional lines As DataTable = Nothing) As DataTable
        Dim err = ""
        ' Uses the overload that takes the order lines directly, with member M3 by default. The
        ' default lines already hold a -999 D01 discount, and the expected results show the new 2
        ' × -1000 line in its place.
        Return New DiscountUtil().Calc("RT01", "C1", "", If(lines, OrderLines("02|H01|2|10000", "99|D01|1|-999")), 2, 1, False, Accounts(), err,
                                       "2024/07/02", "2024/07/01", defs, "2024/06/01", "1030", "", memberCd)
    End Function

    <Theory>
    <InlineData("RES_FROM=2024/06/02", False)>
    <InlineData("RES_WEEK=12345", False)>
    <InlineData("RES_TIME_FROM=1100", False)>
    <InlineData("STAY_WEEK=234567", False)>
    <InlineData("STAY_TO=2024/06/30", False)>
    <InlineData("DISP_TERM_TO=2020/01/01", False)>
    <InlineData("MEMBER_CD=M1,M2", False)>
    <InlineData("MEMBER_CD=M1,M3", True)>
    <InlineData("COUPON_CD=CP1", False)>
    <InlineData("PRICE_FROM=20000", False)>
    <InlineData("APPLY_MIN_PRICE=20000", False)>
    <InlineData("ADDRESS_COUNTRY_CD=13", True)>
    Public Sub EveryConditionOfTheClassMustHoldAndTheOldLineGoesFirst(change As String, applies As Boolean)
        ' Each change breaks one condition of the default class and must drop the line. A
        ' MEMBER_CD list containing M3 leaves it standing, and so does ADDRESS_COUNTRY_CD 13 in
        ' this overload.
        Dim orders = CoreDiscount(Classes(change))

        Assert.Equal(If(applies, "2|-1000|99|True|C1", Nothing), Line(orders, "D01"))
    End Sub

    <Theory>
    <InlineData("1", "1", "-1234")>
    <InlineData("3", "2", "-1200")>
    <InlineData("2", "3", "-1240")>
    <InlineData("5", "", "-1000")>
    Public Sub DiscountTotalIsRoundedByUnitAndFraction(unit As String, fraction As String, expected As String)
        ' 2 × 12345 = 24690, whose 10% is 2469, or 1234.5 per adult. The round-unit and fraction
        ' codes turn that into -1234, -1200, -1240 or -1000.
        Dim orders = CoreDiscount(Classes("DISCOUNT_AMOUNT_ROUND_UNIT=" & unit & ";DISCOUNT_AMOUNT_FRACTION_KBN=" & fraction), lines:=OrderLines("02|H01|2|12345"))

        Assert.Equal("2|" & expected & "|99|True|C1", Line(orders, "D01"))
    End Sub

    <Theory>
    <InlineData("01", "2|1000||True|C1")>
    <InlineData("03", "2|1000|05|False|C1")>
    <InlineData("04", "2|-1000|05|True|C1")>
    Public Sub DiscountKindDecidesSignGoodsKindAndCommitment(kind As String, expected As String)
        ' With ACCOUNT_TYPE_CD_ADT set, the line goes to D01 directly. Kind 01 gives a positive
        ' amount with an empty goods kind. Kind 03 gives a positive, uncommitted line of goods
        ' kind 05. Kind 04 gives a negative, committed line of goods kind 05.
        Dim orders = CoreDiscount(Classes("ACCOUNT_TYPE_CD_ADT=D01;DISCOUNT_KBN=" & kind))

        Assert.Equal(expected, Line(orders, "D01"))
    End Sub

    <Fact>
    Public Sub WithoutDiscountClassesTheOrdersAreReturnedWithAMessage()
        Dim err = ""
        Dim orders = OrderLines("02|H01|2|10000")

        ' With an empty class table, the very table passed in comes back unchanged, and the
        ' message ends with a line break.
        Dim result = New DiscountUtil().Calc("RT01", "C1", "", orders, 2, 1, False, Accounts(), err, "2024/07/02", "2024/07/01", Classes(), "2024/06/01", "1030", "", "")

        Assert.Same(orders, result)
        Assert.Equal(1, result.Rows.Count)
        Assert.Equal("割引設定の登録がありません (テーマなし)" & vbCrLf, err)
    End Sub

    <Theory>
    <InlineData(False, "HT")>
    <InlineData(True, "DP")>
    Public Sub BookingFlagsDropTheHotelOrPackageSupportClasses(ticket As Boolean, kept As String)
        ' A hotel booking with the ticket flag varied, and two support classes: one booking to DP
        ' and one to HT.
        Dim booking = BookingSet(#7/1/2024#, #7/3/2024#, ticket, True, "02|H01|2|10000")
        Dim defs = Classes("CLASS_CD=SHIEN_DP1;ACCOUNT_TYPE_CD_ADT=DP", "CLASS_CD=SHIEN_HTL1;ACCOUNT_TYPE_CD_ADT=HT")

        Dim orders = New DiscountUtil().Calc("RT01", booking, Accounts(), defs, "", "", "")

        ' Hotel only keeps HT, while ticket plus hotel keeps DP; the other class is dropped.
        Assert.Equal(kept, String.Join(",", orders.Select("GOODS_KBN = '99'").Select(Function(r) r("ACCOUNT_TYPE_CD"))))
    End Sub

    <Theory>
    <InlineData("0", "1|-1500|99|True|C1")>
    <InlineData("2", "1|-1000|99|True|C1")>
    Public Sub HotelStaysCountOncePerDistinctStayAndNightsBeyondTheLimitAddNothing(limit As String, expected As String)
        Dim booking = BookingSet(#7/1/2024#, #7/2/2024#, False, True, "02|H01|2|10000")
        ' Two identical stays and one more, so the distinct stays give 2 + 1 = 3 nights.
        For Each stay In {New Object() {#7/1/2024#, #7/3/2024#, 2}, New Object() {#7/1/2024#, #7/3/2024#, 2}, New Object() {#7/3/2024#, #7/4/2024#, 1}}
            booking.Tables("RES_HOTEL").Rows.Add(stay.Concat({"C1", "H1", "Hotel"}).ToArray())
        Next

        ' A fixed 500 per night for the booking. With no limit that is 3 × 500 = 1500; with
        ' UPPER_LIMIT_STAY 2 the third night adds nothing, giving 2 × 500 = 1000.
        Dim orders = New DiscountUtil().Calc("RT01", booking, Accounts(), Classes("PAX_KBN=2;STAY_KBN=2;DISCOUNT_RATE_PRICE_KBN=02;DISCOUNT_VALUE=500;UPPER_LIMIT_STAY=" & limit), "", "", "")

        Assert.Equal(expected, Line(orders, "D01"))
    End Sub

    <Theory>
    <InlineData("27", False)>
    <InlineData("13", True)>
    Public Sub ResidencePrefectureMustBeListed(prefecture As String, applies As Boolean)
        Dim booking = BookingSet(#7/1/2024#, #7/2/2024#, True, False, "02|H01|2|10000")
        ' The kind 02 address always holds 13, the listed prefecture, and only the kind 01 row
        ' varies. Since 27 there refuses the discount, the kind 01 row is the one read.
        booking.Tables.Add(Table("M021_CLIENT_ADDRESS", "ADDRESS_KBN,PREFECTURE", {"02", "13"}, {"01", prefecture}))

        Dim orders = New DiscountUtil().Calc("RT01", booking, Accounts(), Classes("ADDRESS_COUNTRY_CD=13,14"), "", "", "")

        Assert.Equal(applies, Line(orders, "D01") IsNot Nothing)
    End Sub

    <Fact>
    Public Sub CouponDiscountAddsOneCouponOptionLinkedToItsLine()
        Dim booking = BookingSet(#7/1/2024#, #7/3/2024#, True, False, "02|H01|2|10000")
        Dim defs = Classes("DISCOUNT_KBN=04;DISCOUNT_RATE_PRICE_KBN=02;DISCOUNT_VALUE=500;COUPON_CD=CP0,CP1;TITLE=クーポン")
        Dim util As New DiscountUtil

        ' Called twice on the same booking; the second call must not add a second coupon option.
        util.Calc("RT01", booking, Accounts(), defs, "", "CP1", "")
        Dim orders = util.Calc("RT01", booking, Accounts(), defs, "", "CP1", "")

        Dim options = booking.Tables("RES_OPTION")
        ' The coupon line goes to C01 with goods kind 05 and stays committed.
        Assert.Equal("2|-1000|05|True|C1", Line(orders, "C01"))
        Assert.Equal(1, options.Rows.Count)
        ' The option row takes kind CP, the class code as goods code, the class TITLE as name, the
        ' booking's city and the adult count.
        Assert.Equal({"CP", "C1", "クーポン", "C1", "2"}, {options.Rows(0)("OPTION_KBN"), options.Rows(0)("GOODS_CD"), options.Rows(0)("GOODS_NM"),
                                                          options.Rows(0)("CITY_CD"), options.Rows(0)("ADT_NUM")})
        ' The coupon line's GOODS_SEQ points at the option row through its OPTION_SEQ.
        Assert.Equal(options.Rows(0)("OPTION_SEQ"), orders.Select("ACCOUNT_TYPE_CD = 'C01'")(0)("GOODS_SEQ"))
    End Sub

    ' ---- Go To subsidy ----

    Private Shared Function GoToTables() As DataTable()
        ' Account names, city names, and one M031 row with APP_KBN 12 and a user id, which the
        ' coupon test treats as a registered operator.
        Return {Table("M029", "ACCOUNT_TYPE_CD,ACCOUNT_TYPE_NM", {"G01", "支援金"}, {"C01", "クーポン"}),
                Table("M082", "CITY_CD,COUNTRY_NM", {"C1", "大阪"}, {"T1", "東京"}),
                Table("M031", "APP_KBN,USER_ID,URL", {"12", "X", "1"})}
    End Function

    <Fact>
    Public Sub DomesticTripGetsTheSubsidyLineAndAnElectronicCouponOption()
        Dim booking = BookingSet(#11/1/2020#, #11/3/2020#, False, True, "02|H01|2|50000")
        Dim t = GoToTables()
        Dim err = ""

        ' Two adults, two nights, and one hotel line of 2 × 50000.
        Dim orders = New GoToTravel().Calc("RT01", booking, t(0), Accounts(), t(1), err, t(2))

        Assert.Equal("", err)
        ' 35% of 100000 is 35000, booked as 2 × -17500; this line carries no class code.
        Assert.Equal("2|-17500|99|True|", Line(orders, "G01"))
        ' The coupon is one uncommitted line of 15000 with goods kind 05.
        Assert.Equal("1|15000|05|False|", Line(orders, "C01"))
        Dim coupon = booking.Tables("RES_OPTION").Rows(0)
        ' The coupon option is dated 15:00 on the departure day and placed in the booking's city;
        ' GOODS_SEQ 1 on the C01 line links to it.
        Assert.Equal({"地域限定クーポン", "2020/11/01 15:00", "C1", "1"}, {coupon("GOODS_NM"), coupon("DATE"), coupon("CITY_CD"), orders.Select("ACCOUNT_TYPE_CD = 'C01'")(0)("GOODS_SEQ")})
        Assert.StartsWith("※電子地域共通クーポン", CStr(coupon("REMARKS")))

        booking.Tables.Remove("RES_HOTEL")
        ' Without RES_HOTEL, a second call adds no second coupon option.
        Call New GoToTravel().Calc("RT01", booking, t(0), Accounts(), t(1), err, t(2))
        Assert.Equal(1, booking.Tables("RES_OPTION").Rows.Count)
    End Sub

    <Fact>
    Public Sub OverseasTripIsRefusedUntouched()
        Dim booking = BookingSet(#11/1/2020#, #11/3/2020#, False, True, "02|H01|2|50000")
        booking.Tables("PAGE_03").Rows(0)("OVERSEAS_DOMESTIC_KBN") = "01"
        Dim t = GoToTables()
        Dim err = ""

        Dim orders = New GoToTravel().Calc("RT01", booking, t(0), Accounts(), t(1), err, t(2))

        ' Overseas kind 01 is refused with a message, and the single order line comes back with no
        ' subsidy added.
        Assert.Equal("対象は国内ツアーまたは国内宿泊のみとなります", err)
        Assert.Equal(1, orders.Rows.Count)
    End Sub

    <Theory>
    <InlineData("RT01", 3, 2, 100000, -11600)>
    <InlineData("RT19", 3, 2, 100000, -11666)>
    <InlineData("RT01", 2, 0, 100000, -7000)>
    <InlineData("RT01", 1, 10, 1000000, -98000)>
    Public Sub SubsidyIs35PercentCappedPerPersonAndNight(rtCd As String, pax As Integer, nights As Integer, total As Integer, unit As Integer)
        Dim t = GoToTables()
        Dim err = ""

        ' The overload that takes the figures directly; the existing -5 G01 line is replaced by
        ' the new one.
        Dim orders = New GoToTravel().Calc(rtCd, "", "C1", "", OrderLines("02|H01|1|" & total, "99|G01|1|-5"), pax, nights, False, t(0), Accounts(), t(1), err, "2020/11/20", "2020/11/01")

        ' 35% of 100000 is 35000. For three people that is 11666.67 each, cut to 11600 for RT01
        ' but 11666 for RT19. Two people with no nights get 7000 each instead of 17500. One person
        ' for ten nights on 1000000 gets 98000 instead of 350000.
        Assert.Equal(pax & "|" & unit & "|99|True|", Line(orders, "G01"))
    End Sub

    <Theory>
    <InlineData("13", "C1", "2020/09/20", "2020/09/22", "(居住地 : 東京都)")>
    <InlineData("", "C1,T1", "2020/09/20", "2020/09/22", "(都市コード : T1)")>
    <InlineData("", "C9", "2020/09/20", "2020/09/22", "(都市コード : C9)")>
    <InlineData("13", "T1", "2020/10/01", "2020/10/03", Nothing)>
    <InlineData("13", "T1", "2020/10/01", "", Nothing)>
    <InlineData("", "C1", "2021/01/30", "2021/02/02", "(チェックアウト日は2/1までが対象)")>
    <InlineData("", "C1", "2020/12/20", "2020/12/28", "2020/12/28～2021/1/11 までは対象期間外です")>
    Public Sub IneligibleTripsLoseTheSubsidyLineAndSayWhy(prefecture As String, cities As String, dep As String, checkout As String, reason As String)
        Dim t = GoToTables()
        Dim err = ""

        ' Two people and two nights on 100000, with residence, cities and dates varied.
        Dim orders = New GoToTravel().Calc("RT01", "", cities, prefecture, OrderLines("02|H01|1|100000", "99|G01|1|-5"), 2, 2, False, t(0), Accounts(), t(1), err, checkout, dep)

        ' Eligible trips, including one with no checkout date, keep 2 × -17500 and no message. The
        ' others lose the G01 line, and the message holds the reason.
        If reason Is Nothing Then
            Assert.Equal("", err)
            Assert.Equal("2|-17500|99|True|", Line(orders, "G01"))
        Else
            Assert.Contains(reason, err)
            Assert.Null(Line(orders, "G01"))
        End If
    End Sub

    <Fact>
    Public Sub CouponNeedsARegisteredOperatorIdAndIsRoundedToThousands()
        Dim t = GoToTables()
        Dim isCoupon = False
        Dim unregistered = Table("M031", "APP_KBN,USER_ID,URL", {"12", "", ""})

        ' An M031 row with an empty user id gives no coupon and leaves isCoupon False.
        Dim orders = New GoToTravel().CalcCoupon("RT01", "", "C1", "", OrderLines("02|H01|1|103400"), 2, 2, False, t(0), Accounts(), t(1), "", isCoupon, "2020/11/03", "2020/11/01", unregistered)
        Assert.False(isCoupon)
        Assert.Null(Line(orders, "C01"))

        ' Leaving the M031 table out also gives no coupon.
        Call New GoToTravel().CalcCoupon("RT01", "", "C1", "", orders, 2, 2, False, t(0), Accounts(), t(1), "", isCoupon, "2020/11/03", "2020/11/01")
        Assert.False(isCoupon)

        ' With the registered operator the coupon is made: 15% of 103400 is 15510, rounded up to
        ' 16000.
        Call New GoToTravel().CalcCoupon("RT01", "", "C1", "", orders, 2, 2, False, t(0), Accounts(), t(1), "", isCoupon, "2020/11/03", "2020/11/01", t(2))
        Assert.True(isCoupon)
        Assert.Equal("1|16000|05|False|", Line(orders, "C01"))
    End Sub

End Class
