' Builds the option list for a charge type. setCHARGE_TYPE fills a new KbnDataSet by passing one
' code and label at a time to SetKbnUtil.setKbn, then returns the dataset's KBN table; lang "1"
' gives Japanese labels and lang "2" gives English ones.
Imports TorviRix.src.util
Imports TorviRix.src.kbn.KbnDataSetTableAdapters

Namespace kbn

    Public Class CommonResKbn

        Private kbnUtil As New SetKbnUtil()

        Public Function setCHARGE_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) _
            As KbnDataSet.KBNDataTable
            Dim KbnDS As KbnDataSet = New KbnDataSet
            If allflg Then
                KbnDS = kbnUtil.setKbn("", "", KbnDS)
            End If

            ' Codes 0 to 3 are the same in both languages; any other lang, "3" included, passes no
            ' coded entry, so only the optional blank one is sent.
            Select Case lang
                Case "1"
                    KbnDS = kbnUtil.setKbn("0", "区別なし", KbnDS)
                    KbnDS = kbnUtil.setKbn("1", "変更", KbnDS)
                    KbnDS = kbnUtil.setKbn("2", "取消", KbnDS)
                    KbnDS = kbnUtil.setKbn("3", "NS", KbnDS)
                Case "2"
                    KbnDS = kbnUtil.setKbn("0", "NO TYPE", KbnDS)
                    KbnDS = kbnUtil.setKbn("1", "CHANGE", KbnDS)
                    KbnDS = kbnUtil.setKbn("2", "CANCEL", KbnDS)
                    KbnDS = kbnUtil.setKbn("3", "NS", KbnDS)
                Case "3"
            End Select
            Return KbnDS.KBN
        End Function

    End Class
End Namespace
