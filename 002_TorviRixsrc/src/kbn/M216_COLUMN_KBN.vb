' Builds the code/label table for a column choice list by passing fixed pairs to
' SetKbnUtil.setKbn, first sending a pair of two empty strings when allflg is True.
Imports TorviRix.src.util

Namespace kbn
Public Class M216_COLUMN_KBN
    Dim kbnUtil As New SetKbnUtil

    Public Function setCOLUMN_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        ' Languages "1" and "2" get the same five Japanese labels (hotel, airline, city, theme,
        ' other); "3" or any other value adds no coded pairs.
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("1", "ホテル", dt)
                dt = kbnUtil.setKbn("2", "航空会社", dt)
                dt = kbnUtil.setKbn("3", "都市", dt)
                dt = kbnUtil.setKbn("4", "テーマ", dt)
                dt = kbnUtil.setKbn("5", "その他", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "ホテル", dt)
                dt = kbnUtil.setKbn("2", "航空会社", dt)
                dt = kbnUtil.setKbn("3", "都市", dt)
                dt = kbnUtil.setKbn("4", "テーマ", dt)
                dt = kbnUtil.setKbn("5", "その他", dt)

            Case "3"

        End Select
        Return dt.KBN
    End Function
End Class
End Namespace
