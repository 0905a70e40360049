Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn

    Public Class M191_RT_CARRIER_SERVICES_KBN

        ''' <summary>
        ''' setSERVICE_KBN adds every row through this one utility instance.
        ''' </summary>
        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        ' SERVICE_KBN
        Public Function setSERVICE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            ' A new dataset per call keeps each returned table independent of earlier calls.
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                ' The blank entry is added before any service code, so it comes first when allflg
                ' is True.
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' A new service needs both its base and commission codes, added in both language
            ' branches so the pairs stay aligned.
            Select Case lang

                'japanese
                Case "1"
                    ' Each commission code is its base code plus ten: "1" becomes "11", "6"
                    ' becomes "16", and "9" becomes "19".
                    mKbnDS = kbnUtil.setKbn("1", "預入手荷物", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "食事", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "座席", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("4", "コンフォートキット", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("5", "ビデオオンデマンド", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("6", "機内持込手荷物", mKbnDS)
                    ' Code "9" is the catch-all. Codes 7 and 8, and 17 and 18, are not used.
                    mKbnDS = kbnUtil.setKbn("9", "その他", mKbnDS)
                    ' Rows are added in call order, all base codes first and then all commission
                    ' codes. Codes are strings, so a sort on the code would put "11" ahead of "2".
                    mKbnDS = kbnUtil.setKbn("11", "預入手荷物 (コミッション)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("12", "食事 (コミッション)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("13", "座席 (コミッション)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("14", "コンフォートキット (コミッション)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("15", "ビデオオンデマンド (コミッション)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("16", "機内持込手荷物 (コミッション)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("19", "その他 (コミッション)", mKbnDS)

                    'english
                Case "2"
                    ' The English branch adds the same thirteen codes in the same order as the
                    ' Japanese branch, only with other labels.
                    mKbnDS = kbnUtil.setKbn("1", "Baggage", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "Meal", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "Seat", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("4", "ComfortKit", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("5", "VideoOnDemand", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("6", "Baggage(CarryOn)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("9", "Other", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("11", "Baggage (Commission)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("12", "Meal (Commission)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("13", "Seat (Commission)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("14", "ComfortKit (Commission)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("15", "VideoOnDemand (Commission)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("16", "Baggage(CarryOn) (Commission)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("19", "Other (Commission)", mKbnDS)

                ' For lang "3" or any other value neither base nor commission rows are added.
                Case "3"
            End Select

            ' For example, lang "2" with allflg False makes thirteen calls, from "1" Baggage to
            ' "19" Other (Commission).
            Return mKbnDS.KBN
        End Function
    End Class
End Namespace
