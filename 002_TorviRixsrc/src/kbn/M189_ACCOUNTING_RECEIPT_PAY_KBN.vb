Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn

    ''' <summary>
    ''' Accounting receipt and payment lists. Codes are two-digit strings, so "01" and "1" are
    ''' different values.
    ''' </summary>
    Public Class M189_ACCOUNTING_RECEIPT_PAY_KBN

        ''' <summary>
        ''' The three methods share one utility instance, but each method builds its own dataset.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        '入金支払区分
        Public Function setRECEIPT_PAY_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' Each call starts from an empty dataset, so calling this method twice gives two
            ' independent tables.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' This runs before the Select, so the blank entry comes ahead of "01" and "02".
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3", any other value or Nothing, no rows are added. With allflg False the
            ' returned table is then empty.
            Select Case lang

                'japanese
                Case "1"
                    ' The two branches use the same codes, so a stored "01" or "02" stays valid
                    ' when the display language changes.
                    mKbnDS = kbnUtil.setKbn("01", "入金", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "支払", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("01", "Receipt", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "Payment", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

        '取引区分
        Public Function setTYPE(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' This method follows the same order: a fresh dataset, the optional blank entry, then
            ' the language rows.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    ' Codes "01" to "03" run in order with no gap, and the English branch uses the
                    ' same three codes.
                    mKbnDS = kbnUtil.setKbn("01", "通常", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "返金", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "相殺", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("01", "Normal", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "Refund", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "Offset", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

        '入金支払ステータス
        Public Function SetRECEIPT_PAY_STS(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' For lang "3" or an unmatched lang, only the optional blank entry is returned.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    ' Status codes are 01 and 03, with no 02. Do not derive codes from list
                    ' position.
                    mKbnDS = kbnUtil.setKbn("01", "未払", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "支払済", mKbnDS)

                    'english
                Case "2"
                    ' The English pair must keep the same gap as the Japanese pair, so both
                    ' branches accept exactly "01" and "03".
                    mKbnDS = kbnUtil.setKbn("01", "Unpaid", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "Paid", mKbnDS)

                Case "3"
            End Select

            ' For example, allflg True and lang "1" make three calls: the blank entry, "01", then
            ' "03".
            Return mKbnDS.KBN
        End Function
    End Class

End Namespace
