Imports TorviRix.src.util
Namespace kbn
''' <summary>
''' Image-kind selection list with codes "01" to "07".
''' </summary>
Public Class M201_RT_SITE_CD_IMAGE_KBN
    Private kbnUtil As SetKbnUtil = New SetKbnUtil
    ''' <summary>
    ''' With allflg True and lang "1", setKbn receives the blank pair and then "01" to "07" in code
    ''' order. With allflg False and lang "3", it is never called, and the returned table comes from
    ''' a new data set. The result depends only on allflg and lang.
    ''' </summary>
    Function setIMAGE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbndr As KbnDataSet = New KbnDataSet
        ' The blank entry goes in ahead of the Select Case, so when allflg is True it is the first
        ' row passed to setKbn.
        If allflg = True Then kbndr = kbnUtil.setKbn("", "", kbndr)

        ' Languages "1" and "2" get identical labels. "3" and unknown values add nothing beyond
        ' the optional blank entry.
        Select Case lang
            Case "1"
                kbndr = kbnUtil.setKbn("01", "ロゴ", kbndr)
                kbndr = kbnUtil.setKbn("02", "社印", kbndr)
                kbndr = kbnUtil.setKbn("03", "一覧", kbndr)
                kbndr = kbnUtil.setKbn("04", "会社１", kbndr)
                kbndr = kbnUtil.setKbn("05", "会社２", kbndr)
                kbndr = kbnUtil.setKbn("06", "会社３", kbndr)
                kbndr = kbnUtil.setKbn("07", "会社４", kbndr)
            ' This branch repeats the seven calls of case "1" word for word, so a label change
            ' must be made in both branches to keep the two languages matching.
            Case "2"
                kbndr = kbnUtil.setKbn("01", "ロゴ", kbndr)
                kbndr = kbnUtil.setKbn("02", "社印", kbndr)
                kbndr = kbnUtil.setKbn("03", "一覧", kbndr)
                kbndr = kbnUtil.setKbn("04", "会社１", kbndr)
                kbndr = kbnUtil.setKbn("05", "会社２", kbndr)
                kbndr = kbnUtil.setKbn("06", "会社３", kbndr)
                kbndr = kbnUtil.setKbn("07", "会社４", kbndr)
            Case "3"
        End Select


        Return kbndr.KBN

    End Function
End Class
End Namespace
