' Builds the terminal-type select list and returns the KBN table of a new KbnDataSet on each call.
' With allflg True a blank code and label are set first, then four codes are labelled in the
' language chosen by lang.
Imports TorviRix.src.util
Imports System.Web.UI

Imports TorviRix

Namespace kbn
    Public Class M087_RT_WEB_PACKAGE_DEP_PLACE_KBN

        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        'TERMINAL_KBN
        Public Function SetTERMINAL_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("1", "空港", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "駅", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "バス", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("8", "フェリー", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("1", "Airport", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "Station", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "Bus", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("8", "Ferry", mKbnDS)

                ' For "3" or any unmatched lang no terminal codes are added. Codes skip from "3"
                ' to "8", so callers should compare by code string.
                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

    End Class
End Namespace
