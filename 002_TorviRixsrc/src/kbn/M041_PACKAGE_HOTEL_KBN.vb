' Supplies the stock matching option list for package hotels with the same codes "0" and "1" and
' labels as the ticket version. It has an optional blank row and language-specific labels, built
' through the shared kbnUtil.setKbn.
Namespace kbn
''' <summary>
''' M041_PACKAGE_HOTEL_KBNクラス
''' </summary>
''' <remarks></remarks>
Public Class M041_PACKAGE_HOTEL_KBN

    ''' <summary>共通区分設定処理クラス</summary>
    Private kbnUtil As New util.SetKbnUtil

    ''' <summary>
    ''' STOCK_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>STOCK_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setSTOCK_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' lang "3" or any other value passes no coded pairs, so the result is either empty or only
        ' the blank row.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("0", "非対応", ret)
                ret = kbnUtil.setKbn("1", "対応", ret)

            Case "2"
                ret = kbnUtil.setKbn("0", "UNMATCH", ret)
                ret = kbnUtil.setKbn("1", "MATCH", ret)

            Case "3"

        End Select
        setSTOCK_KBN = ret.KBN

    End Function

End Class
End Namespace
