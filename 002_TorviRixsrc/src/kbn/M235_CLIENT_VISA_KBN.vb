' Returns the visa category list, with eight Japanese-labelled codes from "1" to "8" covering
' short stay, six work or long-stay subtypes and medical stay. It is built in a fresh KbnDataSet
' through the shared SetKbnUtil, with an optional leading blank pair when allflg is True.
Namespace kbn
Public Class M235_CLIENT_VISA_KBN
    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 分類設定 
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetVISA_TYPE(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = _kbn.setKbn("1", "短期滞在", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "就労・長期滞在 (高度専門職)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("3", "就労・長期滞在 (就業)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("4", "就労・長期滞在 (一般)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("5", "就労・長期滞在 (特定)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("6", "就労・長期滞在 (外交)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("7", "就労・長期滞在 (公用)", kbnDataSet)
                kbnDataSet = _kbn.setKbn("8", "医療滞在", kbnDataSet)
            ' Only lang "1" fills the list. English and Chinese return a table holding at most the
            ' blank allflg pair.
            Case "2" '英語
            Case "3" '中国語
        End Select


        Return kbnDataSet.KBN
    End Function
End Class
End Namespace
