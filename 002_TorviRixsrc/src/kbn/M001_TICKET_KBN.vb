' Builds the option lists for three ticket classification fields, each returned as a
' KbnDataSet.KBNDataTable of code and label pairs. Every method follows the same pattern. It
' starts a fresh KbnDataSet and, when allflg is True, first passes an empty code with an empty
' label to the shared kbnUtil.setKbn. It then passes fixed pairs chosen by lang, reassigning the
' returned dataset after each call. lang "1" gives Japanese labels, "2" gives English labels, and
' "3" or any other value adds nothing beyond the optional blank pair.
Namespace kbn
''' <summary>
''' M001_TICKET_KBNクラス
''' </summary>
''' <remarks></remarks>
Public Class M001_TICKET_KBN

    ''' <summary>共通区分設定処理クラス</summary>
    Private kbnUtil As New util.SetKbnUtil

    ''' <summary>
    ''' MILLAGE_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>MILLAGE_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setMILLAGE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        ' A new dataset per call, so rows built by one call are never carried into the next
        ' through this variable.
        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' The codes "0", "1" and "2" are the same in both language branches and only the labels
        ' change, so a stored code resolves under either language.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("0", "加算なし", ret)
                ret = kbnUtil.setKbn("1", "加算あり", ret)
                ret = kbnUtil.setKbn("2", "問合せ", ret)

            Case "2"
                ret = kbnUtil.setKbn("0", "NO MILLAGE", ret)
                ret = kbnUtil.setKbn("1", "MILLAGE", ret)
                ret = kbnUtil.setKbn("2", "INRUIRY", ret)

            Case "3"

        End Select
        ' Example: with allflg True and lang "2", four pairs are passed, ("",""), ("0","NO
        ' MILLAGE"), ("1","MILLAGE"), ("2","INRUIRY"); with lang "3" only ("","") is passed, and
        ' with allflg False as well, none are.
        setMILLAGE_KBN = ret.KBN

    End Function

    ''' <summary>
    ''' RETURN_ONDAY_ADD_PLACE_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>RETURN_ONDAY_ADD_PLACE_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setRETURN_ONDAY_ADD_PLACE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Codes start at "1" here, not "0" as in setMILLAGE_KBN, so an empty code can only come
        ' from the allflg row.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "現地", ret)
                ret = kbnUtil.setKbn("2", "経由地", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "LOCAL PLACE", ret)
                ret = kbnUtil.setKbn("2", "TRANSIT PLACE", ret)

            Case "3"

        End Select
        setRETURN_ONDAY_ADD_PLACE_KBN = ret.KBN

    End Function

    ''' <summary>
    ''' RES_ACCEPT_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>RES_ACCEPT_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setRES_ACCEPT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Both language branches use codes "1" and "2", so switching lang changes only the
        ' displayed text.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "通常", ret)
                ret = kbnUtil.setKbn("2", "コミット", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "NORMAL", ret)
                ret = kbnUtil.setKbn("2", "COMMIT", ret)

            Case "3"

        End Select
        ' The result is the KBN table of the built dataset; for an unlisted lang it holds at most
        ' the blank allflg row.
        setRES_ACCEPT_KBN = ret.KBN

    End Function

End Class
End Namespace
