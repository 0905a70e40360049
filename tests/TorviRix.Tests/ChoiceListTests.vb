Imports TorviRix.src.kbn

''' <summary>The choice lists (code and label) filled by lang and allflg.</summary>
Public Class ChoiceListTests
    Inherits TestBase

    Private ReadOnly kbn As New SetKbn

    <Fact>
    Public Sub AccountKindListStartsWithTheBlankChoiceAndHasJapaneseLabels()
        ' allflg True puts a blank code with a blank label first, and lang 1 gives the Japanese
        ' labels.
        Dim dt = kbn.setACCOUNT_KBN("RT01", True, "1")

        Assert.Equal(",01,02,03", Codes(dt))
        Assert.Equal({"", "入金", "支払", "両方"}, dt.Select(Function(r) r.TEXT))
    End Sub

    <Theory>
    <InlineData("2", False, "01,02,03", "Income")>
    <InlineData("3", True, "", "")>
    <InlineData("9", False, "", Nothing)>
    Public Sub LangPicksTheLabelsAndAllflgTheBlankChoice(lang As String, allflg As Boolean, expected As String, firstText As String)
        ' Lang 2 gives English labels with no blank row. Lang 3 with allflg yields only the blank
        ' row. The unknown lang 9 without allflg yields an empty list, so FirstOrDefault returns
        ' Nothing.
        Dim dt = kbn.setACCOUNT_KBN("RT01", allflg, lang)

        Assert.Equal(expected, Codes(dt))
        Assert.Equal(firstText, dt.FirstOrDefault()?.TEXT)
    End Sub

    <Fact>
    Public Sub KbnClassListsKeepTheirCodesAcrossLanguages()
        Dim ticket As New M001_TICKET_KBN

        ' The same codes come back for lang 1 and lang 2; only the labels change, as the English
        ' label of the first row shows.
        Assert.Equal("0,1,2", Codes(ticket.setMILLAGE_KBN("", False, "1")))
        Assert.Equal("0,1,2", Codes(ticket.setMILLAGE_KBN("", False, "2")))
        Assert.Equal("NO MILLAGE", ticket.setMILLAGE_KBN("", False, "2")(0).TEXT)
        Assert.Equal("01,03", Codes(New M189_ACCOUNTING_RECEIPT_PAY_KBN().SetRECEIPT_PAY_STS("", False, "2")))
        Assert.Equal("1,2,3,4,5,6,7,8", Codes(New M017_GOODS_KBN().SetAUTHENTICATION_KBN("", False, "2")))
        Assert.Equal("01,02,03,04,05", Codes(kbn.setCONTENTS_KBN(False, "2")))
    End Sub

    <Theory>
    <InlineData("RT40")>
    <InlineData("RT19")>
    <InlineData("")>
    Public Sub PayMethodListOffersEachCodeOnce(rtCd As String)
        ' For each shop code, including the empty one, the list must be non-empty and no VALUE may
        ' appear twice.
        Dim dt = New T048_RECEIPT_DATA_KBN().setPAY_METHOD_KBN(rtCd, False, "1")

        Assert.NotEmpty(dt)
        Assert.Equal(dt.Count, dt.Select(Function(r) r.VALUE).Distinct().Count())
    End Sub

    <Theory>
    <InlineData("01", "ツインまたはダブル", False)>
    <InlineData("02", "セミダブル", False)>
    <InlineData("", "セミダブル (国内)", True)>
    <InlineData("", "指定なし", True)>
    Public Sub RoomTypesFollowTheOverseasOrDomesticKind(kind As String, label As String, hasBoth As Boolean)
        ' The kind 01 and kind 02 lists lack one of codes 9 and 11, while the empty kind offers
        ' both. Every list ends with code 99.
        Dim dt = kbn.SetROOM_TYPE_KBN("RT01", False, "2", kind)

        Assert.Contains(dt, Function(r) r.TEXT = label)
        Assert.Equal(hasBoth, dt.Any(Function(r) r.VALUE = "9") And dt.Any(Function(r) r.VALUE = "11"))
        Assert.Equal("99", dt.Last().VALUE)
    End Sub

    <Fact>
    Public Sub YearAndDayListsCountFromToday()
        Dim birth = kbn.set_YYYY_FOR_BIRTH(False, True)
        Dim settle = kbn.set_YYYY_FOR_SETTLE(False, False)
        Dim blank = kbn.set_YYYY_For_Brank(True, True)

        ' The birth list has a blank first row, then the current year down to 100 years back: 1 +
        ' 101 = 102 rows.
        Assert.Equal(102, birth.Count)
        Assert.Equal({"", CStr(Today.Year), CStr(Today.Year - 100)}, {birth(0).VALUE, birth(1).VALUE, birth(101).VALUE})
        ' The settle list has no blank row and holds 20 years, the last one 19 years ahead.
        Assert.Equal(20, settle.Count)
        Assert.Equal(CStr(Today.Year + 19), settle.Last().VALUE)
        ' set_YYYY_For_Brank shows "----" over an empty value and ends at next year.
        Assert.Equal({"----", "", CStr(Today.Year + 1)}, {blank(0).TEXT, blank(0).VALUE, blank.Last().VALUE})
        ' set_DD_ with a blank row and 29 gives the blank code followed by 1 to 29.
        Assert.Equal(",1,2,3,4,5,6,7,8,9,10,11,12,13,14,15,16,17,18,19,20,21,22,23,24,25,26,27,28,29", Codes(kbn.set_DD_(True, 29)))
        Assert.Equal(3, kbn.set_YYYY(False).Count)
    End Sub

    <Theory>
    <InlineData("C1", "1", "専用車（お出迎え）")>
    <InlineData("C1", "2", "Private Car（PICK UP）")>
    <InlineData("ZZ", "1", "")>
    <InlineData("S1", "3", "")>
    Public Sub OptionKindLabelIsLookedUpByCodeAndLang(code As String, lang As String, expected As String)
        ' An unknown code or an unknown lang gives an empty label, not Nothing.
        Assert.Equal(expected, kbn.getOPTION_KBN(code, lang))
    End Sub

End Class
