' Returns the discount-price type list. Code "1" is a rate and code "2" an amount. It is built in
' a new KbnDataSet per call through the shared SetKbnUtil, with an optional leading blank pair.
Namespace kbn
Public Class M221_GOODS_AUTHENTICATION_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil


    ''' <summary>
    ''' 割引料金率区分設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDISCOUNT_PRICE_RATE(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = _kbn.setKbn("1", "利率", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "金額", kbnDataSet)
            ' The English label for code "2" reads AddPrice rather than a plain amount. Lang "3"
            ' or an unmatched value adds nothing.
            Case "2" '英語
                kbnDataSet = _kbn.setKbn("1", "Rate", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "AddPrice", kbnDataSet)
            Case "3" '中国語
        End Select
        Return kbnDataSet.KBN
    End Function

End Class
End Namespace
