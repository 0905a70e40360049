' Builds the selectable code/label lists for the receipt record's fields: receipt type, payment
' method, receipt status and card settlement status. Every public method follows the same path: it
' creates a new KbnDataSet, optionally passes a blank code/label pair first when allflg is True,
' then passes fixed pairs to SetKbnUtil.setKbn and returns only the KBN table. The pairs are
' chosen by lang ("1" gives Japanese labels, other values give English-style labels or none), and
' for payment methods also by RT_CD. The only shared state is the one SetKbnUtil instance made in
' the constructor, so the methods can be called in any order and none depends on another.
Imports TorviRix.src.util

Namespace kbn

    ''' <summary>
    ''' 区分セット：受領(T048_RECEIPT_DATA)
    ''' </summary>
    Public Class T048_RECEIPT_DATA_KBN


        ''' <summary>
        ''' Helper used by every method of the class; it is assigned only in the constructor, so an
        ''' instance must be created with New before any method is called.
        ''' </summary>
        Private kbnUtil As SetKbnUtil

        Public Sub New()
            kbnUtil = New SetKbnUtil()
        End Sub

        ''' <summary>
        ''' RECEIPT_TYPE区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setRECEIPT_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset is made on each call, so each returned table holds only the entries
            ' from that call.
            Dim kbn As New KbnDataSet
            ' When allflg is True, the blank code/label pair is passed before any real entry, so
            ' it comes first in the sequence handed to setKbn.
            If allflg = True Then
                ' setKbn returns a dataset that replaces kbn. Every later call in the method
                ' builds on that returned value, so each new line must keep assigning the result
                ' back to kbn.
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            ' The codes are the same in both languages and only the labels change. For example,
            ' "02" is 返金 under lang "1" and REPAY under lang "2", so a stored code keeps its
            ' meaning whatever language was on screen.
            Select Case lang
                Case "1"
                    kbn = kbnUtil.setKbn("01", "入金", kbn)
                    kbn = kbnUtil.setKbn("02", "返金", kbn)
                    kbn = kbnUtil.setKbn("03", "相殺", kbn)
                Case "2"
                    kbn = kbnUtil.setKbn("01", "RECEIPT", kbn)
                    kbn = kbnUtil.setKbn("02", "REPAY", kbn)
                    kbn = kbnUtil.setKbn("03", "OFFSET", kbn)
                Case "3"

            End Select
            ' Only the KBN table of the dataset is returned to the caller.
            Return kbn.KBN
        End Function

        ''' <summary>
        ''' PAY_METHOD_KBN区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setPAY_METHOD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            ' RT_CD selects which set of payment-method codes is offered. The "RT19", "RT40",
            ' "A0057" and "WTB" branches ignore lang and always give the same labels. Only the
            ' two-value branch and Case Else check lang.
            Select Case RT_CD
                ' The pairs are not passed in numeric order here: "14" follows "02", "20" follows
                ' "13", "97" follows "16", and "09" is passed last. Any new entry should be placed
                ' by display position, not by code value.
                Case "RT19"
                    kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                    kbn = kbnUtil.setKbn("02", "現金", kbn)
                    kbn = kbnUtil.setKbn("14", "現金 (US$)", kbn)
                    kbn = kbnUtil.setKbn("05", "VISA・MASTER", kbn)
                    kbn = kbnUtil.setKbn("06", "JCB・AMEX", kbn)
                    kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                    kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                    kbn = kbnUtil.setKbn("12", "預り金", kbn)
                    kbn = kbnUtil.setKbn("13", "振替", kbn)
                    kbn = kbnUtil.setKbn("20", "振替 (US$)", kbn)
                    kbn = kbnUtil.setKbn("15", "諸口", kbn)
                    kbn = kbnUtil.setKbn("16", "振込料", kbn)
                    kbn = kbnUtil.setKbn("97", "振込料（外為）", kbn)
                    kbn = kbnUtil.setKbn("17", "仮受金", kbn)
                    kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                    kbn = kbnUtil.setKbn("90", "売上", kbn)
                    kbn = kbnUtil.setKbn("91", "フューチャークルーズD", kbn)
                    kbn = kbnUtil.setKbn("98", "(店頭) カード未収", kbn)
                    kbn = kbnUtil.setKbn("21", "調整", kbn)
                    kbn = kbnUtil.setKbn("09", "その他", kbn)
                ' Some codes mean different things under different RT_CD values. For example, "05"
                ' here is a single card brand, while in the "RT19" list it covers two brands, and
                ' "90"/"91" carry different labels than in "RT19". Compare a code's label only
                ' within the same RT_CD.
                Case "RT40"
                    kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                    kbn = kbnUtil.setKbn("02", "現金", kbn)
                    kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                    kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                    kbn = kbnUtil.setKbn("05", "VISA", kbn)
                    kbn = kbnUtil.setKbn("06", "JCB", kbn)
                    kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                    kbn = kbnUtil.setKbn("10", "T/C", kbn)
                    kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                    kbn = kbnUtil.setKbn("90", "EC NICOS", kbn)
                    kbn = kbnUtil.setKbn("91", "保険（振込）", kbn)
                    kbn = kbnUtil.setKbn("92", "保険（現金）", kbn)
                    kbn = kbnUtil.setKbn("93", "保険（NICOS）", kbn)
                    kbn = kbnUtil.setKbn("94", "保険（振替）", kbn)
                    kbn = kbnUtil.setKbn("95", "売掛金", kbn)
                    kbn = kbnUtil.setKbn("96", "振替", kbn)
                    kbn = kbnUtil.setKbn("21", "調整", kbn)
                    kbn = kbnUtil.setKbn("09", "その他", kbn)
                ' This list extends the "RT40" card list with codes "60" and "61" for split card
                ' brands, plus "22", "23" and "40". It drops "90"–"96".
                Case "A0057"
                    kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                    kbn = kbnUtil.setKbn("02", "現金", kbn)
                    kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                    kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                    kbn = kbnUtil.setKbn("05", "VISA", kbn)
                    kbn = kbnUtil.setKbn("06", "JCB", kbn)
                    kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                    kbn = kbnUtil.setKbn("60", "NICOS (VISA/MASTER)", kbn)
                    kbn = kbnUtil.setKbn("61", "NICOS (JCB)", kbn)
                    kbn = kbnUtil.setKbn("10", "T/C", kbn)
                    kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                    kbn = kbnUtil.setKbn("22", "CASH POST", kbn)
                    kbn = kbnUtil.setKbn("12", "預り金", kbn)
                    kbn = kbnUtil.setKbn("13", "振替", kbn)
                    kbn = kbnUtil.setKbn("15", "諸口", kbn)
                    kbn = kbnUtil.setKbn("16", "振込料", kbn)
                    kbn = kbnUtil.setKbn("17", "仮受金", kbn)
                    kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                    kbn = kbnUtil.setKbn("14", "現金 (US$)", kbn)
                    kbn = kbnUtil.setKbn("20", "振替 (US$)", kbn)
                    kbn = kbnUtil.setKbn("21", "調整", kbn)
                    kbn = kbnUtil.setKbn("23", "売掛金", kbn)
                    kbn = kbnUtil.setKbn("40", "AmazonPay", kbn)
                    kbn = kbnUtil.setKbn("09", "その他", kbn)
                ' This is the shortest list, with nine entries and no "10" or "11" codes.
                Case "WTB"
                    kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                    kbn = kbnUtil.setKbn("02", "現金", kbn)
                    kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                    kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                    kbn = kbnUtil.setKbn("05", "VISA", kbn)
                    kbn = kbnUtil.setKbn("06", "JCB", kbn)
                    kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                    kbn = kbnUtil.setKbn("13", "振替", kbn)
                    kbn = kbnUtil.setKbn("09", "その他", kbn)
                ' Two RT_CD values share one list. lang "1" gets Japanese labels, and any other
                ' lang value, "2" included, falls to the inner Case Else. The codes "A1" to "A7"
                ' contain letters, so the code column cannot be treated as numeric.
                Case "ASX", "NSSOL"
                    Select Case lang
                        Case "1"
                            kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                            kbn = kbnUtil.setKbn("02", "現金", kbn)
                            kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                            kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                            kbn = kbnUtil.setKbn("05", "VISA", kbn)
                            kbn = kbnUtil.setKbn("06", "JCB", kbn)
                            kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                            kbn = kbnUtil.setKbn("10", "T/C", kbn)
                            kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                            kbn = kbnUtil.setKbn("22", "CASH POST", kbn)
                            kbn = kbnUtil.setKbn("12", "預り金", kbn)
                            kbn = kbnUtil.setKbn("13", "振替", kbn)
                            kbn = kbnUtil.setKbn("15", "諸口", kbn)
                            kbn = kbnUtil.setKbn("16", "振込料", kbn)
                            kbn = kbnUtil.setKbn("17", "仮受金", kbn)
                            kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                            kbn = kbnUtil.setKbn("14", "現金 (US$)", kbn)
                            kbn = kbnUtil.setKbn("20", "振替 (US$)", kbn)
                            kbn = kbnUtil.setKbn("21", "調整", kbn)
                            kbn = kbnUtil.setKbn("23", "売掛金", kbn)
                            kbn = kbnUtil.setKbn("24", "クーポン", kbn)
                            kbn = kbnUtil.setKbn("A1", "ANA SKYコイン", kbn)
                            kbn = kbnUtil.setKbn("A2", "ANAご利用券", kbn)
                            kbn = kbnUtil.setKbn("A3", "ご旅行再利用券", kbn)
                            kbn = kbnUtil.setKbn("A4", "ANA旅行券", kbn)
                            kbn = kbnUtil.setKbn("A5", "全日空旅行券", kbn)
                            kbn = kbnUtil.setKbn("A6", "ANA旅行券満期前予約", kbn)
                            kbn = kbnUtil.setKbn("A7", "ANAギフトカード", kbn)
                            kbn = kbnUtil.setKbn("40", "AmazonPay", kbn)
                            kbn = kbnUtil.setKbn("09", "その他", kbn)

                        ' This list has the same codes as the lang "1" list except that "22" is
                        ' left out. Only some labels are translated: "01" becomes BANK TRNSFR, but
                        ' "12", "13" and the A-codes keep their Japanese labels.
                        Case Else
                            kbn = kbnUtil.setKbn("01", "BANK TRNSFR", kbn)
                            kbn = kbnUtil.setKbn("02", "CASH", kbn)
                            kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                            kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                            kbn = kbnUtil.setKbn("05", "VISA", kbn)
                            kbn = kbnUtil.setKbn("06", "JCB", kbn)
                            kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                            kbn = kbnUtil.setKbn("10", "T/C", kbn)
                            kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                            kbn = kbnUtil.setKbn("12", "預り金", kbn)
                            kbn = kbnUtil.setKbn("13", "振替", kbn)
                            kbn = kbnUtil.setKbn("15", "諸口", kbn)
                            kbn = kbnUtil.setKbn("16", "振込料", kbn)
                            kbn = kbnUtil.setKbn("17", "仮受金", kbn)
                            kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                            kbn = kbnUtil.setKbn("14", "現金 (US$)", kbn)
                            kbn = kbnUtil.setKbn("20", "振替 (US$)", kbn)
                            kbn = kbnUtil.setKbn("21", "調整", kbn)
                            kbn = kbnUtil.setKbn("23", "売掛金", kbn)
                            kbn = kbnUtil.setKbn("24", "Coupon", kbn)
                            kbn = kbnUtil.setKbn("A1", "ANA SKYコイン", kbn)
                            kbn = kbnUtil.setKbn("A2", "ANAご利用券", kbn)
                            kbn = kbnUtil.setKbn("A3", "ご旅行再利用券", kbn)
                            kbn = kbnUtil.setKbn("A4", "ANA旅行券", kbn)
                            kbn = kbnUtil.setKbn("A5", "全日空旅行券", kbn)
                            kbn = kbnUtil.setKbn("A6", "ANA旅行券満期前予約", kbn)
                            kbn = kbnUtil.setKbn("A7", "ANAギフトカード", kbn)
                            kbn = kbnUtil.setKbn("40", "AmazonPay", kbn)
                            kbn = kbnUtil.setKbn("09", "OTHER", kbn)

                    End Select

                ' Any RT_CD not matched above ends up here, including an empty string. The lists
                ' here are the two-value branch's lists without the "A1"–"A7" entries.
                Case Else
                    Select Case lang
                        Case "1"
                            kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                            kbn = kbnUtil.setKbn("02", "現金", kbn)
                            kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                            kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                            kbn = kbnUtil.setKbn("05", "VISA", kbn)
                            kbn = kbnUtil.setKbn("06", "JCB", kbn)
                            kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                            kbn = kbnUtil.setKbn("10", "T/C", kbn)
                            kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                            kbn = kbnUtil.setKbn("22", "CASH POST", kbn)
                            kbn = kbnUtil.setKbn("12", "預り金", kbn)
                            kbn = kbnUtil.setKbn("13", "振替", kbn)
                            kbn = kbnUtil.setKbn("15", "諸口", kbn)
                            kbn = kbnUtil.setKbn("16", "振込料", kbn)
                            kbn = kbnUtil.setKbn("17", "仮受金", kbn)
                            kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                            kbn = kbnUtil.setKbn("14", "現金 (US$)", kbn)
                            kbn = kbnUtil.setKbn("20", "振替 (US$)", kbn)
                            kbn = kbnUtil.setKbn("21", "調整", kbn)
                            kbn = kbnUtil.setKbn("23", "売掛金", kbn)
                            kbn = kbnUtil.setKbn("24", "クーポン", kbn)
                            kbn = kbnUtil.setKbn("40", "AmazonPay", kbn)
                            kbn = kbnUtil.setKbn("09", "その他", kbn)
                        ' These are the same codes as the lang "1" list just above, minus "22",
                        ' with a partial English relabelling as in the branch above.
                        Case Else
                            kbn = kbnUtil.setKbn("01", "BANK TRNSFR", kbn)
                            kbn = kbnUtil.setKbn("02", "CASH", kbn)
                            kbn = kbnUtil.setKbn("03", "AMEX", kbn)
                            kbn = kbnUtil.setKbn("04", "MASTER", kbn)
                            kbn = kbnUtil.setKbn("05", "VISA", kbn)
                            kbn = kbnUtil.setKbn("06", "JCB", kbn)
                            kbn = kbnUtil.setKbn("07", "DINERS", kbn)
                            kbn = kbnUtil.setKbn("10", "T/C", kbn)
                            kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                            kbn = kbnUtil.setKbn("12", "預り金", kbn)
                            kbn = kbnUtil.setKbn("13", "振替", kbn)
                            kbn = kbnUtil.setKbn("15", "諸口", kbn)
                            kbn = kbnUtil.setKbn("16", "振込料", kbn)
                            kbn = kbnUtil.setKbn("17", "仮受金", kbn)
                            kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                            kbn = kbnUtil.setKbn("14", "現金 (US$)", kbn)
                            kbn = kbnUtil.setKbn("20", "振替 (US$)", kbn)
                            kbn = kbnUtil.setKbn("21", "調整", kbn)
                            kbn = kbnUtil.setKbn("23", "売掛金", kbn)
                            kbn = kbnUtil.setKbn("24", "Coupon", kbn)
                            kbn = kbnUtil.setKbn("40", "AmazonPay", kbn)
                            kbn = kbnUtil.setKbn("09", "OTHER", kbn)
                    End Select
            End Select
            ' The result reflects both RT_CD and lang. For example, RT_CD "WTB" with allflg True
            ' passes ten pairs: the blank one and then nine payment methods.
            Return kbn.KBN
        End Function

        ''' <summary>
        ''' RECEIPT_KBN区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setRECEIPT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The four receipt states run from "01" (nothing received) through "02" (partial) and
            ' "03" (fully received) to "04" (more than due). This ordering mirrors setPAY_KBN in
            ' the payment class.
            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            Select Case lang
                Case "1"
                    kbn = kbnUtil.setKbn("01", "未入金", kbn)
                    kbn = kbnUtil.setKbn("02", "一部入金", kbn)
                    kbn = kbnUtil.setKbn("03", "入金済", kbn)
                    kbn = kbnUtil.setKbn("04", "過剰入金", kbn)
                Case "2"
                    kbn = kbnUtil.setKbn("01", "UNRECEIPT", kbn)
                    kbn = kbnUtil.setKbn("02", "PART RECEIPT", kbn)
                    kbn = kbnUtil.setKbn("03", "RECEIVED", kbn)
                    kbn = kbnUtil.setKbn("04", "SURPLUS RECEIPT", kbn)
                Case "3"

            End Select
            Return kbn.KBN
        End Function

        ''' <summary>
        ''' CARD_SETTLE_STS区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function SetCARD_SETTLE_STS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The settlement status codes are the single characters "1" and "2", not the two-digit
            ' form used by the other methods. Callers matching stored values must not zero-pad
            ' them.
            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            ' Both lang cases pass the same two pairs.
            Select Case lang
                Case "1"
                    kbn = kbnUtil.setKbn("1", "仮売上", kbn)
                    kbn = kbnUtil.setKbn("2", "売上確定", kbn)
                Case "2"
                    kbn = kbnUtil.setKbn("1", "仮売上", kbn)
                    kbn = kbnUtil.setKbn("2", "売上確定", kbn)
                Case "3"

            End Select
            Return kbn.KBN
        End Function

    End Class
End Namespace
