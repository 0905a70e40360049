' Returns the supplier terms-type list: codes 1 to 4 for rental terms, indemnity insurance, and
' organised tour terms plus a PEX variant, labelled in Japanese for lang "1" and "2". allflg True
' sends an empty-string pair first, and other lang values add no coded pairs.
Imports TorviRix.src.util

Namespace kbn
Public Class M315_SUP_TERMS_KBN
    Dim kbnUtil As New SetKbnUtil

    Public Function SetREGULATION_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("1", "貸渡約款", dt)
                dt = kbnUtil.setKbn("2", "免責保険", dt)
                dt = kbnUtil.setKbn("3", "募集型企画旅行", dt)
                dt = kbnUtil.setKbn("4", "募集型企画旅行（PEX）", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "貸渡約款", dt)
                dt = kbnUtil.setKbn("2", "免責保険", dt)
                dt = kbnUtil.setKbn("3", "募集型企画旅行", dt)
                dt = kbnUtil.setKbn("4", "募集型企画旅行（PEX）", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
