' Returns the departure/arrival code list. It starts from a fresh KbnDataSet, adds an optional
' blank pair when allflg is True, then adds code "1" for departure and code "2" for arrival in
' Japanese or English through the shared SetKbnUtil.
Namespace kbn
Public Class M166_RT_WEB_TICKET_DEP_PLACE_TAX_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim kbnUtil As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 出発到着区分設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDEP_ARR_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = kbnUtil.setKbn("1", "出発", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "到着", kbnDataSet)
            Case "2" '英語
                kbnDataSet = kbnUtil.setKbn("1", "Dept", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "Arrv", kbnDataSet)
            ' Chinese, and any lang other than "1" or "2", adds no pairs, so only the optional
            ' blank pair can be present.
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function

End Class
End Namespace
