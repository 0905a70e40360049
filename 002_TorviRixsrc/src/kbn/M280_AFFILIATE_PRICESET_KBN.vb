' Supplies two code lists for affiliate pricing: whether an item is included or excluded, and
' whether a price is set as a rate or an amount. Each call builds its own KbnDataSet, adds a blank
' pair first when allflg is True, and adds Japanese pairs only through the shared SetKbnUtil.
Namespace kbn
Public Class M280_AFFILIATE_PRICESET_KBN

    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 適用区分  1:対象 2：対象外
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetAPPLY_EXCLUDE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                ' Code "1" means included and "2" excluded. Lang "2" and "3" add nothing.
                kbnDataSet = _kbn.setKbn("1", "対象", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "対象外", kbnDataSet)
            Case "2" '英語
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function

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
                ' Codes are two-digit, "01" for rate and "02" for amount, unlike the single-digit
                ' codes of SetAPPLY_EXCLUDE_KBN.
                kbnDataSet = _kbn.setKbn("01", "率", kbnDataSet)
                kbnDataSet = _kbn.setKbn("02", "金額", kbnDataSet)
            Case "2" '英語
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function

End Class
End Namespace
