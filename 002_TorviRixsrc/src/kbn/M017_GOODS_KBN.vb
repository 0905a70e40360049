' Supplies the fixed option lists for goods-related classification fields: authorization status,
' child-only acceptance, sale type, sex restriction, authentication method and the screen shown on
' authentication failure. Each method starts its own KbnDataSet and, when allflg is True, first
' passes an empty code/label pair to the shared kbnUtil.setKbn. It then passes the pairs for lang
' "1" (Japanese) or "2" (English), reassigning the returned dataset each time, and returns its KBN
' table. lang "3" and any other value add no pairs, so the table then holds at most the blank row.
Namespace kbn
''' <summary>
''' M017_GOODSクラス
''' </summary>
''' <remarks></remarks>
Public Class M017_GOODS_KBN

    ''' <summary>共通区分設定処理クラス</summary>
    Private kbnUtil As New util.SetKbnUtil
    ''' <summary>
    ''' 承認状態(AUTHORIZE_STATUS)区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>承認状態(AUTHORIZE_STATUS)区分</returns>
    ''' <remarks></remarks>
    Public Function setAUTHORIZE_STATUS(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        ' Fresh per call; the blank allflg row, when requested, is always passed before any coded
        ' row.
        Dim ret As New KbnDataSet

        ''未承認(選択なし) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' "0" means not yet authorized and "1" authorized in both branches; only the label text
        ' depends on lang.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("0", "未承認", ret)
                ret = kbnUtil.setKbn("1", "承認済", ret)

            Case "2"
                ret = kbnUtil.setKbn("0", "None", ret)
                ret = kbnUtil.setKbn("1", "Authorized", ret)

            Case "3"

        End Select
        setAUTHORIZE_STATUS = ret.KBN

    End Function

    ''' <summary>
    ''' CHD_ONLY_ACCEPT区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>CHD_ONLY_ACCEPT区分情報</returns>
    ''' <remarks></remarks>
    Public Function SetCHD_ONLY_ACCEPT_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''可(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Only one coded choice exists, "1", so with allflg True the list has two entries, the
        ' blank row and "1", and with allflg False it has just one.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "可", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "Available", ret)

            Case "3"

        End Select
        SetCHD_ONLY_ACCEPT_KBN = ret.KBN

    End Function

    ''' <summary>
    ''' SALE_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>SALE_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function setSALE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' The pairs are passed in code order 1, 3, 2, not numeric order. Position in the list and
        ' code value therefore differ, and lookups should go by code.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "単体", ret)
                ret = kbnUtil.setKbn("3", "原価", ret)
                ret = kbnUtil.setKbn("2", "両方", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "Unit", ret)
                ret = kbnUtil.setKbn("3", "Net", ret)
                ret = kbnUtil.setKbn("2", "Both", ret)

            Case "3"

        End Select
        ' Example: lang "1" with allflg False passes ("1","単体"), ("3","原価"), ("2","両方") in that
        ' sequence.
        setSALE_KBN = ret.KBN

    End Function


    ''' <summary>
    ''' SEX_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>SEX_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function SetSEX_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Codes are two-digit, zero-padded strings, so "01" and "1" are different values to any
        ' string comparison.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("01", "男性限定", ret)
                ret = kbnUtil.setKbn("02", "女性限定", ret)

            Case "2"
                ret = kbnUtil.setKbn("01", "forMail", ret)
                ret = kbnUtil.setKbn("02", "forFemale", ret)

            Case "3"

        End Select
        ' For lang "3" or an unlisted value, the table is empty unless allflg added the blank row.
        SetSEX_KBN = ret.KBN

    End Function

    ''' <summary>
    ''' SEX_KBN区分取得処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>SEX_KBN区分情報</returns>
    ''' <remarks></remarks>
    Public Function SetSEX_KBN_TOUR(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Uses the same "01" and "02" codes and labels as SetSEX_KBN, then adds "03" and "04". A
        ' value valid for SetSEX_KBN is therefore also valid here, but not the reverse.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("01", "男性限定", ret)
                ret = kbnUtil.setKbn("02", "女性限定", ret)
                ret = kbnUtil.setKbn("03", "回答しない", ret)
                ret = kbnUtil.setKbn("04", "回答不要", ret)

            Case "2"
                ret = kbnUtil.setKbn("01", "forMail", ret)
                ret = kbnUtil.setKbn("02", "forFemale", ret)
                ret = kbnUtil.setKbn("03", "NoAnswer", ret)
                ret = kbnUtil.setKbn("04", "Unnecessary", ret)

            Case "3"

        End Select
        SetSEX_KBN_TOUR = ret.KBN

    End Function

    ''' <summary>
    ''' 認証区分設定処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>認証区分情報</returns>
    ''' <remarks></remarks>
    Public Function SetAUTHENTICATION_KBN(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Eight codes, "1" to "8", where several entries name combinations of the single methods,
        ' for example "4" is referrer together with list. Any code outside 1–8 has no label here.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "リスト", ret)
                ret = kbnUtil.setKbn("2", "API", ret)
                ret = kbnUtil.setKbn("3", "リファラー", ret)
                ret = kbnUtil.setKbn("4", "リファラー＆リスト", ret)
                ret = kbnUtil.setKbn("5", "リファラー＆API", ret)
                ret = kbnUtil.setKbn("6", "顧客", ret)
                ret = kbnUtil.setKbn("7", "顧客＆リスト", ret)
                ret = kbnUtil.setKbn("8", "パスワードのみ", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "List", ret)
                ret = kbnUtil.setKbn("2", "API", ret)
                ret = kbnUtil.setKbn("3", "Referrer", ret)
                ret = kbnUtil.setKbn("4", "Referrer & List", ret)
                ret = kbnUtil.setKbn("5", "Referrer & API", ret)
                ret = kbnUtil.setKbn("6", "Customer", ret)
                ret = kbnUtil.setKbn("7", "Customer & List", ret)
                ret = kbnUtil.setKbn("8", "Password Only", ret)

            Case "3"

        End Select
        SetAUTHENTICATION_KBN = ret.KBN

    End Function

    ''' <summary>
    ''' Api経由で認証に失敗した時のAlerb表示区分設定処理
    ''' </summary>
    ''' <param name="RT_CD">右上RtCode</param>
    ''' <param name="allflg">ALL空白追加フラグ</param>
    ''' <returns>認証失敗時表示区分情報</returns>
    ''' <remarks></remarks>
    Public Function SetAUTHENTICATION_SCRN_TYPE(RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable

        Dim ret As New KbnDataSet

        ''すべて(選択無し) = "" : 1件
        If allflg = True Then
            ret = kbnUtil.setKbn("", "", ret)
        End If

        ' Both branches pass identical labels, so lang "2" produces the same text as lang "1";
        ' only the codes "1" and "2" are used to tell the choices apart.
        Select Case lang
            Case "1"
                ret = kbnUtil.setKbn("1", "詳細を表示しない", ret)
                ret = kbnUtil.setKbn("2", "詳細を表示する", ret)

            Case "2"
                ret = kbnUtil.setKbn("1", "詳細を表示しない", ret)
                ret = kbnUtil.setKbn("2", "詳細を表示する", ret)

            Case "3"

        End Select
        ' With allflg True and lang "1", the table gets three pairs: ("",""), ("1",…), ("2",…).
        SetAUTHENTICATION_SCRN_TYPE = ret.KBN

    End Function

End Class
End Namespace
