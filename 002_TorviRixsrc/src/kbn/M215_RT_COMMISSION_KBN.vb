' Builds two code lists for commission settings using If/ElseIf on lang rather than Select Case.
' Each method creates its own KbnDataSet, adds a blank pair first when allflg is True, then adds
' the two "01"/"02" pairs for lang "1", "2" or "3" and returns the KBN table.
Namespace kbn
Public Class M215_RT_COMMISSION_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim kbnUtil As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 発券区分
    ''' </summary>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetCOMM_KBN_AGT(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable


        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        ' Equals is called on lang itself, so a Nothing lang throws NullReferenceException instead
        ' of falling through as it would in a Select Case. All three languages get the same AGT
        ' WEB/AGT TEL pairs, and any other string adds nothing.
        If lang.Equals("1") Then
            kbnDataSet = kbnUtil.setKbn("01", "AGT WEB", kbnDataSet)
            kbnDataSet = kbnUtil.setKbn("02", "AGT TEL", kbnDataSet)
        ElseIf lang.Equals("2") Then
            kbnDataSet = kbnUtil.setKbn("01", "AGT WEB", kbnDataSet)
            kbnDataSet = kbnUtil.setKbn("02", "AGT TEL", kbnDataSet)
        ElseIf lang.Equals("3") Then
            kbnDataSet = kbnUtil.setKbn("01", "AGT WEB", kbnDataSet)
            kbnDataSet = kbnUtil.setKbn("02", "AGT TEL", kbnDataSet)
        End If

        Return kbnDataSet.KBN

    End Function

    ''' <summary>
    '''料金設定区分
    ''' </summary>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetRATE_PRICE_KBN(ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        ' Code "01" is a percentage rate and "02" a yen amount. English labels keep the yen sign,
        ' and Chinese reuses the Japanese labels.
        If lang.Equals("1") Then
            kbnDataSet = kbnUtil.setKbn("01", "利率(％)", kbnDataSet)
            kbnDataSet = kbnUtil.setKbn("02", "金額(円)", kbnDataSet)
        ElseIf lang.Equals("2") Then
            kbnDataSet = kbnUtil.setKbn("01", "Interest rate(％)", kbnDataSet)
            kbnDataSet = kbnUtil.setKbn("02", "Price(円)", kbnDataSet)
        ElseIf lang.Equals("3") Then
            kbnDataSet = kbnUtil.setKbn("01", "利率(％)", kbnDataSet)
            kbnDataSet = kbnUtil.setKbn("02", "金額(円)", kbnDataSet)
        End If

        Return kbnDataSet.KBN
    End Function

End Class
End Namespace
