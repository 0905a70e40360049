' Builds two code/label tables, one of input styles (radio button, checkbox, free format) and one
' of output targets (cart, estimate, both). Each starts from a new KbnDataSet extended by
' SetKbnUtil.setKbn, and allflg adds a blank entry first. Lang "1" and "2" add the same three
' entries with codes 01 to 03; other lang values add none.
Imports TorviRix.src.util
Namespace kbn
Public Class M211_RT_QUESTIONNEAIR_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    Function setFLG_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("01", "ラジオボタン", kbndr)
                kbndr = kbnUtil.setKbn("02", "チェックボックス", kbndr)
                ' The labels for code 03, here and in setOUTPUT_KBN, end with a space, so any
                ' comparison against the label text must include it.
                kbndr = kbnUtil.setKbn("03", "フリーフォーマット 金額 ", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("01", "ラジオボタン", kbndr)
                kbndr = kbnUtil.setKbn("02", "チェックボックス", kbndr)
                kbndr = kbnUtil.setKbn("03", "フリーフォーマット 金額 ", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function

    Function setOUTPUT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("01", "カート", kbndr)
                kbndr = kbnUtil.setKbn("02", "見積", kbndr)
                kbndr = kbnUtil.setKbn("03", "両方 ", kbndr)
            Case "2"
                kbndr = kbnUtil.setKbn("01", "カート", kbndr)
                kbndr = kbnUtil.setKbn("02", "見積", kbndr)
                kbndr = kbnUtil.setKbn("03", "両方 ", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function
End Class
End Namespace
