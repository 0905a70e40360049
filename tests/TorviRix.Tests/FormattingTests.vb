''' <summary>Value formatting (SetValue, MoneyComma, WeekString and the small helpers).</summary>
Public Class FormattingTests
    Inherits TestBase

    ''' <summary>
    ''' One SetValue instance is shared by all the tests here.
    ''' </summary>
    Private ReadOnly sv As New SetValue

    <Fact>
    Public Sub PricesMoneyAndWeekdaysAreFormattedForDisplay()
        ' 1234.5 rounds up to 1,235, so halves round away from zero, not to even.
        Assert.Equal("1,235", sv.Price(1234.5))
        Assert.Equal("1,234,567", New MoneyComma().add("1234567", ""))
        ' Digit 1 is Monday; "531" is printed in weekday order Monday, Wednesday, Friday, not in
        ' the input order.
        Assert.Equal("月水金", New WeekString().change("531"))
    End Sub

    <Theory>
    <InlineData("146", "1  4 6 ")>
    <InlineData("1 3", "1 3    ")>
    <InlineData("18", "")>
    <InlineData("", "")>
    Public Sub WeekDigitsGoIntoSevenSlots(digits As String, expected As String)
        ' Each digit d lands in slot d of seven, and spaces in the input are ignored; a digit
        ' outside 1 to 7 (8) empties the whole result.
        Assert.Equal(expected, sv.setWeek(digits))
    End Sub

    <Fact>
    Public Sub WeekdayNamesAndDigitsConvertBothWays()
        Assert.Equal("1 3    ", sv.setWeekToNumber("月水"))
        Assert.Equal("月水", sv.setNumberToWeek("1 3    "))
        Assert.Equal("", New WeekString().change("8x"))
    End Sub

    <Theory>
    <InlineData("JL123", "JL 123")>
    <InlineData("JL12345", "JL12345")>
    <InlineData("J1", "J1")>
    <InlineData("JLabc", "JL    ")>
    <InlineData(Nothing, "")>
    Public Sub FlightNumberIsPaddedToFourAfterTheCarrier(flight As String, expected As String)
        ' The two carrier characters are kept and the number is left-padded with spaces to four;
        ' five digits stay as is, too-short input is returned unchanged, and a non-numeric part
        ' becomes four spaces.
        Assert.Equal(expected, CStr(sv.setFlight(flight)))
    End Sub

    <Fact>
    Public Sub RoundingHelpersRoundAwayFromOrTowardZero()
        ' A negative digit count rounds left of the point: 12500 goes to 13000, and 2.5 goes to 3,
        ' so halves round away from zero.
        Assert.Equal(13000, sv.ToRound(12500, -3))
        Assert.Equal(3, sv.ToRound(2.5, 0))
        Assert.Equal(1.3, sv.ToRound(1.25, 1), 6)
        ' ToRoundUp moves away from zero on both signs (-1.231 to -1.24); ToRoundDown moves toward
        ' zero (-1.239 to -1.23).
        Assert.Equal(1.24, sv.ToRoundUp(1.231, 2), 6)
        Assert.Equal(-1.24, sv.ToRoundUp(-1.231, 2), 6)
        Assert.Equal(-1.23, sv.ToRoundDown(-1.239, 2), 6)
        Assert.Equal(1200, sv.ToRoundDown(1299, -2), 6)
    End Sub

    <Theory>
    <InlineData(1780, 1500)>
    <InlineData(1234, 1000)>
    <InlineData(750, 500)>
    <InlineData(99, 0)>
    <InlineData(-1234, -1000)>
    Public Sub RoundDown500FollowsTheHundredsDigit(value As Double, expected As Integer)
        ' The hundreds digit decides: 1780 has 7, at least 5, so it gives 1000 + 500; 1234 has 2,
        ' so 1000; negatives move toward zero.
        Assert.Equal(expected, sv.ToRoundDown500(value))
    End Sub

    <Theory>
    <InlineData("930", "09:30")>
    <InlineData("9:30", "09:30")>
    <InlineData("2400", "24:00")>
    <InlineData("2460", "")>
    <InlineData("93", "")>
    <InlineData("ab:c", "")>
    Public Sub HourMinuteTextIsCheckedAndColoned(text As String, expected As String)
        ' Three digits get a leading zero; 24:00 is accepted but minute 60 is not; two digits or
        ' letters give "".
        Assert.Equal(expected, sv.SetHHMM(text))
    End Sub

    <Fact>
    Public Sub AmountsGetCommasAndTheYenMark()
        ' AddColonHHMM pads with a space rather than a zero, and input that already holds a colon
        ' is returned unchanged.
        Assert.Equal(" 9:30", sv.AddColonHHMM("930"))
        Assert.Equal("12:345", sv.AddColonHHMM("12:345"))
        ' Two decimals are kept only when the fraction is non-zero (12.00 gives 12); text that is
        ' not a number gives "0".
        Assert.Equal("1,234.50", sv.AddComma("1234.5"))
        Assert.Equal("12", sv.AddComma("12.00"))
        Assert.Equal("0", sv.AddComma("abc"))
        ' Yen truncates 1234.9 to 1,234 and puts a backslash in front; Yen2 uses the full-width
        ' mark and rejects a backslash-prefixed input with "0".
        Assert.Equal("\1,234", sv.Yen("1234.9"))
        Assert.Equal("0", sv.Yen("05"))
        Assert.Equal("￥100", sv.Yen2("100"))
        Assert.Equal("0", sv.Yen2("\100"))
        Assert.Equal("", sv.Price(Nothing))
        Assert.Equal("0", sv.Price("x"))
        Assert.Equal("1,234.50", sv.Price(1234.5, "USD"))
        Assert.Equal("1,235", sv.Price(1234.5, ""))
        ' A zero amount is replaced by the second argument.
        Assert.Equal("-", New MoneyComma().add("0", "-"))
        Assert.Equal("-5", New MoneyComma().add("-5", ""))
    End Sub

    <Fact>
    Public Sub EmptyAndNullValuesBecomeDefaults()
        ' A single row whose column A holds an empty string, used for the SetRowValue defaults.
        Dim row = Table("T", "A", {""}).Rows(0)

        Assert.Equal(0, sv.setNumeric(DBNull.Value))
        Assert.Equal(0, sv.setNumeric("abc"))
        Assert.Equal(2, sv.setNumeric(2.5))
        Assert.False(sv.setBoolean(DBNull.Value))
        Assert.True(sv.setBoolean("True"))
        ' setFare strips the leading backslash before parsing; text that fails to parse gives 0.
        Assert.Equal(1000.0, sv.setFare("\1000"))
        Assert.Equal(0.0, sv.setFare("x"))
        ' DBNull becomes the 1900/01/01 placeholder, which setDispDate in turn shows as empty.
        Assert.Equal("1900/01/01", sv.setDate(DBNull.Value))
        Assert.Equal("", sv.setDispDate("1900/01/01 0:00:00"))
        ' The single-digit hour is padded to 09:05; unparsable text and Nothing both give "".
        Assert.Equal("2024/07/01 09:05", sv.SetDispDateTime("2024/07/01 9:05"))
        Assert.Equal("", sv.SetDispDateTime("abc"))
        Assert.Equal("", sv.SetDispDateTime(Nothing))
        Assert.Equal("", sv.setNothingValue(DBNull.Value))
        Assert.False(New CheckValue().isValid(DBNull.Value))
        ' A missing column gives "", and an empty value takes the supplied default "d".
        Assert.Equal("", sv.SetRowValue(row, "MISSING"))
        Assert.Equal("d", sv.SetRowValue(row, "A", "d"))
        ' The apostrophe is escaped too, as &#39;, alongside <, > and &.
        Assert.Equal("&lt;a href=&#39;x&#39;&gt;&amp;", sv.setNothingValueWeb("<a href='x'>&"))
        ' Only the text after " : " is kept; text without the separator comes back unchanged.
        Assert.Equal("財務", sv.SetACCOUNT_TYPE_NM("06 : 財務"))
        Assert.Equal("財務", sv.SetACCOUNT_TYPE_NM("財務"))
    End Sub

    <Fact>
    Public Sub DatesAreWrittenInJapaneseOrEnglish()
        ' True appends the weekday in brackets; 1900/01/01 gives "" and unparsable text is
        ' returned unchanged.
        Assert.Equal("2024年7月5日(金)", sv.SetDateJP("2024/07/05", True))
        Assert.Equal("", sv.SetDateJP("1900/01/01", False))
        Assert.Equal("abc", sv.SetDateJP("abc", False))
        Assert.Equal("2024/7/5(Fri)", sv.SetDateEN("2024/07/05", True))
        Assert.Equal(New Date(2024, 7, 5, 9, 3, 0), sv.SetDateTIme("2024/07/05", "09", "03"))
        ' Minute 75 is invalid, so the 1900/01/01 placeholder is returned.
        Assert.Equal(New Date(1900, 1, 1), sv.SetDateTIme("2024/7/5", "", "75"))
        ' Hour 24 rolls over to midnight of the next day.
        Assert.Equal(New Date(2024, 7, 6, 0, 0, 0), sv.SetDateTIme("2024/07/05", "24", "00"))
    End Sub

    <Fact>
    Public Sub DepartmentCodesAreQuotedForSql()
        Dim two = Table("D", "DEPARTMENT_CD", {"A"}, {"B'C"})

        ' Single quotes inside a code are doubled, as in B''C.
        Assert.Equal("'A','B''C',''", sv.getDEPARTMENT_CDS(two))
        Assert.Equal("'A'", sv.getDEPARTMENT_CDS(Table("D", "DEPARTMENT_CD", {"A"})))
        ' Each code becomes a contains-match LIKE, joined with OR.
        Assert.Equal("DEPARTMENT_CD LIKE '%A%' OR DEPARTMENT_CD LIKE '%B''C%'", sv.getDEPARTMENT_CDS_FOR_SELECT(two))
        Dim ds = SetOf(two)
        Assert.True(sv.IsExistsTable(ds, "D"))
        Assert.False(sv.IsExistsTable(ds, "X"))
    End Sub

    <Theory>
    <InlineData("HND", 2670)>
    <InlineData("SPK", 1030)>
    <InlineData("hnd", 0)>
    Public Sub AirportFacilityFeeIsLookedUpByCode(code As String, fee As Integer)
        ' The lookup is case-sensitive: lowercase "hnd" is unknown and gives 0.
        Assert.Equal(fee, sv.getDomeAirportFacilityFee(code))
    End Sub

    <Theory>
    <InlineData(Nothing, False)>
    <InlineData("", False)>
    <InlineData(" ", True)>
    <InlineData(0, True)>
    Public Sub OnlyNothingNullAndEmptyAreInvalid(value As Object, expected As Boolean)
        ' Only Nothing and "" are invalid; a space and the number 0 both count as values.
        Assert.Equal(expected, New CheckValue().isValid(value))
    End Sub

    <Theory>
    <InlineData("2000/12/01", "2024/06/15", 23)>
    <InlineData("2000/06/15", "2024/06/15", 24)>
    <InlineData("x", "2024/06/15", 0)>
    Public Sub AgeCountsWholeYearsAtTheDate(birth As String, at As String, age As Integer)
        ' The birthday in December has not come by 15 June, so 23; an unparsable date gives 0.
        Assert.Equal(age, New CalcAgeByBirth().calc(birth, at))
    End Sub

    <Fact>
    Public Sub AgeWithoutADateCountsToToday()
        ' Without a second argument the age is counted at today's date.
        Assert.Equal(30, New CalcAgeByBirth().calc(Today.AddYears(-30).ToString("yyyy/MM/dd")))
    End Sub

    <Theory>
    <InlineData(1005, 8, 80)>
    <InlineData(-1005, 10, -100)>
    <InlineData(0, 10, 0)>
    Public Sub TaxIsCutTowardZero(price As Decimal, rate As Decimal, tax As Decimal)
        ' 1005 at 8% is 80.4, giving 80; -1005 at 10% is -100.5, giving -100, so both signs are
        ' cut toward zero.
        Assert.Equal(tax, New PriceUtil().GetTax(price, rate))
    End Sub

    <Fact>
    Public Sub IncludedTaxIsTakenOutOfTheGrossPrice()
        ' The tax inside a gross price is price × rate / (100 + rate): 1100 × 10 / 110 = 100, and
        ' 1000 × 8 / 108 = 74.07, giving 74.
        Assert.Equal(100D, New PriceUtil().GetIncludedTax(1100, 10))
        Assert.Equal(74D, New PriceUtil().GetIncludedTax(1000, 8))
    End Sub

    <Fact>
    Public Sub WebTextIsEscapedAndMessagesAreNotRepeated()
        Dim check As New WebDataCheck
        Dim text = "a_b%"
        Dim msg = ""

        ' Both methods change their ByRef argument: text becomes a contains pattern, msg collects
        ' messages.
        check.EscapeString(text)
        check.createMsg(msg, "E1")
        check.createMsg(msg, "E1")
        check.createMsg(msg, "E2")

        ' _ and % are escaped with #, and the whole is wrapped in % on both sides.
        Assert.Equal("%a#_b#%%", text)
        ' The second E1 is skipped; each message ends with the literal two characters \n, since VB
        ' string literals do not treat backslash as an escape.
        Assert.Equal("E1\nE2\n", msg)
    End Sub

    <Fact>
    Public Sub SmallFlagsAndTextsFollowTheirCodes()
        Assert.True(New MinixFlg().check("DWS"))
        Assert.False(New MinixFlg().check("ABC"))
        ' Every + becomes a space, in both body and subject.
        Assert.Equal("a b c", New MailSetManager().body("a+b+c"))
        Assert.Equal("a b", New MailSetManager().subject("a+b"))
        ' The text for "WTB" starts with the IU line; an unknown code starts with ES, and an empty
        ' code leaves the IU line out entirely.
        Assert.StartsWith("IU : 情報のみ (予定日なし)" & vbCrLf, New SetText().SetRES_STATUS_KBN_TEXT("WTB"))
        Assert.StartsWith("ES : 見積中", New SetText().SetRES_STATUS_KBN_TEXT("X"))
        Assert.DoesNotContain("IU :", New SetText().SetRES_STATUS_KBN_TEXT(""))
    End Sub

End Class
