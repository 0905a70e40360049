' Builds the GET URL for an external settlement page from a customer's order and contact fields;
' nothing is sent here. Japanese text fields are percent-encoded as Shift-JIS, the SID gets a
' three-digit suffix from a counter shared by all instances and threads, and every value is joined
' into one query string. The And &H7FFFFFFF mask keeps the suffix non-negative after the counter
' wraps past Integer.MaxValue, so it stays between 000 and 999. For example, SID "A100" becomes
' "A100042" when the counter moves to 42.
Imports System.Web
Imports System.Text

Namespace util
    Public Class DigitalCheckUtil

        ' Suffix counter shared by all calls; it starts at a random value.
        Private Shared sidCounter As Integer = New Random().Next(1000)

        '-----------------------------------------------------------------------------------------------------------------
        ' 機能　:  デジットチェック　URL生成
        ' 返り値:  デジットチェックURL
        ' 機能説明:デジットチェック用URL作成
        ' 備考  :
        '-----------------------------------------------------------------------------------------------------------------
        Public Function createGetUrl(ByVal IP As String, ByVal SID As String, ByVal NAME1 As String, ByVal NAME2 As String,
        ByVal KANA1 As String, ByVal KANA2 As String, ByVal YUBIN1 As String, ByVal YUBIN2 As String, ByVal ADR1 As String,
        ByVal ADR2 As String, ByVal TEL As String, ByVal MAIL As String, ByVal FUKA As String, ByVal N1 As String,
        ByVal K1 As String, ByVal KIGEN As String, ByVal RT As String, ByVal OKURL As String) As String

            ' Only the name, kana, address and N1 fields are percent-encoded, byte by byte in
            ' Shift-JIS; IP, SID, postal codes, TEL, MAIL, FUKA, K1, KIGEN, RT and OKURL are
            ' appended as given.
            NAME1 = HttpUtility.UrlEncode(NAME1, Encoding.GetEncoding("Shift-JIS"))
            NAME2 = HttpUtility.UrlEncode(NAME2, Encoding.GetEncoding("Shift-JIS"))
            KANA1 = HttpUtility.UrlEncode(KANA1, Encoding.GetEncoding("Shift-JIS"))
            KANA2 = HttpUtility.UrlEncode(KANA2, Encoding.GetEncoding("Shift-JIS"))
            ADR1 = HttpUtility.UrlEncode(ADR1, Encoding.GetEncoding("Shift-JIS"))
            ADR2 = HttpUtility.UrlEncode(ADR2, Encoding.GetEncoding("Shift-JIS"))
            N1 = HttpUtility.UrlEncode(N1, Encoding.GetEncoding("Shift-JIS"))

            '2017/3/21
            '内容にミスがあると、500エラーになる。
            '決済端末にて、手動補正すれば、決済完了できるため、同じSIDで再度遷移した場合
            '500エラーで決済できないため、必ず一意のSIDになるように変更。
            Dim suffix As Integer = (System.Threading.Interlocked.Increment(sidCounter) And &H7FFFFFFF) Mod 1000
            ' Each call takes the next counter value, 000 to 999, zero-padded, so SID always grows by three digits.
            SID &= suffix.ToString("000")

            ' Parameters appear in argument order. An argument of Nothing leaves its key with an
            ' empty value, because & treats Nothing as an empty string.
            Dim getUrl As String = "https://www.digitalcheck.jp/settle/settle3/bp3.dll" _
                                 & "?IP=" & IP _
                                 & "&SID=" & SID _
                                 & "&NAME1=" & NAME1 _
                                 & "&NAME2=" & NAME2 _
                                 & "&KANA1=" & KANA1 _
                                 & "&KANA2=" & KANA2 _
                                 & "&YUBIN1=" & YUBIN1 _
                                 & "&YUBIN2=" & YUBIN2 _
                                 & "&ADR1=" & ADR1 _
                                 & "&ADR2=" & ADR2 _
                                 & "&TEL=" & TEL _
                                 & "&MAIL=" & MAIL _
                                 & "&FUKA=" & FUKA _
                                 & "&N1=" & N1 _
                                 & "&K1=" & K1 _
                                 & "&KIGEN=" & KIGEN _
                                 & "&RT=" & RT _
                                 & "&OKURL=" & OKURL

            Return getUrl

        End Function

    End Class
End Namespace
