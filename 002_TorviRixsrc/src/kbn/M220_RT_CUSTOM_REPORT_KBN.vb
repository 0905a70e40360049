' Returns the report-type code list, codes "01" to "05": confirmation with invoice, invoice,
' confirmation, itinerary and quotation. Each call builds its own KbnDataSet, optionally starting
' with a blank pair, and adds the pairs through the shared SetKbnUtil instance.
Namespace kbn
Public Class M220_RT_CUSTOM_REPORT_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim kbnUtil As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 帳票区分設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetREPORT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = kbnUtil.setKbn("01", "予約確認書 兼 請求書", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("02", "請求書", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("03", "予約確認書", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("04", "日程表", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("05", "見積書", kbnDataSet)
            ' English repeats the Japanese report names, so lang "1" and "2" both give codes "01"
            ' to "05". Lang "3" gives none.
            Case "2" '英語
                kbnDataSet = kbnUtil.setKbn("01", "予約確認書 兼 請求書", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("02", "請求書", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("03", "予約確認書", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("04", "日程表", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("05", "見積書", kbnDataSet)
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function


End Class
End Namespace
