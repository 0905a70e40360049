' Builds code-and-label option tables for three selection lists. Each method starts from a new
' KbnDataSet, passes it through the class's shared SetKbnUtil instance one pair at a time,
' reassigns the returned set after every call, and returns only its KBN table. When allflg is
' True, an empty code and empty label are passed before the real pairs. The lang value picks the
' label set: "1" is Japanese, "2" is English and "3" is Chinese.
Namespace kbn
Public Class M005_RT_ALTERNATE_DATE_ENTRY_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim kbnUtil As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 発券区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetTICKET_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        ' Both branches pass the same PEX/PV pairs, so every lang value, including "3", Nothing or
        ' an unknown code, yields codes "1" and "2" with these labels.
        Select Case lang
            Case "1" '日本語
                kbnDataSet = kbnUtil.setKbn("1", "PEX", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "PV", kbnDataSet)
            Case Else
                kbnDataSet = kbnUtil.setKbn("1", "PEX", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "PV", kbnDataSet)
        End Select

        Return kbnDataSet.KBN
    End Function

    ''' <summary>
    ''' 予約区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetCACHE_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        ' With allflg True and lang "2", the pairs go in as ("",""), then ("1","Fare"), then
        ' ("2","Availability").
        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = kbnUtil.setKbn("1", "運賃", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "空席", kbnDataSet)
            Case "2" '英語
                kbnDataSet = kbnUtil.setKbn("1", "Fare", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "Availability", kbnDataSet)
            ' Chinese adds no pairs, and so does any unmatched lang, so the table holds at most
            ' the blank pair from allflg.
            Case "3" '中国語
        End Select

        Return kbnDataSet.KBN
    End Function

    ''' <summary>
    ''' Direct運賃アクセス区分
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDIRECT_ACCESS_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        ' The Japanese and English label sets are identical here. Lang "3" or any other value adds
        ' nothing.
        Select Case lang
            Case "1" '日本語
                kbnDataSet = kbnUtil.setKbn("1", "Direct (#)", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "Indirect (\)", kbnDataSet)
            Case "2" '英語
                kbnDataSet = kbnUtil.setKbn("1", "Direct (#)", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "Indirect (\)", kbnDataSet)
            Case "3" '中国語
        End Select

        Return kbnDataSet.KBN
    End Function


End Class
End Namespace
