' Builds the point-type code/label table, with a blank entry first when allflg is True. Lang "1"
' gives Japanese labels, "2" gives English ones, and any other value adds nothing more.
Imports TorviRix.src.util
Namespace kbn
Public Class M209_CLIENT_POINT_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    Function SetPOINT_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                ' In both languages, entries are added in the order 02, 03, 01, not by code.
                kbndr = kbnUtil.setKbn("02", "預り金", kbndr)
                kbndr = kbnUtil.setKbn("03", "売掛金", kbndr)
                kbndr = kbnUtil.setKbn("01", "ポイント", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("02", "Deposit", kbndr)
                kbndr = kbnUtil.setKbn("03", "Receivable", kbndr)
                kbndr = kbnUtil.setKbn("01", "Point", kbndr)
            Case "3"
        End Select

        Return kbndr.KBN

    End Function

End Class
End Namespace
