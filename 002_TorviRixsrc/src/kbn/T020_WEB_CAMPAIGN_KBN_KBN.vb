' Supplies the layout codes for a web campaign display, 1 for detail and 2 for list, as the KBN
' table of a new KbnDataSet. With allflg, a blank entry goes first; RT_CD is not read.
Option Strict On

Imports TorviRix.src.util

Namespace kbn
    Public Class T020_WEB_CAMPAIGN_KBN_KBN
        Private kbnUtil As TorviRix.src.util.SetKbnUtil = New TorviRix.src.util.SetKbnUtil


        Public Function setLAYOUT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim dataset_ As New KbnDataSet

            If allflg Then
                kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    kbnUtil.setKbn("1", "詳細", dataset_)
                    kbnUtil.setKbn("2", "リスト", dataset_)
                Case "2"
                    kbnUtil.setKbn("1", "Detail", dataset_)
                    kbnUtil.setKbn("2", "List", dataset_)
                ' Any lang other than "1" and "2" falls back to the English labels.
                Case Else
                    kbnUtil.setKbn("1", "Detail", dataset_)
                    kbnUtil.setKbn("2", "List", dataset_)
            End Select
            Return dataset_.KBN
        End Function
    End Class
End Namespace
