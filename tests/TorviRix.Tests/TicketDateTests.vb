''' <summary>Overseas ticket calendar, limits, classes, status and names; business days.</summary>
Public Class TicketDateTests
    Inherits TestBase

    ''' <summary>
    ''' The code "P03M" gives a validity of 84 days, which is three 28-day months. The same month
    ''' length gives 28 for "P1M" below.
    ''' </summary>
    <Fact>
    Public Sub TicketTypeNameAndDaysAreReadFromTheTypeCode()
        Dim names As New OverSeasTicketTypeNm

        Assert.Equal("2名以上 3泊以上 3ヶ月間 (復路変更可能)", names.getTicketTypeNm(2, 3, "P03M"))
        Assert.Equal(84, names.getTicketTypeDays("P03M"))
    End Sub

    ''' <summary>
    ''' The first letter of the code picks the return wording: P gives the changeable-return text
    ''' and F the unchangeable one, while "ONWY" gives the one-way text and 0 days. The unit letter
    ''' sets the days, with D as days, M as 28-day months and Y as 360-day years. Three-digit codes
    ''' such as "030" are taken as days and keep their leading zeros in the name. The smart name
    ''' drops the nights part, and "X" leaves only the party prefix.
    ''' </summary>
    <Theory>
    <InlineData("ONWY", "2名以上 (片道)", "2名以上 (片道)", 0)>
    <InlineData("F14D", "2名以上 3泊以上 14日間 (復路変更不可)", "2名以上 14日間 (復路変更不可)", 14)>
    <InlineData("P01Y", "2名以上 3泊以上 1年間 (復路変更可能)", "2名以上 1年間 (復路変更可能)", 360)>
    <InlineData("P1M", "2名以上 3泊以上 1ヶ月間 (復路変更可能)", "2名以上 1ヶ月間 (復路変更可能)", 28)>
    <InlineData("P030", "2名以上 3泊以上 030日間 (復路変更可能)", "2名以上 030日間 (復路変更可能)", 30)>
    <InlineData("F007", "2名以上 3泊以上 007日間 (復路変更不可)", "2名以上 007日間 (復路変更不可)", 7)>
    <InlineData("X", "2名以上 ", "2名以上 ", Nothing)>
    Public Sub TicketTypeUnitDecidesNameAndValidity(code As String, name As String, smart As String, days As Integer?)
        Dim names As New OverSeasTicketTypeNm

        Assert.Equal(name, names.getTicketTypeNm(2, 3, code))
        Assert.Equal(smart, names.getTicketTypeNmForSmart(2, code))
        ' No day count is asserted for "X", so only the names are checked for it.
        If days.HasValue Then Assert.Equal(days.Value, names.getTicketTypeDays(code))
    End Sub

    ''' <summary>
    ''' Only a multi-segment booking on KE or OZ changes status, GK to QK and HK to NN. A single
    ''' segment, or carrier JL, keeps the status given.
    ''' </summary>
    <Theory>
    <InlineData("GK", "KE", True, "QK")>
    <InlineData("HK", "OZ", True, "NN")>
    <InlineData("GK", "KE", False, "GK")>
    <InlineData("GK", "JL", True, "GK")>
    Public Sub MultiSegmentKoreanBookingsChangeStatus(status As String, carrier As String, multi As Boolean, expected As String)
        Assert.Equal(expected, New OverSeasTicketBookingStatus().getBookingStatus(status, carrier, multi))
    End Sub

    ''' <summary>
    ''' x is the weekday column starting at Sunday and y is the week row. The 1st sits at column 3
    ''' of row 0, Sunday the 5th opens row 1, and Thursday of row 4 is the 30th. Saturday of row 4
    ''' falls after the 31-day month, so it is empty. Day numbers are padded to two characters.
    ''' </summary>
    <Theory>
    <InlineData(3, 0, " 1")>
    <InlineData(2, 0, "")>
    <InlineData(0, 1, " 5")>
    <InlineData(4, 4, "30")>
    <InlineData(6, 4, "")>
    Public Sub CalendarCellShowsItsDayOfTheMonth(x As Integer, y As Integer, expected As String)
        ' May 2024 starts on a Wednesday.
        Assert.Equal(expected, New OverSeasTicketCalendar().GetXYDay(x, y, #5/1/2024#, 31))
    End Sub

    ''' <summary>
    ''' Every fare table in this class covers 2024 only, so any 2025 date falls outside all rows.
    ''' </summary>
    Private Shared ReadOnly Year2024 As Object() = {#1/1/2024#, #12/31/2024#}

    ''' <summary>
    ''' A base fare that is valid every weekday, a TYO surcharge for week "1", and spot surcharges
    ''' on 2024/07/01 for both TYO and LAX. Rows for a changed departure date and a blackout return
    ''' date are added only when those arguments are given.
    ''' </summary>
    Private Shared Function Fares(Optional alterDate As Object = Nothing, Optional blackout As Object = Nothing) As DataSet
        Dim base = Table("M010_TICKET_FARE", "FROM_DATE:T,TO_DATE:T,RES_FROM_DATE:T,WEEK,SALE_FARE_ADULT:I,SALE_FARE_CHILD:I,SALE_FARE_INFANT:I",
                         Year2024.Concat({#1/1/2000#, "1234567", 20000, 15000, 3000}).ToArray())
        Return SetOf(base,
            Table("M011_TICKET_FARE_WEEK", "FROM_DATE:T,TO_DATE:T,DEP_PLACE,WEEK,ADD_FARE_ADULT:I,ADD_FARE_CHILD:I,ADD_FARE_INFANT:I",
                  Year2024.Concat({"TYO", "1", 500, 300, 0}).ToArray()),
            Table("M012_TICKET_FARE_SPOT", "FROM_DATE:T,TO_DATE:T,DEP_PLACE,BOARD_DATE:T,ADD_FARE_ADULT:I,ADD_FARE_CHILD:I,ADD_FARE_INFANT:I",
                  Year2024.Concat({"TYO", #7/1/2024#, 1000, 500, 0}).ToArray(), Year2024.Concat({"LAX", #7/1/2024#, 2000, 0, 0}).ToArray()),
            Table("M013_TICKET_FARE_ALTER_DATE", "FROM_DATE:T,TO_DATE:T,BOARD_DATE:T,ALTER_DEP_DATE:T",
                  If(alterDate Is Nothing, New Object()() {}, {Year2024.Concat({#7/1/2024#, alterDate}).ToArray()})),
            Table("M067_TICKET_BLACKOUT", "RET_DATE:T", If(blackout Is Nothing, New Object()() {}, {New Object() {blackout}})))
    End Function

    ''' <summary>
    ''' 2024/07/01 is a Monday, so TYO takes both surcharges: the adult fare is 20,000 + 1,000 + 500
    ''' = 21,500 and the child fare is 15,000 + 500 + 300 = 15,800. OSA matches neither surcharge
    ''' and gets the base fare. A 2025 date matches no row, so all three fares come back empty.
    ''' </summary>
    <Theory>
    <InlineData("TYO", "2024/07/01", "21,500", "15,800", "3,000")>
    <InlineData("OSA", "2024/07/01", "20,000", "15,000", "3,000")>
    <InlineData("TYO", "2025/07/01", "", "", "")>
    Public Sub GoingFareAddsSpotAndWeekdaySurchargesToTheBaseFare(place As String, day As String, adult As String, child As String, infant As String)
        ' The three strings are filled in by the call.
        Dim a = "", c = "", i = ""

        Call New OverSeasTicketCalendar("-").GetGoingTriff(CDate(day), place, Fares(), a, c, i)

        Assert.Equal({adult, child, infant}, {a, c, i})
    End Sub

    <Fact>
    Public Sub GoingFareFromTheBaseTableAloneHasNoSurcharges()
        Dim a = "", c = "", i = ""

        ' This overload reads only the base table, so the TYO surcharges that apply on this date
        ' are not added.
        Call New OverSeasTicketCalendar("-").GetGoingTriff(#7/1/2024#, Fares().Tables("M010_TICKET_FARE"), a, c, i)

        Assert.Equal({"20,000", "15,000", "3,000"}, {a, c, i})
    End Sub

    ''' <summary>
    ''' For a TYO return, only the LAX spot surcharge of 2,000 is applied, and the zero child and
    ''' infant amounts come back as a single space. A changed date inside 2024 adds the base fare as
    ''' well, giving 22,000. A changed date in 2025, or a blackout on the return date, empties all
    ''' three.
    ''' </summary>
    <Theory>
    <InlineData(Nothing, Nothing, "2,000", " ", " ")>
    <InlineData("2024/07/02", Nothing, "22,000", "15,000", "3,000")>
    <InlineData("2025/07/02", Nothing, "", "", "")>
    <InlineData(Nothing, "2024/07/01", "", "", "")>
    Public Sub ReturnFareTakesOtherPlacesSurchargesAndTheBaseOnlyOnAChangedDate(alterDate As String, blackout As String, adult As String, child As String, infant As String)
        Dim a = "", c = "", i = ""
        ' The dates are boxed as Object so that Nothing still means "add no row" to Fares.
        Dim fareSet = Fares(If(alterDate Is Nothing, Nothing, CType(CDate(alterDate), Object)), If(blackout Is Nothing, Nothing, CType(CDate(blackout), Object)))

        Call New OverSeasTicketCalendar("-").GetReturnTriff(#7/1/2024#, "TYO", fareSet, a, c, i)

        Assert.Equal({adult, child, infant}, {a, c, i})
    End Sub

    ''' <summary>
    ''' One limit row spans all dates, with base days running from 999 down to 20. The extra row has
    ''' kind A, a 10-to-5 window and 0 limit days.
    ''' </summary>
    Private Shared Function Limits(kind As String, limitDays As Integer, Optional extra As Boolean = False) As DataTable
        Dim dt = Table("M016_TICKET_LIMIT", "FROM_DATE:T,TO_DATE:T,FROM_BASE_DAYS:I,TO_BASE_DAYS:I,LIMIT_KBN,LIMIT_DAYS:I",
                       {#1/1/2000#, #1/1/2100#, 999, 20, kind, limitDays})
        If extra Then dt.Rows.Add(#1/1/2000#, #1/1/2100#, 10, 5, "A", 0)
        Return dt
    End Function

    ''' <summary>The first departure at least 30 days ahead whose date minus back days falls on the day.</summary>
    Private Shared Function DepartureFor(day As DayOfWeek, back As Integer) As Date
        ' The loop moves forward at most six days to reach the wanted weekday, so the result is
        ' always 30 to 36 days ahead.
        Dim dep = Today.AddDays(30)
        Do Until dep.AddDays(-back).DayOfWeek = day
            dep = dep.AddDays(1)
        Loop
        Return dep
    End Function

    ''' <summary>
    ''' With kind A and 7 limit days, the limit is 9 days before departure. If that day is a
    ''' Saturday it moves back to the Friday, 10 days before. If it is a Sunday it moves back to the
    ''' Friday, 11 days before.
    ''' </summary>
    <Theory>
    <InlineData(DayOfWeek.Wednesday, 9)>
    <InlineData(DayOfWeek.Saturday, 10)>
    <InlineData(DayOfWeek.Sunday, 11)>
    Public Sub LimitIsDaysBeforeDepartureLessTwoAndOffTheWeekend(day As DayOfWeek, expectedBack As Integer)
        Dim dep = DepartureFor(day, 9)

        Assert.Equal(dep.AddDays(-expectedBack).ToString("yyyy/MM/dd"), New OverSeasTicketLimit().getLimitDate(dep, Limits("A", 7)))
    End Sub

    ''' <summary>
    ''' Kind C with 5 limit days expects 17 days before departure.
    ''' </summary>
    <Fact>
    Public Sub LimitKindsCountFromTodayOrTheWindowAndNoRuleMeansPassed()
        Dim limit As New OverSeasTicketLimit
        Dim dep = DepartureFor(DayOfWeek.Wednesday, 17)

        Assert.Equal(dep.AddDays(-17).ToString("yyyy/MM/dd"), limit.getLimitDate(dep, Limits("C", 5)))
        ' A departure 10 days ahead lies below the row's 20-day lower bound, and the expected
        ' result is a date five days in the past.
        Assert.Equal(Today.AddDays(-5).ToString("yyyy/MM/dd"), limit.getLimitDate(Today.AddDays(10), Limits("A", 7)))
        ' Kind B counts forward from today. With limit days set to the target's distance plus two,
        ' the result is the target date itself.
        Assert.Equal(DepartureFor(DayOfWeek.Wednesday, 0).ToString("yyyy/MM/dd"),
                     limit.getLimitDate(dep.AddDays(100), Limits("B", (DepartureFor(DayOfWeek.Wednesday, 0) - Today).Days + 2)))
    End Sub

    ''' <summary>
    ''' Both the Wednesday limit day and the day before it are holidays, so getLimitDate2 lands on
    ''' the Monday, 11 days before departure.
    ''' </summary>
    <Fact>
    Public Sub HolidaysAndNonSalesDaysPushTheLimitEarlier()
        Dim limit As New OverSeasTicketLimit
        Dim dep = DepartureFor(DayOfWeek.Wednesday, 9)
        Dim holidays = Table("M006_HOLIDAY", "HOLIDAY_YMD", {dep.AddDays(-9).ToString("yyyy/MM/dd")}, {dep.AddDays(-10).ToString("yyyy/MM/dd")})

        Assert.Equal(dep.AddDays(-11).ToString("yyyy/MM/dd"), limit.getLimitDate2(dep, Limits("A", 7), holidays))
        ' With an empty holiday table, getLimitDateNew lands one day later than getLimitDate does
        ' for the same input.
        Assert.Equal(dep.AddDays(-8).ToString("yyyy/MM/dd"), limit.getLimitDateNew(dep, Limits("A", 7), Table("H", "HOLIDAY_YMD")))
        ' With "3" and a departure four days later, the expected limit is 13 days before that
        ' departure.
        Assert.Equal(dep.AddDays(-9).ToString("yyyy/MM/dd"), limit.getLimitDateNew(dep.AddDays(4), "3", Limits("A", 7), Table("H", "HOLIDAY_YMD")))
    End Sub

    ''' <summary>
    ''' For rows (5, 10) and (20, 3), getTejimai gives "20" and getTejimaiMax gives "10".
    ''' </summary>
    <Fact>
    Public Sub ArrangementDeadlineUsesTheRowWithTheSmallestOrLargestWindow()
        Dim limit As New OverSeasTicketLimit
        Dim rows = Table("M016", "LIMIT_DAYS:I,TO_BASE_DAYS:I", {5, 10}, {20, 3})

        Assert.Equal("20", limit.getTejimai(rows))
        Assert.Equal("10", limit.getTejimaiMax(rows))
        ' Clone copies only the columns, so the table is empty and the result is "90". A single
        ' all-zero row gives "1" from the max variant.
        Assert.Equal("90", limit.getTejimai(rows.Clone()))
        Assert.Equal("1", limit.getTejimaiMax(Table("M016", "LIMIT_DAYS:I,TO_BASE_DAYS:I", {0, 0})))
    End Sub

    ''' <summary>
    ''' A departure 10 days ahead is below the limit row's range. The expectations are today plus 20
    ''' for the limit, departure plus 7 or plus 20 by kind, and tomorrow once the extra row matches.
    ''' </summary>
    <Fact>
    Public Sub CalendarLimitAndStartDateFallBackToToday()
        Dim cal As New OverSeasTicketCalendar
        Dim dep = Today.AddDays(10)

        Assert.Equal(Today.AddDays(20).ToString("yyyy/MM/dd"), cal.getLimitDate(dep, Limits("A", 7)))
        Assert.Equal(dep.AddDays(7).ToString("yyyy/MM/dd"), cal.getResStartDate(dep, Limits("A", 7)))
        Assert.Equal(dep.AddDays(20).ToString("yyyy/MM/dd"), cal.getResStartDate(dep, Limits("B", 7)))
        Assert.Equal(Today.AddDays(1).ToString("yyyy/MM/dd"), cal.getResStartDate(dep, Limits("A", 7, True)))
    End Sub

    ''' <summary>
    ''' The fare is valid on weekdays "12345". Monday 2024/07/01 gives all four classes, while
    ''' Sunday 2024/06/30 clears every preset "x" to empty.
    ''' </summary>
    <Theory>
    <InlineData("2024/07/01", "Y,B,C,M")>
    <InlineData("2024/06/30", ",,,")>
    Public Sub BookingClassesComeFromTheFareOnTheDepartureWeekday(day As String, expected As String)
        Dim fares = Table("M010", "FROM_DATE:T,TO_DATE:T,RES_FROM_DATE:T,WEEK,GOING_CLASS_1,GOING_CLASS_2,RETURN_CLASS_1,RETURN_CLASS_2",
                          Year2024.Concat({#1/1/2000#, "12345", "Y", "B", "C", "M"}).ToArray())
        Dim g1 = "x", g2 = "x", r1 = "x", r2 = "x"

        Call New OverSeasTicketBookingClass().getBookingClass(CDate(day), fares, g1, g2, r1, r2)

        Assert.Equal(expected, String.Join(",", g1, g2, r1, r2))
    End Sub

    ''' <summary>
    ''' The single holiday, 2024/07/15, is a Monday.
    ''' </summary>
    Private Shared ReadOnly Holidays As DataTable = Table("M033_RT_HOLIDAY", "HOLIDAY_YMD:T", {#7/15/2024#})

    ''' <summary>
    ''' The expected result is True for Saturday 2024/07/13 and for the holiday, and False for
    ''' Tuesday 2024/07/09.
    ''' </summary>
    <Theory>
    <InlineData("2024/07/13", True)>
    <InlineData("2024/07/15", True)>
    <InlineData("2024/07/09", False)>
    Public Sub DayIsOffSaleOnNonWorkingDaysAndHolidays(day As String, offSale As Boolean)
        Assert.Equal(offSale, New RtUtil().isOnSale(CDate(day), " ", Holidays))
    End Sub

    ''' <summary>
    ''' From Saturday 2024/07/13 with weekdays "12345", the Sunday and the Monday holiday are
    ''' skipped, giving Tuesday the 16th. A day that is already a sale day is returned as is. With
    ''' "6" only Saturdays qualify, so Sunday the 14th moves to the 20th.
    ''' </summary>
    <Fact>
    Public Sub NextSaleDaySkipsTheWeekendAndHolidays()
        Dim rt As New RtUtil

        Assert.Equal(#7/16/2024#, rt.getNextOnSaleDay(#7/13/2024#, "12345", Holidays))
        Assert.Equal(#7/9/2024#, rt.getNextOnSaleDay(#7/9/2024#, "12345", Holidays))
        Assert.Equal(#7/20/2024#, rt.getNextOnSaleDay(#7/14/2024#, "6", Holidays))
    End Sub

    ''' <summary>
    ''' RT01 and ASX count as TG users and RT02 does not. Only ASX is inactive for privacy and
    ''' images, and passing False as the second argument makes isInactiveImage false for every code.
    ''' </summary>
    <Theory>
    <InlineData("RT01", True, False)>
    <InlineData("ASX", True, True)>
    <InlineData("RT02", False, False)>
    Public Sub SiteCodesDecideOrderingAndPrivacy(rtCd As String, tg As Boolean, inactive As Boolean)
        Dim rt As New RtUtil

        Assert.Equal(tg, rt.isTgUser(rtCd))
        Assert.Equal(inactive, rt.isInactivePrivacy(rtCd))
        Assert.Equal(inactive, rt.isInactiveImage(rtCd))
        Assert.False(rt.isInactiveImage(rtCd, False))
    End Sub

End Class
