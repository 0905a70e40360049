' Supplies three code lists for package service options: display scope, whether the service is
' mandatory or optional, and answer style. Each method creates a fresh KbnDataSet, adds an empty
' code and label first when allflg is True, then adds its pairs through the shared SetKbnUtil
' instance and returns the KBN table. Lang "1" gives Japanese labels and "2" gives English. Lang
' "3" and unmatched values add nothing, so the result then holds at most the blank pair.
Namespace kbn
Public Class M222_PACKAGE_SERVICE_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 表示区分設定 
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetOF_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                ' Code "1" covers all persons at once and code "2" applies per person, matching
                ' the English All/PerPerson labels.
                kbnDataSet = _kbn.setKbn("1", "全て", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "人ごと", kbnDataSet)
            Case "2" '英語
                kbnDataSet = _kbn.setKbn("1", "All", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "PerPerson", kbnDataSet)
            Case "3" '中国語

        End Select


        Return kbnDataSet.KBN
    End Function


    ''' <summary>
    ''' 選択区分設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSELECT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If
        Select Case lang
            Case "1" '日本語
                ' Code "1" marks the item as mandatory and code "2" as optional to choose.
                kbnDataSet = _kbn.setKbn("1", "必須", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "選択", kbnDataSet)
            Case "2" '英語
                kbnDataSet = _kbn.setKbn("1", "Mandatory", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "Select", kbnDataSet)
            Case "3" '中国語
        End Select
        Return kbnDataSet.KBN
    End Function


    ''' <summary>
    ''' 選択区分設定
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetSELECT_WAY_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If
        Select Case lang
            Case "1" '日本語
                ' Four answer styles come back: single choice "1", multiple answers "2", free-form
                ' text "3" and checkbox "4", in both Japanese and English.
                kbnDataSet = _kbn.setKbn("1", "一つのみ", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "複数回答", kbnDataSet)
                kbnDataSet = _kbn.setKbn("3", "フリーフォーム", kbnDataSet)
                kbnDataSet = _kbn.setKbn("4", "チェック", kbnDataSet)
            Case "2" '英語
                kbnDataSet = _kbn.setKbn("1", "OnlyOne", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "Multi", kbnDataSet)
                kbnDataSet = _kbn.setKbn("3", "FreeForm", kbnDataSet)
                kbnDataSet = _kbn.setKbn("4", "Check", kbnDataSet)
            ' Chinese adds no pairs here either, so callers get only the optional blank pair.
            Case "3" '中国語
        End Select
        Return kbnDataSet.KBN
    End Function

End Class
End Namespace
