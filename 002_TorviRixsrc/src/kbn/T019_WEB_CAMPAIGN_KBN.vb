' Builds the code lists for web campaign entries: the kind of campaign item and how its URL opens.
' Both methods fill a new KbnDataSet through one shared SetKbnUtil and return its KBN table. RT_CD
' is accepted but not read.
Option Strict On

Imports TorviRix.src.util

Namespace kbn

    Public Class T019_WEB_CAMPAIGN_KBN
        Private kbnUtil As TorviRix.src.util.SetKbnUtil = New TorviRix.src.util.SetKbnUtil


        Public Function setKBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
            Dim dataset_ As New KbnDataSet

            ' With allflg, a blank code and label go ahead of the real entries.
            If allflg Then
                kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    kbnUtil.setKbn("01", "商品", dataset_)
                    kbnUtil.setKbn("02", "URL", dataset_)
                Case "2"
                    kbnUtil.setKbn("01", "Goods", dataset_)
                    kbnUtil.setKbn("02", "URL", dataset_)
                ' Case Else catches every lang except "1" and "2", including "3", so unlisted
                ' languages get the English labels instead of an empty list.
                Case Else
                    kbnUtil.setKbn("01", "Goods", dataset_)
                    kbnUtil.setKbn("02", "URL", dataset_)
            End Select
            Return dataset_.KBN
        End Function

        Public Function setURL_TARGET_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

            Dim dataset_ As New KbnDataSet
            If allflg Then
                kbnUtil.setKbn("", "", dataset_)
            End If

            Select Case lang
                Case "1"
                    ' Code 1 opens the target in a new window; code 2 moves the current screen to
                    ' it.
                    kbnUtil.setKbn("1", "新しいウィンドウ", dataset_)
                    kbnUtil.setKbn("2", "画面遷移", dataset_)
                Case "2"
                    kbnUtil.setKbn("1", "New Window", dataset_)
                    kbnUtil.setKbn("2", "Move", dataset_)
                Case Else
                    kbnUtil.setKbn("1", "New Window", dataset_)
                    kbnUtil.setKbn("2", "Move", dataset_)
            End Select
            Return dataset_.KBN
        End Function
    End Class
End Namespace
