Namespace util
Public Class MoneyComma
    ''' <summary>
    ''' カンマ区切りの文字列数字を返す
    ''' </summary>
    ''' <param name="money"></param>
    ''' <param name="ZeroRetun"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function add(ByVal money As String, ByVal ZeroRetun As String) As String

        ' Nothing and the empty string both return an empty string, without using ZeroRetun.
        If money Is Nothing Then
            Return ""
        End If

        If money.Equals("") Then
            Return ""
        End If

        ' Percent signs are stripped first, so "1500%" becomes "1,500".
        money = Replace(money, "%", "")

        ' Only the exact string "0" returns ZeroRetun; "00" or "0.0" go on to be formatted.
        If money.Equals("0") Then
            Return ZeroRetun
        Else
            ' Only text that starts with a digit, or with a minus sign followed by a digit, is
            ' formatted; anything else returns "0".
            If money.StartsWith("0") Or money.StartsWith("1") Or money.StartsWith("2") Or
            money.StartsWith("3") Or money.StartsWith("4") Or money.StartsWith("5") Or
            money.StartsWith("6") Or money.StartsWith("7") Or money.StartsWith("8") Or
            money.StartsWith("9") Or
            (money.StartsWith("-") AndAlso money.Length > 1 AndAlso "0123456789".Contains(money(1))) Then
                ' Int rounds down, so "1234.56" gives "1,234" and "-1.5" gives "-2". Text that
                ' starts with a digit but is not numeric, such as "12abc", throws an
                ' InvalidCastException.
                Return Format(Int(money), "#,##0")
            Else
                Return "0"
            End If
        End If


    End Function

End Class
End Namespace
