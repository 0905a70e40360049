' Supplies two code lists for affiliate settings: the date basis used and an enabled/disabled
' status. Each method starts a new KbnDataSet, adds a blank pair first when allflg is True, then
' adds the language-specific pairs through the shared SetKbnUtil and returns the KBN table. Lang
' values other than those handled add nothing.
Namespace kbn
Public Class M279_AFFILIATE_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 日付区分設定 
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetAFFILIATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語

                ' Codes "01" and "03" are booking date and departure date. Codes "02" and "04" are
                ' the same dates limited to OK bookings. Only Japanese fills this list.
                kbnDataSet = _kbn.setKbn("01", "予約日", kbnDataSet)
                kbnDataSet = _kbn.setKbn("02", "予約日 (OKのみ)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("03", "出発日", kbnDataSet)
                kbnDataSet = _kbn.setKbn("04", "出発日 (OKのみ)", kbnDataSet)
            Case "2" '英語
            Case "3" '中国語

        End Select


        Return kbnDataSet.KBN
    End Function

    ''' <summary>
    ''' 有効無効区分設定 
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSTS(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語

                ' Code "0" is disabled and "1" enabled, so the blank allflg code "" differs from
                ' "0". English reuses the Japanese labels.
                kbnDataSet = _kbn.setKbn("0", "無効", kbnDataSet)
                kbnDataSet = _kbn.setKbn("1", "有効", kbnDataSet)
            Case "2" '英語
                kbnDataSet = _kbn.setKbn("0", "無効", kbnDataSet)
                kbnDataSet = _kbn.setKbn("1", "有効", kbnDataSet)
            Case "3" '中国語

        End Select


        Return kbnDataSet.KBN
    End Function
End Class
End Namespace
