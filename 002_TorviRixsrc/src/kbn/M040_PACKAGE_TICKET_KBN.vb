' Supplies option lists for package ticket fields, namely stock matching and journey direction, as
' KbnDataSet.KBNDataTable results. Each method builds a fresh KbnDataSet, passes an optional blank
' pair when allflg is True, then passes the fixed pairs for lang "1" or "2" through the shared
' kbnUtil.setKbn, keeping the returned dataset each time.
Namespace kbn
''' <summary>
''' M040_PACKAGE_TICKET_KBNクラス
''' </summary>
''' <remarks></remarks>
Public Class M040_PACKAGE_TICKET_KBN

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

        ' Two codes: "0" for not matched and "1" for matched. Zero is a real choice here and is
        ' distinct from the empty allflg code.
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

    ''' <summary>
    ''' GOING_RETURN_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>GOING_RETURN_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setGOING_RETURN_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Codes "1" round trip, "2" outbound one-way and "3" return one-way are the same in both
        ' languages.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "往復", ret)
                ret = kbnUtil.setKbn("2", "片道 (往路)", ret)
                ret = kbnUtil.setKbn("3", "片道 (復路)", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "GoingReturn", ret)
                ret = kbnUtil.setKbn("2", "Oneway (Going)", ret)
                ret = kbnUtil.setKbn("3", "Oneway (Return)", ret)

            Case "3"

        End Select
        ' Example: lang "2", allflg True passes ("",""), ("1","GoingReturn"), ("2","Oneway
        ' (Going)"), ("3","Oneway (Return)").
        setGOING_RETURN_KBN = ret.KBN

    End Function

End Class
End Namespace
