Namespace util
Partial Public Class SetKbn

    ''' <summary>
    ''' The entries depend only on OVERSEAS_DOMESTIC_KBN, and the labels are Japanese whatever lang
    ''' is passed. A code must keep one meaning across all three branches, because the Else branch
    ''' merges the "01" and "02" lists.
    ''' </summary>
    Public Function SetROOM_TYPE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String, ByVal OVERSEAS_DOMESTIC_KBN As String) As KbnDataSet.KBNDataTable
        ' Each call builds a fresh KbnDataSet, so lists from separate calls never share rows.
        ' Every entry goes through _kbn.setKbn, and its result replaces dt each time.
        Dim dt As New KbnDataSet

        ' With allflg set, an entry with an empty code and an empty label is added before any real
        ' code.
        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If

        ' "01" and "02" each give their own list. Any other value, empty included, gives the
        ' merged list. There, codes found in only one list carry a suffix naming that side. For
        ' example, "11" becomes "セミダブル (国内)" and "9" becomes "ツインまたはダブル (海外)". Codes 2, 0, 1, 3,
        ' 5 and 99 are in both lists and appear unmarked.
        Select Case OVERSEAS_DOMESTIC_KBN
            Case "01"
                ' Calls are made in display order, not code order, and "99" comes last in every
                ' branch.
                dt = _kbn.setKbn("2", "シングル", dt)
                dt = _kbn.setKbn("0", "ツイン", dt)
                dt = _kbn.setKbn("1", "ダブル", dt)
                dt = _kbn.setKbn("9", "ツインまたはダブル", dt)
                dt = _kbn.setKbn("3", "トリプル", dt)
                dt = _kbn.setKbn("10", "フォース", dt)
                dt = _kbn.setKbn("4", "コネクティングルーム", dt)
                dt = _kbn.setKbn("6", "ベッドルーム", dt)
                dt = _kbn.setKbn("7", "２ベッドルーム", dt)
                dt = _kbn.setKbn("8", "３ベッドルーム", dt)
                dt = _kbn.setKbn("5", "指定なし", dt)
                dt = _kbn.setKbn("99", "その他", dt)
            ' The domestic list adds codes 11 to 14 and has none of 9, 10, 4, 6, 7 or 8. That
            ' gives it 10 entries, against 12 for "01".
            Case "02"
                dt = _kbn.setKbn("2", "シングル", dt)
                dt = _kbn.setKbn("0", "ツイン", dt)
                dt = _kbn.setKbn("1", "ダブル", dt)
                dt = _kbn.setKbn("11", "セミダブル", dt)
                dt = _kbn.setKbn("3", "トリプル", dt)
                dt = _kbn.setKbn("12", "和室", dt)
                dt = _kbn.setKbn("13", "和洋室", dt)
                dt = _kbn.setKbn("14", "スイート・特別室", dt)
                dt = _kbn.setKbn("5", "指定なし", dt)
                dt = _kbn.setKbn("99", "その他", dt)
            ' The merged list holds the six shared codes, the six overseas-only codes and the four
            ' domestic-only codes: 12 + 10 - 6 = 16 entries. Its order differs from "01": "3"
            ' comes straight after "1" here, ahead of "9".
            Case Else
                dt = _kbn.setKbn("2", "シングル", dt)
                dt = _kbn.setKbn("0", "ツイン", dt)
                dt = _kbn.setKbn("1", "ダブル", dt)
                dt = _kbn.setKbn("3", "トリプル", dt)
                ' The overseas-only codes start here. They keep the "01" order from "9" through
                ' "8" but carry the side suffix.
                dt = _kbn.setKbn("9", "ツインまたはダブル (海外)", dt)
                dt = _kbn.setKbn("10", "フォース (海外)", dt)
                dt = _kbn.setKbn("4", "コネクティングルーム (海外)", dt)
                dt = _kbn.setKbn("6", "ベッドルーム (海外)", dt)
                dt = _kbn.setKbn("7", "２ベッドルーム (海外)", dt)
                dt = _kbn.setKbn("8", "３ベッドルーム (海外)", dt)
                dt = _kbn.setKbn("5", "指定なし", dt)
                ' The domestic-only codes "11" to "14" come after "5", in the same order as in the
                ' "02" list.
                dt = _kbn.setKbn("11", "セミダブル (国内)", dt)
                dt = _kbn.setKbn("12", "和室 (国内)", dt)
                dt = _kbn.setKbn("13", "和洋室 (国内)", dt)
                dt = _kbn.setKbn("14", "スイート・特別室 (国内)", dt)
                dt = _kbn.setKbn("99", "その他", dt)
        End Select
        ' Only the KBN table is returned. Callers get the table, not the KbnDataSet that holds it.
        Return dt.KBN
    End Function

    '20190201 メール文章専用シングルツインが同じ値を持っているため（バグ？）に対応
    Public Function setROOM_TYPE_KBN2(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        ' Code and label are the same string, so a stored value is also its display text. There is
        ' no lang argument, so the list is the same for every language.
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' There are 17 entries in all, 8 fixed codes followed by SPL1 to SPL9, or 18 with the
        ' blank entry from allflg.
        dt = _kbn.setKbn("SGL", "SGL", dt)
        dt = _kbn.setKbn("TWN", "TWN", dt)
        dt = _kbn.setKbn("TWNB", "TWNB", dt)
        dt = _kbn.setKbn("TSU", "TSU", dt)
        dt = _kbn.setKbn("DBL", "DBL", dt)
        dt = _kbn.setKbn("DSU", "DSU", dt)
        dt = _kbn.setKbn("TRP", "TRP", dt)
        dt = _kbn.setKbn("QUD", "QUD", dt)
        dt = _kbn.setKbn("SPL1", "SPL1", dt)
        dt = _kbn.setKbn("SPL2", "SPL2", dt)
        dt = _kbn.setKbn("SPL3", "SPL3", dt)
        dt = _kbn.setKbn("SPL4", "SPL4", dt)
        dt = _kbn.setKbn("SPL5", "SPL5", dt)
        dt = _kbn.setKbn("SPL6", "SPL6", dt)
        dt = _kbn.setKbn("SPL7", "SPL7", dt)
        dt = _kbn.setKbn("SPL8", "SPL8", dt)
        dt = _kbn.setKbn("SPL9", "SPL9", dt)

        Return dt.KBN
    End Function
    ''' <summary>
    ''' Codes 0 to 2 rise with how much weight the view gets, from no preference to a view-focused
    ''' room.
    ''' </summary>
    Public Function setROOM_VIEW_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' lang "1" gives Japanese labels and "2" gives English ones. "3" or any other value adds
        ' nothing, leaving only the blank entry, or no rows when allflg is False.
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("0", "指定なし", dt)
                dt = _kbn.setKbn("1", "眺め少々良", dt)
                dt = _kbn.setKbn("2", "眺め重視", dt)
            Case "2"
                dt = _kbn.setKbn("0", "NO ASSIGN", dt)
                dt = _kbn.setKbn("1", "GOOD VIEW", dt)
                dt = _kbn.setKbn("2", "BEST VIEW", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' Judging by its labels, code "03" stands for both of the sales forms "01" and "02".
    ''' </summary>
    Public Function setSALE_FORM(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "単体", dt)
                dt = _kbn.setKbn("02", "ダイナミック", dt)
                dt = _kbn.setKbn("03", "両方", dt)
            Case "2"
                dt = _kbn.setKbn("01", "UNIT", dt)
                dt = _kbn.setKbn("02", "DINAMIC", dt)
                dt = _kbn.setKbn("03", "BOTH", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' Code "3" (full year) spans the two halves "1" and "2". setSEASONALITY_KBN_DP keeps these
    ''' three codes with the same labels.
    ''' </summary>
    Public Function setSEASONALITY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("1", "上期", dt)
                dt = _kbn.setKbn("2", "下期", dt)
                dt = _kbn.setKbn("3", "通期", dt)
            Case "2"
                dt = _kbn.setKbn("1", "FIRST HALF", dt)
                dt = _kbn.setKbn("2", "SECOND HALF", dt)
                dt = _kbn.setKbn("3", "FULL YEAR", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    Public Function setSEASONALITY_KBN_ASP(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' Codes 1 to 9 repeat the first-half, second-half, full-year cycle, so the term is the
        ' code modulo 3: 1 is first half, 2 is second half and 0 is full year. For example, code 8
        ' gives 8 mod 3 = 2, second half. The code is shown in brackets because each label appears
        ' three times.
        Select Case lang
            ' The Japanese labels put the code straight after the term, as in 上期(1), while the
            ' English labels put a space first, as in FIRST HALF (1).
            Case "1"
                dt = _kbn.setKbn("1", "上期(1)", dt)
                dt = _kbn.setKbn("2", "下期(2)", dt)
                dt = _kbn.setKbn("3", "通期(3)", dt)
                dt = _kbn.setKbn("4", "上期(4)", dt)
                dt = _kbn.setKbn("5", "下期(5)", dt)
                dt = _kbn.setKbn("6", "通期(6)", dt)
                dt = _kbn.setKbn("7", "上期(7)", dt)
                dt = _kbn.setKbn("8", "下期(8)", dt)
                dt = _kbn.setKbn("9", "通期(9)", dt)
            Case "2"
                dt = _kbn.setKbn("1", "FIRST HALF (1)", dt)
                dt = _kbn.setKbn("2", "SECOND HALF (2)", dt)
                dt = _kbn.setKbn("3", "FULL YEAR (3)", dt)
                dt = _kbn.setKbn("4", "FIRST HALF (4)", dt)
                dt = _kbn.setKbn("5", "SECOND HALF (5)", dt)
                dt = _kbn.setKbn("6", "FULL YEAR (6)", dt)
                dt = _kbn.setKbn("7", "FIRST HALF (7)", dt)
                dt = _kbn.setKbn("8", "SECOND HALF (8)", dt)
                dt = _kbn.setKbn("9", "FULL YEAR (9)", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    Public Function setSEASONALITY_KBN_DP(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' Codes 1 to 3 match setSEASONALITY_KBN. Codes 4 and 5 for this term and next term exist
        ' only in this list.
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("1", "上期", dt)
                dt = _kbn.setKbn("2", "下期", dt)
                dt = _kbn.setKbn("3", "通期", dt)
                dt = _kbn.setKbn("4", "当期(4)", dt)
                dt = _kbn.setKbn("5", "来期(5)", dt)
            Case "2"
                dt = _kbn.setKbn("1", "FIRST HALF", dt)
                dt = _kbn.setKbn("2", "SECOND HALF", dt)
                dt = _kbn.setKbn("3", "FULL YEAR", dt)
                dt = _kbn.setKbn("4", "THIS TERM (4)", dt)
                dt = _kbn.setKbn("5", "NEXT TERM(5)", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' A stored code only has meaning together with its RT_CD. For example, "04" reads as credit
    ''' under RT10 or RT13, but as bank transfer plus card under any other operator.
    ''' </summary>
    Public Function setSETTLE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            _kbn.setKbn("", "", dt)
        End If
        ' A code means a different payment method depending on the operator. For RT10 and RT13,
        ' "01" is advance payment in Japan, while for every other operator it is card. A stored
        ' value has to be read against the RT_CD it was saved under.
        Select Case RT_CD
            ' Both operators share one four-entry list, "01" to "04" in code order. Codes "05" to
            ' "08" have no entry for them.
            Case "RT10", "RT13"
                Select Case lang
                    Case "1"
                        _kbn.setKbn("01", "日本事前払い", dt)
                        _kbn.setKbn("02", "現地デスク", dt)
                        _kbn.setKbn("03", "現地主催会社", dt)
                        _kbn.setKbn("04", "クレジット", dt)
                    Case "2"
                        _kbn.setKbn("01", "ADV PAY IN JPN", dt)
                        _kbn.setKbn("02", "LOCAL DESK", dt)
                        _kbn.setKbn("03", "LOCAL SPONSER", dt)
                        _kbn.setKbn("04", "CREDIT", dt)
                    Case "3"
                End Select
            ' This eight-entry list covers every code from "01" to "08", with none missing.
            Case Else
                Select Case lang
                    ' Entries are not in code order. "08" (card, paid later) sits beside the other
                    ' card options, and "06" (other) comes after "07" so it is last.
                    Case "1"
                        _kbn.setKbn("01", "カード", dt)
                        _kbn.setKbn("02", "振込", dt)
                        _kbn.setKbn("03", "コンビニ", dt)
                        _kbn.setKbn("04", "振込＆カード", dt)
                        _kbn.setKbn("08", "カード (後払)", dt)
                        _kbn.setKbn("05", "現金", dt)
                        _kbn.setKbn("07", "現地払い", dt)
                        _kbn.setKbn("06", "その他", dt)
                    Case "2"
                        _kbn.setKbn("01", "CreditCard", dt)
                        _kbn.setKbn("02", "BankTransfer", dt)
                        _kbn.setKbn("03", "Convenience Store", dt)
                        _kbn.setKbn("04", "Bank&Card", dt)
                        _kbn.setKbn("08", "CreditCard (Later)", dt)
                        _kbn.setKbn("05", "Cash", dt)
                        _kbn.setKbn("07", "LocalPayment", dt)
                        _kbn.setKbn("06", "Other", dt)
                    ' lang "3" adds nothing in either operator branch.
                    Case "3"
                End Select
        End Select
        Return dt.KBN
    End Function
    ''' <summary>
    ''' For lang "1" and RT01, the list has seven entries: "01" to "06", then "09". For any RT_CD
    ''' outside the three listed, it has five: "01", "02", "03", "06" and "09". allflg adds one
    ''' blank entry to either count.
    ''' </summary>
    Public Function setSETTLE_KBN_LIMIT(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "振込限定", dt)
                dt = _kbn.setKbn("02", "カード限定", dt)
                dt = _kbn.setKbn("03", "カード (リクエスト)", dt)
                ' Codes "04" and "05" are offered only for A0493, A0504 and RT01, and every other
                ' operator gets a list that jumps from "03" to "06". The English branch repeats
                ' this check, so both branches have to change together.
                Select Case RT_CD
                    ' RT_CD must equal one of these strings exactly. A value with trailing spaces
                    ' falls to Case Else and gets neither "04" nor "05".
                    Case "A0493", "A0504", "RT01"
                        dt = _kbn.setKbn("04", "カード (仮売上)", dt)
                        dt = _kbn.setKbn("05", "振込＆カード (仮売上)", dt)
                    Case Else

                End Select
                dt = _kbn.setKbn("06", "現地払い", dt)
                ' Code "09" (no payment) is added last in both languages. Codes "07" and "08" are
                ' not offered in this list.
                dt = _kbn.setKbn("09", "支払無し", dt)
            Case "2"
                dt = _kbn.setKbn("01", "BankTransfer Only", dt)
                dt = _kbn.setKbn("02", "Card Only", dt)
                dt = _kbn.setKbn("03", "Card (Request)", dt)
                Select Case RT_CD
                    Case "A0493", "A0504", "RT01"
                        dt = _kbn.setKbn("04", "Card (TemporarySales)", dt)
                        dt = _kbn.setKbn("05", "BankTansfer&Card (TemporarySales)", dt)
                    Case Else

                End Select
                dt = _kbn.setKbn("06", "LocalPayment", dt)
                dt = _kbn.setKbn("09", "No Payment", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    Public Function setSETTLE_STATUS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' Both language branches add the same codes in the same order, so switching languages
        ' changes only the labels.
        Select Case lang
            Case "1"
                ' "03" (partially paid) comes before "02", so the list runs from unpaid through
                ' paid to refunded rather than by code.
                dt = _kbn.setKbn("01", "未入金", dt)
                dt = _kbn.setKbn("03", "一部入金", dt)
                dt = _kbn.setKbn("02", "入金済", dt)
                dt = _kbn.setKbn("04", "返金中", dt)
                dt = _kbn.setKbn("05", "返金済", dt)
            Case "2"
                dt = _kbn.setKbn("01", "Unpaid", dt)
                dt = _kbn.setKbn("03", "PartiallyPaid", dt)
                dt = _kbn.setKbn("02", "Paid", dt)
                dt = _kbn.setKbn("04", "Refunding", dt)
                dt = _kbn.setKbn("05", "Refunded", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function
    ''' <summary>
    ''' Codes are two-character strings, "01" for male and "02" for female, in both languages.
    ''' </summary>
    Public Function setSEX_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "男性", dt)
                dt = _kbn.setKbn("02", "女性", dt)
            Case "2"
                dt = _kbn.setKbn("01", "Male", dt)
                dt = _kbn.setKbn("02", "Female", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function
    ''' <summary>
    ''' The eight routes keep codes "01" to "08" in code order in both languages, so a route code
    ''' does not depend on the language the list was shown in.
    ''' </summary>
    Public Function setSHINKANSEN_ROUTE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "東海道新幹線", dt)
                dt = _kbn.setKbn("02", "山陽新幹線", dt)
                dt = _kbn.setKbn("03", "東北新幹線", dt)
                dt = _kbn.setKbn("04", "上越新幹線", dt)
                dt = _kbn.setKbn("05", "長野新幹線", dt)
                dt = _kbn.setKbn("06", "山形新幹線", dt)
                dt = _kbn.setKbn("07", "秋田新幹線", dt)
                dt = _kbn.setKbn("08", "九州新幹線", dt)
            Case "2"
                dt = _kbn.setKbn("01", "TOKAIDO SHINKANSEN", dt)
                dt = _kbn.setKbn("02", "SANYO SHINKANSEN", dt)
                dt = _kbn.setKbn("03", "TOHOKU SHINKANSEN", dt)
                dt = _kbn.setKbn("04", "JOETSU SHINKANSEN", dt)
                dt = _kbn.setKbn("05", "NAGANO SHINKANSEN", dt)
                dt = _kbn.setKbn("06", "YAMAGATA SHINNKANSEN", dt)
                dt = _kbn.setKbn("07", "AKITA SHINKANSEN", dt)
                dt = _kbn.setKbn("08", "KYUSHU SHINKANSEN", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' "01" means non-smoking and "02" means smoking, in both languages.
    ''' </summary>
    Public Function setSMOKING_ALLOWED_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "禁煙", dt)
                dt = _kbn.setKbn("02", "喫煙", dt)
            Case "2"
                dt = _kbn.setKbn("01", "NOT SMOKING", dt)
                dt = _kbn.setKbn("02", "SMOKING", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' There are only two states: "01" not yet answered and "02" answered.
    ''' </summary>
    Public Function setSTATUS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "未回答", dt)
                dt = _kbn.setKbn("02", "回答済", dt)
            Case "2"
                dt = _kbn.setKbn("01", "UNANSWERED", dt)
                dt = _kbn.setKbn("02", "ANSWERED", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function
    ''' <summary>
    ''' These are two-letter codes shown the same way for every language, so there is no lang
    ''' argument.
    ''' </summary>
    Public Function setSTATUS_KBN_2CD(ByVal RT_CD As String, ByVal allflg As Boolean) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' This gives five entries, or six with allflg. Code "05" here and "05" in
        ' setSTATUS_KBN_OFFLINE both carry the label CX.
        dt = _kbn.setKbn("01", "RQ", dt)
        dt = _kbn.setKbn("02", "HK", dt)
        dt = _kbn.setKbn("03", "WT", dt)
        dt = _kbn.setKbn("04", "UU", dt)
        dt = _kbn.setKbn("05", "CX", dt)

        Return dt.KBN
    End Function
    Public Function setSTATUS_KBN_OFFLINE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' "03" (NG) is added after "05" rather than in code order.
                dt = _kbn.setKbn("01", "未処理", dt)
                dt = _kbn.setKbn("02", "処理済", dt)
                dt = _kbn.setKbn("04", "見積依頼", dt)
                dt = _kbn.setKbn("05", "CX", dt)
                dt = _kbn.setKbn("03", "NG", dt)
                ' "07" is added only for RT01 and ATR. The English branch repeats this check and
                ' keeps the Japanese label for "07".
                Select Case RT_CD
                    Case "RT01", "ATR"
                        dt = _kbn.setKbn("07", "落選", dt)
                    Case Else
                End Select
            ' The English order matches the Japanese one. For RT01 or ATR, either language gives
            ' six entries: "01", "02", "04", "05", "03" and "07". Any other operator gets the
            ' first five. Code "06" is never added.
            Case "2"
                dt = _kbn.setKbn("01", "UNMANAGED", dt)
                dt = _kbn.setKbn("02", "MANAGED", dt)
                dt = _kbn.setKbn("04", "EstimateOrder", dt)
                dt = _kbn.setKbn("05", "CX", dt)
                dt = _kbn.setKbn("03", "NG", dt)
                Select Case RT_CD
                    Case "RT01", "ATR"
                        dt = _kbn.setKbn("07", "落選", dt)
                    Case Else
                End Select
            Case "3"
        End Select

        Return dt.KBN
    End Function
    ''' <summary>
    ''' This chooses the base date: "01" is the conduct date and "02" is the date of departure from
    ''' Japan.
    ''' </summary>
    Public Function setSTS_BASE_D_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = _kbn.setKbn("01", "催行日", dt)
                dt = _kbn.setKbn("02", "日本出発日", dt)
            Case "2"
                dt = _kbn.setKbn("01", "CONDUCT DATE", dt)
                dt = _kbn.setKbn("02", "JPN DEP DATE", dt)
            Case "3"
        End Select
        Return dt.KBN
    End Function

    Public Function setSTAY_PLACE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' "4" comes second, right after the city entry, rather than in code order.
                _kbn.setKbn("0", "都市", dt)
                _kbn.setKbn("4", "同前日", dt)
                _kbn.setKbn("1", "機中泊", dt)
                _kbn.setKbn("2", "車中泊", dt)
                _kbn.setKbn("3", "船中泊", dt)
                ' "5" is added only for RT19. The English branch repeats this check and also shows
                ' the Japanese label.
                Select Case RT_CD
                    ' Only RT19 matches, by exact string equality. Every other operator, empty
                    ' included, ends the Japanese list at "3".
                    Case "RT19"
                        _kbn.setKbn("5", "空港待機", dt)
                    Case Else

                End Select
            ' The English branch keeps the same order. For RT19 it ends with six entries, the last
            ' with a Japanese label, and other operators get five.
            Case "2"
                _kbn.setKbn("0", "CITY", dt)
                _kbn.setKbn("4", "DAY BEFORE", dt)
                _kbn.setKbn("1", "FLY OVERNIGHT", dt)
                _kbn.setKbn("2", "STAY IN CAR", dt)
                _kbn.setKbn("3", "Overnight onboard", dt)
                Select Case RT_CD
                    Case "RT19"
                        _kbn.setKbn("5", "空港待機", dt)
                    Case Else

                End Select
            Case "3"
        End Select
        Return dt.KBN
    End Function

    ''' <summary>
    ''' There are two codes: "01" for the own company and "02" for another company.
    ''' </summary>
    Public Function setSUP_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"

                dt = _kbn.setKbn("01", "自社", dt)
                dt = _kbn.setKbn("02", "他社", dt)

            Case "2"

                dt = _kbn.setKbn("01", "OWN COMPANY", dt)
                dt = _kbn.setKbn("02", "OTHER COMPANY", dt)

            Case "3"
        End Select
        Return dt.KBN
    End Function
    Public Function setTHEME_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet

        If allflg Then
            dt = _kbn.setKbn("", "", dt)
        End If
        ' Only lang "1" has entries. "2" and "3" both give an empty list, or just the blank entry
        ' when allflg is True.
        Select Case lang
            ' The list has 29 entries in all. Codes "04", "05" and "16" to "19" are never added,
            ' so a stored value with one of those codes finds no label here.
            Case "1"
                ' Entries are grouped by theme, not by code: a variant that includes a ticket or
                ' fee follows its base theme. For example, "35" follows "07" and "31" follows
                ' "10". "13" (other) comes last.
                dt = _kbn.setKbn("01", "ウェディング", dt)
                dt = _kbn.setKbn("02", "芸能・芸術鑑賞", dt)
                dt = _kbn.setKbn("03", "祭り・イベント参加", dt)
                dt = _kbn.setKbn("06", "ダイビング", dt)
                dt = _kbn.setKbn("07", "スキー・スノボ", dt)
                dt = _kbn.setKbn("35", "スキー場リフト券付", dt)
                dt = _kbn.setKbn("08", "トレッキング・登山", dt)
                dt = _kbn.setKbn("09", "ゴルフ", dt)
                dt = _kbn.setKbn("10", "マラソン大会", dt)
                dt = _kbn.setKbn("31", "マラシン大会エントリーフィー込", dt)
                dt = _kbn.setKbn("11", "サッカー", dt)
                dt = _kbn.setKbn("12", "メジャーリーグ", dt)
                ' Code "32" (sports viewing fee included) follows the spectator sports "11" and
                ' "12" rather than sitting in code order.
                dt = _kbn.setKbn("32", "スポーツ観戦費込", dt)
                dt = _kbn.setKbn("14", "オーロラ鑑賞", dt)
                dt = _kbn.setKbn("15", "クルーズ旅行", dt)
                dt = _kbn.setKbn("20", "温泉", dt)
                dt = _kbn.setKbn("21", "果物狩り", dt)
                dt = _kbn.setKbn("22", "海水浴", dt)
                dt = _kbn.setKbn("23", "TDR", dt)
                ' Each theme-park code is followed by its ticket-included variant, "23" then "24"
                ' and "25" then "26". After them comes "33", which covers admission tickets in
                ' general.
                dt = _kbn.setKbn("24", "TDR入場券付", dt)
                dt = _kbn.setKbn("25", "USJ", dt)
                dt = _kbn.setKbn("26", "USJ入場券付", dt)
                dt = _kbn.setKbn("33", "入場・入園券付", dt)
                dt = _kbn.setKbn("27", "グルメ", dt)
                dt = _kbn.setKbn("28", "ショッピング", dt)
                dt = _kbn.setKbn("29", "社会科見学", dt)
                dt = _kbn.setKbn("30", "花・自然散策", dt)
                ' Code "34" is placed just before "13", so that "13" (other) stays last.
                dt = _kbn.setKbn("34", "エステ・スパ付", dt)
                dt = _kbn.setKbn("13", "その他", dt)
            Case "2"
            Case "3"
        End Select
        Return dt.KBN
    End Function


End Class
End Namespace
