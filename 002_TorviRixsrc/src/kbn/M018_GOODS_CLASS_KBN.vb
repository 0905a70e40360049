' Builds the goods-class select list: with allflg True a blank code/label pair goes first, then
' code "02" labelled by lang.
Imports TorviRix.src.util
Imports System.Web.UI
Imports TorviRix

Namespace kbn


    Public Class M018_GOODS_CLASS_KBN

        Private kbnUtil As New SetKbnUtil     '区分の設定(select)

        Public Function setGOODS_CLASS(RT_CD As String, allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
            Dim mKbnDS As New KbnDataSet

            If allflg = True Then
                kbnUtil.setKbn("", "", mKbnDS)
            End If

            Select Case lang

                'japanese
                Case "1"
                    kbnUtil.setKbn("02", "オフライン", mKbnDS)

                    'english
                Case "2"
                    kbnUtil.setKbn("02", "Offline", mKbnDS)

                ' Language "3" or any other value adds no entries, so the table is empty unless
                ' allflg added the blank one.
                Case "3"
            End Select

            Return mKbnDS.KBN
        End Function
    End Class


End Namespace
