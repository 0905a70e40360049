' Builds two code/label tables, each in its own fresh KbnDataSet through SetKbnUtil.setKbn, with a
' blank entry first when allflg is True. Lang "1" and "2" produce identical Japanese-labelled
' entries, and any other lang leaves only the optional blank entry.
Imports TorviRix.src.util
Namespace kbn
Public Class M208_SUP_COMM_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    Function setCOMM_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("01", "WEB", kbndr)
                kbndr = kbnUtil.setKbn("02", "TEL", kbndr)
                kbndr = kbnUtil.setKbn("03", "アフィリエイト未使用", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("01", "WEB", kbndr)
                kbndr = kbnUtil.setKbn("02", "TEL", kbndr)
                kbndr = kbnUtil.setKbn("03", "アフィリエイト未使用", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function

    Function setRATE_PRICE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                ' The labels mark code 01 as a rate in percent and code 02 as an amount in yen.
                ' How the number is applied is decided by whatever reads this value, not here.
                kbndr = kbnUtil.setKbn("01", "利率 (％)", kbndr)
                kbndr = kbnUtil.setKbn("02", "金額 (円)", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("01", "利率 (％)", kbndr)
                kbndr = kbnUtil.setKbn("02", "金額 (円)", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function
End Class
End Namespace
