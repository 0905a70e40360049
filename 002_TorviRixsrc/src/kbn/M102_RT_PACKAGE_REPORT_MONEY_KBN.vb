' Supplies three code-and-label lists for package report settings. Each call creates its own
' KbnDataSet, optionally seeds it with an empty code and label when allflg is True, then adds the
' language-specific pairs through the shared SetKbnUtil instance before returning the KBN table.
' Lang "1" is Japanese, "2" is English and "3" is Chinese; unmatched values add nothing.
Namespace kbn
Public Class M102_RT_PACKAGE_REPORT_MONEY_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim kbnUtil As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 申込種別設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetFARE_TYPE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                ' Codes here are two-digit strings, "01" and "02", unlike the single-digit codes
                ' the deposit and receipt methods use.
                kbnDataSet = kbnUtil.setKbn("01", "IT", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("02", "PEX", kbnDataSet)
            ' Only Japanese has entries. Lang "2" or "3" returns a table holding at most the blank
            ' allflg pair.
            Case "2" '英語
            Case "3" '中国語
        End Select

        Return kbnDataSet.KBN
    End Function

    ''' <summary>
    ''' 入金期限区
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDEPOSIT_LIMIT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                ' Code "1" is after booking and code "2" is before departure, in both the Japanese
                ' and English label sets.
                kbnDataSet = kbnUtil.setKbn("1", "予約後", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "出発前", kbnDataSet)
            Case "2" '英語
                kbnDataSet = kbnUtil.setKbn("1", "AfterBook", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "BeforeDeparture", kbnDataSet)
            Case "3" '中国語
        End Select

        Return kbnDataSet.KBN
    End Function

    ''' <summary>
    ''' 入金期限区
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetRECEIPT_LIMIT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = kbnUtil.setKbn("", "", kbnDataSet)
        End If

        ' Gives the same pairs as SetDEPOSIT_LIMIT_KBN for every lang and allflg combination. The
        ' two lists are written out separately, so editing one does not change the other.
        Select Case lang
            Case "1" '日本語
                kbnDataSet = kbnUtil.setKbn("1", "予約後", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "出発前", kbnDataSet)
            Case "2" '英語
                kbnDataSet = kbnUtil.setKbn("1", "AfterBook", kbnDataSet)
                kbnDataSet = kbnUtil.setKbn("2", "BeforeDeparture", kbnDataSet)
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function


End Class
End Namespace
