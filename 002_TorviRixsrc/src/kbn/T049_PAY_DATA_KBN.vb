' Builds the selectable code/label lists for the payment record's fields: payment method,
' completion flag, payment status and payment type. Each method creates a new KbnDataSet, passes a
' blank pair first when allflg is True, then passes fixed code/label pairs to SetKbnUtil.setKbn
' and returns the KBN table. Labels are chosen by lang, and the payment-method list is also chosen
' by RT_CD. The only shared state is the helper created in the constructor, so the methods can be
' called in any order.
Imports TorviRix.src.util

Namespace kbn

    ''' <summary>
    ''' 区分セット：支払(T049_PAY_DATA)
    ''' </summary>
    Public Class T049_PAY_DATA_KBN


        ''' <summary>
        ''' Helper used by every method; it is assigned only in the constructor.
        ''' </summary>
        Private kbnUtil As SetKbnUtil

        Public Sub New()
            kbnUtil = New SetKbnUtil()
        End Sub

        ''' <summary>
        ''' PAY_METHOD_KBN区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setPAY_METHOD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset is made on each call, and the optional blank pair is passed before any
            ' real entry.
            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            ' Only "RT19" has its own payment-method list, and that list ignores lang. Every other
            ' RT_CD, including an empty one, takes the lang-based lists in Case Else.
            Select Case RT_CD
                ' "RT19" adds the "90"–"96" codes to the shared list, and passes "91" after
                ' "92"–"96", not in numeric order. Here "03" is one credit entry, while on the
                ' receipt side "03" is a single card brand.
                Case "RT19"
                    kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                    kbn = kbnUtil.setKbn("02", "現金", kbn)
                    kbn = kbnUtil.setKbn("03", "クレジット", kbn)
                    kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                    kbn = kbnUtil.setKbn("13", "振替", kbn)
                    kbn = kbnUtil.setKbn("15", "諸口", kbn)
                    kbn = kbnUtil.setKbn("16", "振込料", kbn)
                    kbn = kbnUtil.setKbn("18", "仮払金", kbn)
                    kbn = kbnUtil.setKbn("19", "為替差損益", kbn)

                    kbn = kbnUtil.setKbn("90", "売上", kbn)
                    kbn = kbnUtil.setKbn("92", "仕入", kbn)
                    kbn = kbnUtil.setKbn("93", "仕入com", kbn)
                    kbn = kbnUtil.setKbn("94", "カンパニーカードT", kbn)
                    kbn = kbnUtil.setKbn("95", "カンパニーカードD", kbn)
                    kbn = kbnUtil.setKbn("96", "カンパニーカードWS", kbn)

                    kbn = kbnUtil.setKbn("91", "フューチャークルーズD", kbn)
                    kbn = kbnUtil.setKbn("21", "調整", kbn)

                    kbn = kbnUtil.setKbn("09", "その他", kbn)
                Case Else
                    Select Case lang
                        Case "1"
                            kbn = kbnUtil.setKbn("01", "銀行振込", kbn)
                            kbn = kbnUtil.setKbn("02", "現金", kbn)
                            kbn = kbnUtil.setKbn("03", "クレジット", kbn)
                            kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                            kbn = kbnUtil.setKbn("13", "振替", kbn)
                            kbn = kbnUtil.setKbn("15", "諸口", kbn)
                            kbn = kbnUtil.setKbn("16", "振込料", kbn)
                            kbn = kbnUtil.setKbn("18", "仮払金", kbn)
                            kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                            kbn = kbnUtil.setKbn("21", "調整", kbn)
                            kbn = kbnUtil.setKbn("09", "その他", kbn)
                        ' lang "2" keeps the same codes as lang "1", but only some labels are in
                        ' English: "13" through "19" keep their Japanese labels.
                        Case "2"
                            kbn = kbnUtil.setKbn("01", "BANK TRNSFR", kbn)
                            kbn = kbnUtil.setKbn("02", "CASH", kbn)
                            kbn = kbnUtil.setKbn("03", "CREDIT", kbn)
                            kbn = kbnUtil.setKbn("11", "CCCF", kbn)
                            kbn = kbnUtil.setKbn("13", "振替", kbn)
                            kbn = kbnUtil.setKbn("15", "諸口", kbn)
                            kbn = kbnUtil.setKbn("16", "振込料", kbn)
                            kbn = kbnUtil.setKbn("18", "仮払金", kbn)
                            kbn = kbnUtil.setKbn("19", "為替差損益", kbn)
                            kbn = kbnUtil.setKbn("21", "調整", kbn)
                            kbn = kbnUtil.setKbn("09", "OTHER", kbn)
                        Case "3"

                    End Select
            End Select
            Return kbn.KBN
        End Function

        ''' <summary>
        ''' END_FLG区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setEND_FLG(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The completion flag uses the single-character codes "0" and "1", not two-digit
            ' codes.
            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            Select Case lang
                Case "1"
                    kbn = kbnUtil.setKbn("0", "未", kbn)
                    kbn = kbnUtil.setKbn("1", "済", kbn)
                Case "2"
                    kbn = kbnUtil.setKbn("0", "UNPAID", kbn)
                    kbn = kbnUtil.setKbn("1", "PAID", kbn)
                Case "3"

            End Select
            Return kbn.KBN
        End Function

        ''' <summary>
        ''' PAY_KBN区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setPAY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' The four payment states parallel the receipt states: "01" unpaid, "02" partial, "03"
            ' paid and "04" overpaid.
            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            Select Case lang
                Case "1"
                    kbn = kbnUtil.setKbn("01", "未払", kbn)
                    kbn = kbnUtil.setKbn("02", "一部支払", kbn)
                    kbn = kbnUtil.setKbn("03", "支払済", kbn)
                    kbn = kbnUtil.setKbn("04", "過剰支払", kbn)
                Case "2"
                    kbn = kbnUtil.setKbn("01", "UNPAID", kbn)
                    kbn = kbnUtil.setKbn("02", "PART PAY", kbn)
                    kbn = kbnUtil.setKbn("03", "PAID", kbn)
                    kbn = kbnUtil.setKbn("04", "SURPLUS PAY", kbn)
                Case "3"

            End Select
            Return kbn.KBN
        End Function

        ''' <summary>
        ''' PAY_TYPE区分値取得
        ''' </summary>
        ''' <param name="RT_CD">商品コード</param>
        ''' <param name="allflg">"すべて"フラグ</param>
        ''' <returns></returns>
        Public Function setPAY_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            ' "04" carries the label VOID in both languages, so only codes "01"–"03" change label
            ' with lang.
            Dim kbn As New KbnDataSet
            If allflg = True Then
                kbn = kbnUtil.setKbn("", "", kbn)
            End If

            Select Case lang
                Case "1"
                    kbn = kbnUtil.setKbn("01", "支払", kbn)
                    kbn = kbnUtil.setKbn("02", "返金", kbn)
                    kbn = kbnUtil.setKbn("03", "相殺", kbn)
                    kbn = kbnUtil.setKbn("04", "VOID", kbn)
                Case "2"
                    kbn = kbnUtil.setKbn("01", "PAY", kbn)
                    kbn = kbnUtil.setKbn("02", "REPAY", kbn)
                    kbn = kbnUtil.setKbn("03", "OFFSET", kbn)
                    kbn = kbnUtil.setKbn("04", "VOID", kbn)
                Case "3"

            End Select
            Return kbn.KBN
        End Function

    End Class
End Namespace
