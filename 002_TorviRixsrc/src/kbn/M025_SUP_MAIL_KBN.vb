Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn

    Public Class M025_SUP_MAIL_KBN

        ''' <summary>
        ''' One SetKbnUtil is created per instance, and setMAIL_KBN uses it for every row it adds.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        'メール区分
        Public Function setMAIL_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset is built on each call, so rows from an earlier call never show up in a
            ' later result.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' For lang "3" or any unmatched value no rows are added.
            Select Case lang

                'japanese
                Case "1"
                    ' Each setKbn result is assigned back to mKbnDS, so every call builds on what
                    ' the previous one returned. Both branches use codes "01" to "04", and "WEB"
                    ' has the same label in each.
                    mKbnDS = kbnUtil.setKbn("01", "代表", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "営業", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "予約", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "WEB", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("01", "Main", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("02", "Sales", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("03", "Booking", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("04", "WEB", mKbnDS)

                Case "3"
            End Select

            ' Only the KBN table is returned. For example, allflg True and lang "2" make five
            ' setKbn calls: the blank one, then "01" Main through "04" WEB.
            Return mKbnDS.KBN
        End Function
    End Class

End Namespace
