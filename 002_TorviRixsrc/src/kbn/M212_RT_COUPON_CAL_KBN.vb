' Builds a table of six calculation types, codes 01 to 06, each pairing an amount or points with a
' rate or a fixed value. allflg adds a blank entry first. Lang "1" and "2" give identical Japanese
' labels, and other values add nothing.
Imports TorviRix.src.util
Namespace kbn
Public Class M212_RT_COUPON_CAL_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    Function setCAL_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("01", "金額利率", kbndr)
                kbndr = kbnUtil.setKbn("02", "金固定", kbndr)
                kbndr = kbnUtil.setKbn("03", "ポイント利率 金額 ", kbndr)
                ' Labels 04 to 06 use a full-width space as the separator, 03 and 04 end with a
                ' space, and 05 starts with "::". These characters are part of the label text that
                ' is shown or compared.
                kbndr = kbnUtil.setKbn("04", "ポイント固定　金額 ", kbndr)
                kbndr = kbnUtil.setKbn("05", "::ポイント利率　景品", kbndr)
                kbndr = kbnUtil.setKbn("06", "ポイント固定　景品", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("01", "金額利率", kbndr)
                kbndr = kbnUtil.setKbn("02", "金固定", kbndr)
                kbndr = kbnUtil.setKbn("03", "ポイント利率 金額 ", kbndr)
                kbndr = kbnUtil.setKbn("04", "ポイント固定　金額 ", kbndr)
                kbndr = kbnUtil.setKbn("05", "::ポイント利率　景品", kbndr)
                kbndr = kbnUtil.setKbn("06", "ポイント固定　景品", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function

End Class
End Namespace
