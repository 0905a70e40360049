Imports System.Web
Namespace util
''' <summary>
''' Builds report-manager URLs, one method per report. Each method reads the sign-in values from the
''' first row of the M012_RT_EMP table in dsUser, picks a base server from that row's
''' CONNECTION_MODE, fills in defaults for blank arguments, and joins everything into a query string
''' that it returns without sending any request.
''' </summary>
Public Class ReportUtil

    ''' <summary>
    ''' Base server used when no connection mode overrides it. The methods assign to this instance
    ''' field, so a changed value stays in place for later calls on the same ReportUtil object until
    ''' another mode replaces it.
    ''' </summary>
    Private REPORT_SERVER As String = "https://www.reports.example"
    ''' <summary>
    ''' Base server that replaces REPORT_SERVER when CONNECTION_MODE is "3".
    ''' </summary>
    Private REPORT_SERVER_DEV As String = "http://192.168.222.11"
    ''' <summary>
    ''' One helper instance per ReportUtil. Its GetWEB_DOMAIN result becomes the base server for
    ''' connection modes "91" to "94".
    ''' </summary>
    Private SetValue As SetValue = New SetValue()

    ''' <summary>
    ''' 見積書申込
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <param name="NAME_NO">顧客番号</param>
    ''' <param name="REPORT_KBN">帳票区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport001Url(ByVal RES_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal NAME_NO As String, ByVal REPORT_KBN As String, ByVal dsUser As DataSet) As String
        ' Fixed value sent as REPORT_ID. Each method sends its own value, and that value is the
        ' only query difference between GetReport001Url, GetReport010Url and GetReport016Url.
        Dim REPORT_ID As String = "Report001"
        ' Only Rows(0) is read, so an empty table throws IndexOutOfRangeException, and a missing
        ' table gives Nothing and then a NullReferenceException. Assigning the Object cell to a
        ' String relies on implicit conversion, which throws InvalidCastException when the cell
        ' holds DBNull.
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        ' "1" is the mode used when the column is absent. It matches neither branch below, so the
        ' base server stays as it is.
        Dim CONNECTION_MODE As String = "1"
        ' The Contains check lets a dataset without a CONNECTION_MODE column still build a URL.
        ' Without it, reading the cell would throw.
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        ' Mode mapping. "3" selects the development base, and "91" to "94" are passed to
        ' GetWEB_DOMAIN. Any other value, such as "1" or "2", keeps the current REPORT_SERVER. The
        ' comparison is an exact string match, so " 3" or "03" are not treated as "3".
        If CONNECTION_MODE = "3" Then
            ' Overwrites the shared field, not a local, so a later call on this instance whose
            ' mode is "1" still builds on the development base.
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            ' For example, mode "92" calls GetWEB_DOMAIN("92") and uses whatever string it returns
            ' as the URL prefix.
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        ' A blank language falls back to "1". A Nothing argument throws here instead, because
        ' Equals is called on the value itself.
        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        ' A blank site code falls back to "01", so the query always carries a non-empty SITE_CD.
        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' Only PASSWORD goes through UrlEncode, so characters such as "&", "+" or "=" in it cannot
        ' split the query. The other values are inserted as given, so callers must pass values
        ' that need no escaping. This path is written in lower case, while GetReport002Url and
        ' others use mixed case.
        Dim REPORT_URL As String = REPORT_SERVER & "/lorsarixrrreport/ui/page/common/reportmanager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN &
            "&REPORT_KBN=" & REPORT_KBN

        ' NAME_NO is optional. When it is blank, the parameter is left out entirely rather than
        ' sent empty.
        If Not NAME_NO.Equals("") Then
            REPORT_URL &= "&NAME_NO=" & NAME_NO
        End If

        Return REPORT_URL

    End Function

    ''' <summary>
    ''' ツアー見積書
    ''' </summary>
    ''' <param name="ESTIMATE_NO">見積番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport002Url(ByVal ESTIMATE_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As DataSet) As String
        ' Same steps as GetReport001Url, except that the record key is sent as ESTIMATE_NO, with
        ' no RES_NO, REPORT_KBN or NAME_NO.
        Dim REPORT_ID As String = "Report002"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' Example: with ESTIMATE_NO "E10", SITE_CD "" and LANGUAGE_KBN "", the query ends in
        ' "&ESTIMATE_NO=E10&SITE_CD=01&lang=1".
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&ESTIMATE_NO=" & ESTIMATE_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN
        Return REPORT_URL
    End Function


    ''' <summary>
    ''' 領収書発行
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="NAME">顧客名</param>
    ''' <param name="PRICE">価格</param>
    ''' <param name="PAYMENT_OF">但し書き</param>
    ''' <param name="RECEIPT_DATE">領収書発行日</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport003Url(ByVal RES_NO As String, ByVal SITE_CD As String, ByVal NAME As String, ByVal PRICE As String, ByVal PAYMENT_OF As String, ByVal RECEIPT_DATE As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As DataSet) As String
        ' Unlike the other methods, this one also takes the name, price, wording and date to
        ' print, and passes them straight through to the query.
        Dim REPORT_ID As String = "Report003"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' NAME and PAYMENT_OF are free text and go through UrlEncode, while PRICE and RECEIPT_DATE
        ' are inserted as given. For example, NAME "A B" becomes "A+B". SITE_CD comes before
        ' RES_NO here, but parameter order carries no meaning in a query string.
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&SITE_CD=" & SITE_CD &
            "&RES_NO=" & RES_NO &
            "&NAME=" & HttpUtility.UrlEncode(NAME) &
            "&PRICE=" & PRICE &
            "&RECEIPT_DATE=" & RECEIPT_DATE &
            "&PAYMENT_OF=" & HttpUtility.UrlEncode(PAYMENT_OF) &
            "&lang=" & LANGUAGE_KBN
        Return REPORT_URL
    End Function

    ''' <summary>
    ''' バウチャー印刷
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport004Url(ByVal RES_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As DataSet) As String
        ' Credential lookup, mode selection and defaults follow the same steps as GetReport001Url,
        ' with this method's own report id.
        Dim REPORT_ID As String = "Report004"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If


        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' Example: RES_NO "R1", SITE_CD "" and LANGUAGE_KBN "2" give a query ending in
        ' "&RES_NO=R1&SITE_CD=01&lang=2". An empty SITE_CD is replaced, but an empty RES_NO is
        ' sent as "RES_NO=".
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN
        Return REPORT_URL
    End Function

    ''' <summary>
    ''' 売上報告書
    ''' </summary>
    ''' <param name="SALES_NO">売上番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport005Url(ByVal SALES_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As DataSet) As String
        ' Same steps as GetReport004Url, except that the key parameter is SALES_NO instead of
        ' RES_NO.
        Dim REPORT_ID As String = "Report005"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If


        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' The SALES_NO value is concatenated unencoded, after the encoded password.
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&SALES_NO=" & SALES_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN
        Return REPORT_URL
    End Function


    ''' <summary>
    ''' 発送リスト出力
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport006Url(ByVal RES_NO As String, ByVal dsUser As DataSet) As String
        ' This method takes no site or language argument, so it applies no defaults and the URL
        ' carries neither SITE_CD nor lang.
        Dim REPORT_ID As String = "Report006"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If


        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        ' The query is credentials plus RES_NO only. A blank RES_NO still produces a URL ending in
        ' "RES_NO=".
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO
        Return REPORT_URL
    End Function


    ''' <summary>
    ''' パッケージラベル出力
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="NAME_NO">名前 NO</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport007Url(ByVal RES_NO As String, ByVal NAME_NO As String, ByVal dsUser As DataSet) As String
        ' Same shape as GetReport006Url, plus a NAME_NO parameter.
        Dim REPORT_ID As String = "Report007"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")
        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        ' NAME_NO is always appended here, even when it is blank, unlike the optional handling in
        ' GetReport001Url.
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&NAME_NO=" & NAME_NO
        Return REPORT_URL
    End Function


    ''' <summary>
    ''' オプション印刷
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="OPTION_SEQ">オプション SEQ</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport008Url(ByVal RES_NO As String, ByVal OPTION_SEQ As String, ByVal dsUser As DataSet) As String
        ' Takes an option sequence for the reservation. There are no site or language defaults.
        Dim REPORT_ID As String = "Report008"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If


        ' OPTION_SEQ is sent under the name SEQ, the same name that GetReport009Url and
        ' GetReport015Url use for their hotel sequence. REPORT_ID is the only thing that tells
        ' them apart.
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SEQ=" & OPTION_SEQ
        Return REPORT_URL
    End Function

    ''' <summary>
    ''' 宿泊印刷
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="HOTEL_SEQ">ホテル SEQ</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport009Url(ByVal RES_NO As String, ByVal HOTEL_SEQ As String, ByVal dsUser As DataSet) As String
        ' Same structure as GetReport008Url, with HOTEL_SEQ in place of OPTION_SEQ and its own
        ' report id.
        Dim REPORT_ID As String = "Report009"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")

        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If


        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If


        ' Example: RES_NO "R1" and HOTEL_SEQ "2" give a query ending in "&RES_NO=R1&SEQ=2".
        Dim REPORT_URL As String = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SEQ=" & HOTEL_SEQ
        Return REPORT_URL
    End Function


    ''' <summary>
    ''' 請求書発行
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <param name="NAME_NO">顧客番号</param>
    ''' <param name="REPORT_KBN">帳票区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport010Url(ByVal RES_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal NAME_NO As String, ByVal REPORT_KBN As String, ByVal dsUser As DataSet) As String
        ' Builds the same query as GetReport001Url and GetReport016Url, including the optional
        ' NAME_NO. Only the report id sent differs.
        Dim REPORT_ID As String = "Report010"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")
        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If


        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' Lower-case path, like GetReport001Url. REPORT_KBN is sent even when it is blank.
        Dim REPORT_URL As String = REPORT_SERVER & "/lorsarixrrreport/ui/page/common/reportmanager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN &
            "&REPORT_KBN=" & REPORT_KBN

        ' NAME_NO is appended only when it is non-empty, so a blank customer number yields a URL
        ' without that parameter.
        If Not NAME_NO.Equals("") Then
            REPORT_URL &= "&NAME_NO=" & NAME_NO
        End If

        Return REPORT_URL
    End Function

    ''' <summary>
    ''' コンタクトシート
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport012Url(ByVal RES_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As DataSet) As String
        ' Same steps as GetReport004Url with its own report id: reservation number plus defaulted
        ' site and language.
        Dim REPORT_ID As String = "Report012"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")
        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If


        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' The query carries RES_NO, SITE_CD and lang after the credentials. There is no REPORT_KBN
        ' or NAME_NO.
        Dim REPORT_URL As String = REPORT_SERVER & "/lorsarixrrreport/ui/page/common/reportmanager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN

        Return REPORT_URL
    End Function


    ''' <summary>
    ''' 注意事項
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="ESTIMATE_NO">見積番号</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="W_SEQ">W_SEQ</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport013Url(ByVal RES_NO As String, ByVal ESTIMATE_NO As String, ByVal SITE_CD As String, ByVal W_SEQ As String, ByVal LANGUAGE_KBN As String, ByVal dsUser As DataSet) As String
        ' Accepts both a reservation number and an estimate number, but the query carries only one
        ' of them, decided after the common part is built.
        Dim REPORT_ID As String = "Report013"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")
        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If
        ' W_SEQ is sent as given, including when it is blank. The record key is appended after
        ' this common part.
        Dim REPORT_URL As String = REPORT_SERVER & "/lorsarixrrreport/ui/page/common/reportmanager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&SITE_CD=" & SITE_CD &
            "&W_SEQ=" & W_SEQ &
            "&lang=" & LANGUAGE_KBN

        ' ESTIMATE_NO takes precedence. When it is non-empty, RES_NO is ignored even if supplied.
        ' For example, RES_NO "R1" with ESTIMATE_NO "E5" sends only "&ESTIMATE_NO=E5", while
        ' ESTIMATE_NO "" sends "&RES_NO=R1". A Nothing ESTIMATE_NO throws.
        If ESTIMATE_NO.Equals("") Then
            REPORT_URL &= "&RES_NO=" & RES_NO
        Else
            REPORT_URL &= "&ESTIMATE_NO=" & ESTIMATE_NO
        End If

        Return REPORT_URL
    End Function

    ''' <summary>
    ''' メール印刷
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="HOTEL_SEQ">ホテル SEQ</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport015Url(ByVal RES_NO As String, ByVal HOTEL_SEQ As String, ByVal SITE_CD As String, ByVal lang As String, ByVal dsUser As DataSet) As String
        ' Declared without a value and assigned once, just before the return.
        Dim REPORT_URL As String
        Dim REPORT_ID As String = "Report015"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")
        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If

        ' The site and language defaults run before server selection here, the reverse of the
        ' other methods. The steps do not depend on each other, so the resulting URL is the same.
        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' The language argument is named lang here, but the same "1" default applies when it is
        ' blank.
        If lang.Equals("") Then
            lang = "1"
        End If

        ' Mode selection is identical to the other methods and also overwrites the shared
        ' REPORT_SERVER field.
        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If

        ' HOTEL_SEQ is sent as SEQ, as in GetReport009Url, but site and language are added as
        ' well. The mixed-case path matches GetReport002Url.
        REPORT_URL = REPORT_SERVER & "/LorsarixRRReport/ui/page/common/ReportManager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SEQ=" & HOTEL_SEQ &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & lang

        Return REPORT_URL
    End Function


    ''' <summary>
    ''' 領収書発行
    ''' </summary>
    ''' <param name="RES_NO">予約番号</param>
    ''' <param name="SITE_CD">SITECD</param>
    ''' <param name="LANGUAGE_KBN">言語区分</param>
    ''' <param name="NAME_NO">顧客番号</param>
    ''' <param name="REPORT_KBN">帳票区分</param>
    ''' <returns>報告書URL</returns>
    Public Function GetReport016Url(ByVal RES_NO As String, ByVal SITE_CD As String, ByVal LANGUAGE_KBN As String, ByVal NAME_NO As String, ByVal REPORT_KBN As String, ByVal dsUser As DataSet) As String
        ' Same inputs and query as GetReport001Url and GetReport010Url. Only the report id
        ' differs.
        Dim REPORT_ID As String = "Report016"
        Dim RT_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("RT_CD")
        Dim EMP_CD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("EMP_CD")
        Dim PASSWORD As String = dsUser.Tables("M012_RT_EMP").Rows(0)("PASSWORD")
        Dim CONNECTION_MODE As String = "1"
        If dsUser.Tables("M012_RT_EMP").Columns.Contains("CONNECTION_MODE") Then
            CONNECTION_MODE = dsUser.Tables("M012_RT_EMP").Rows(0)("CONNECTION_MODE")
        End If


        If CONNECTION_MODE = "3" Then
            REPORT_SERVER = REPORT_SERVER_DEV
        ElseIf CONNECTION_MODE = "91" OrElse CONNECTION_MODE = "92" OrElse CONNECTION_MODE = "93" OrElse CONNECTION_MODE = "94" Then
            REPORT_SERVER = SetValue.GetWEB_DOMAIN(CONNECTION_MODE)
        End If


        If LANGUAGE_KBN.Equals("") Then
            LANGUAGE_KBN = "1"
        End If

        If SITE_CD.Equals("") Then
            SITE_CD = "01"
        End If

        ' REPORT_KBN is passed through unchanged. An empty value is sent as "REPORT_KBN=", not
        ' defaulted.
        Dim REPORT_URL As String = REPORT_SERVER & "/lorsarixrrreport/ui/page/common/reportmanager.aspx" &
            "?REPORT_ID=" & REPORT_ID &
            "&RT_CD=" & RT_CD &
            "&EMP_CD=" & EMP_CD &
            "&PASSWORD=" & HttpUtility.UrlEncode(PASSWORD) &
            "&RES_NO=" & RES_NO &
            "&SITE_CD=" & SITE_CD &
            "&lang=" & LANGUAGE_KBN &
            "&REPORT_KBN=" & REPORT_KBN

        ' As in GetReport001Url, a blank NAME_NO omits the parameter, and any other value is
        ' appended unencoded.
        If Not NAME_NO.Equals("") Then
            REPORT_URL &= "&NAME_NO=" & NAME_NO
        End If

        Return REPORT_URL
    End Function

End Class
End Namespace
