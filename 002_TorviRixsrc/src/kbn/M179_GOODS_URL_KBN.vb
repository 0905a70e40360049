' Returns the media-type code list with five entries, codes "1" to "5", labelled banner image,
' video, text, transport information and accommodation information. It builds a fresh KbnDataSet
' per call, optionally seeded with a blank pair, and feeds each pair through the shared SetKbnUtil
' instance.
Namespace kbn
Public Class M179_GOODS_URL_KBN

    ''' <summary>
    ''' 区分設定するUtil
    ''' </summary>
    ''' <remarks></remarks>
    Dim _kbn As src.util.SetKbnUtil = New src.util.SetKbnUtil

    ''' <summary>
    ''' 媒体区分設定 
    ''' </summary>
    ''' <param name="RT_CD"></param>
    ''' <param name="allflg">未選択ALLKBN設定するか</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function setMEDIA_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, lang As String) As KbnDataSet.KBNDataTable
        Dim kbnDataSet As New KbnDataSet

        If allflg Then
            kbnDataSet = _kbn.setKbn("", "", kbnDataSet)
        End If

        Select Case lang
            Case "1" '日本語
                kbnDataSet = _kbn.setKbn("1", "画像バナー", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "動画", kbnDataSet)
                kbnDataSet = _kbn.setKbn("3", "テキスト", kbnDataSet)
                kbnDataSet = _kbn.setKbn("4", "交通機関情報", kbnDataSet)
                kbnDataSet = _kbn.setKbn("5", "宿泊施設情報", kbnDataSet)
            ' English passes the same Japanese labels as lang "1", so both return codes "1" to "5"
            ' with identical text. Lang "3" adds none.
            Case "2" '英語
                kbnDataSet = _kbn.setKbn("1", "画像バナー", kbnDataSet)
                kbnDataSet = _kbn.setKbn("2", "動画", kbnDataSet)
                kbnDataSet = _kbn.setKbn("3", "テキスト", kbnDataSet)
                kbnDataSet = _kbn.setKbn("4", "交通機関情報", kbnDataSet)
                kbnDataSet = _kbn.setKbn("5", "宿泊施設情報", kbnDataSet)
            Case "3" '中国語
        End Select

        Return kbnDataSet.KBN
    End Function

End Class
End Namespace
