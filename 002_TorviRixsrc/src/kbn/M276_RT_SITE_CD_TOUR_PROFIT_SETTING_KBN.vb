' Returns the price-setting type list. Code "01" is a rate and "02" an amount, in Japanese only.
' It is built in a new KbnDataSet through the shared SetKbnUtil, with an optional blank pair added
' first.
Namespace kbn
Public Class M276_RT_SITE_CD_TOUR_PROFIT_SETTING_KBN


    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    '''料金区分設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetRATE_PRICE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = _kbn.setKbn("01", "利率", kbnDataSet)
                kbnDataSet = _kbn.setKbn("02", "金額", kbnDataSet)
            ' Lang "2" or "3" adds no pairs, leaving at most the blank entry.
            Case "2" '英語
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function
End Class
End Namespace
