' Three select-list builders for site settings follow one pattern: a new KbnDataSet per call, a
' blank code and label first when allflg is True, then fixed codes chosen by lang, and finally its
' KBN table is returned. Each setKbn result is assigned back to mKbnDS, so the next call receives
' the dataset built so far.
Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn

    Public Class M137_RT_SITE_CD_KBN

        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        ' AIR_DEP_PLACE_KBN
        Public Function setAIR_DEP_PLACE_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            ' Codes "1" to "3" pick where the departure place list is taken from, as the labels
            ' say. Only lang "1" and "2" produce entries, and both use the same labels.
            Select Case lang

                'japanese
                Case "1"
                    mKbnDS = kbnUtil.setKbn("1", "国内のみ(WEB・出発地)より取得", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "国内海外(WEB・目的地)より取得", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "国内のみ", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("1", "国内のみ(WEB・出発地)より取得", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "国内海外(WEB・目的地)より取得", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("3", "国内のみ", mKbnDS)

                ' Language "3" or any other value leaves the list with at most the blank entry.
                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

        ' CLIENT_ADDRESS_KBN
        Public Function setCLIENT_ADDRESS_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    ' Code "1" shows the client address as a required field, and "2" hides it.
                    mKbnDS = kbnUtil.setKbn("1", "表示(必須)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "非表示", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("1", "表示(必須)", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("2", "非表示", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function

        ' DP_DISCOUNT_KBN
        Public Function setDP_DISCOUNT_KBN(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                mKbnDS = kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    ' Code "0" means the discount is not applied and "1" that it is. Lang values
                    ' other than "1" or "2" add neither code.
                    mKbnDS = kbnUtil.setKbn("0", "適用しない", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "適用する", mKbnDS)

                    'english
                Case "2"
                    mKbnDS = kbnUtil.setKbn("0", "適用しない", mKbnDS)
                    mKbnDS = kbnUtil.setKbn("1", "適用する", mKbnDS)

                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function
    End Class
End Namespace
