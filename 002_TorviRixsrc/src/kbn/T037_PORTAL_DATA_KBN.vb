' Builds two code/label tables, a repeat setting and a processing status, each in a new KbnDataSet
' with a blank entry first when allflg is True. Lang "1" gives Japanese labels, "2" gives English
' ones, and any other value gives only the optional blank entry.
Imports TorviRix.src.util
Namespace kbn
Public Class T037_PORTAL_DATA_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil

    Function setREPEAT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        ' Unlike the other tables, the result of setKbn is not assigned back here. The returned
        ' kbndr.KBN is therefore whatever the original kbndr object holds after these calls.
        If allflg = True Then kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbnUtil.setKbn("1", "1回", kbndr)
                kbnUtil.setKbn("2", "毎日", kbndr)
            Case "2"
                kbnUtil.setKbn("1", "ONCE", kbndr)
                kbnUtil.setKbn("2", "DAILY", kbndr)
            Case "3"
        End Select

        Return kbndr.KBN
    End Function
    Function setSHORI_STS(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbnUtil.setKbn("01", "未処理", kbndr)
                kbnUtil.setKbn("02", "処理中", kbndr)
                kbnUtil.setKbn("03", "OK", kbndr)
                kbnUtil.setKbn("04", "NG", kbndr)
            Case "2"
                kbnUtil.setKbn("01", "UNMANAGE", kbndr)
                kbnUtil.setKbn("02", "MANAGING", kbndr)
                kbnUtil.setKbn("03", "OK", kbndr)
                kbnUtil.setKbn("04", "NG", kbndr)
            Case "3"
        End Select

        Return kbndr.KBN
    End Function

End Class
End Namespace
