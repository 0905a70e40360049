' Turns raw values, often DataRow fields that may be DBNull, Nothing or "", into display strings,
' numbers, dates, SQL fragments and folder paths for the rest of the program. The class has no
' fields, so no method depends on an earlier call and they can be used in any order. A few methods
' chain. setWeekToNumber maps day characters to digits and hands them to setWeek, which lays them
' out in seven fixed slots; setNumberToWeek maps the digits back to day characters and drops the
' slot spaces. GetLorsarixConfigPath builds on GetLorsarixRootPath. Empty input usually becomes
' "", 0, False or the "1900/01/01" placeholder, and the display helpers turn a year-1900 value
' back into "".
Imports System.Globalization
Imports System.Web

Namespace util
Public Class SetValue
    ''' <summary>
    ''' 入力された口座区分からコード名を除外する
    ''' </summary>
    ''' <param name="ACCOUNT_TYPE_NM">口座区分(06 : 財務）</param>
    ''' <returns>口座区分(財務）</returns>
    Public Function SetACCOUNT_TYPE_NM(ACCOUNT_TYPE_NM As String) As String
        ' Everything up to and including the first colon is removed, and " : " is first collapsed
        ' to ":" so no leading space is left. For example, "06 : 財務" becomes "06:財務", the colon is
        ' at index 2, SEQ is 3 and the result is "財務". Text without a colon is returned unchanged.
        If ACCOUNT_TYPE_NM.Contains(":") Then
            ACCOUNT_TYPE_NM = ACCOUNT_TYPE_NM.Replace(" : ", ":")
            Dim SEQ As Integer = ACCOUNT_TYPE_NM.IndexOf(":") + 1
            ACCOUNT_TYPE_NM = ACCOUNT_TYPE_NM.Substring(SEQ, ACCOUNT_TYPE_NM.Length - SEQ)
        End If
        Return ACCOUNT_TYPE_NM
    End Function
    ''' <summary>
    ''' フェアー^円の場合対応する
    ''' </summary>
    ''' <param name="value">フェアー値</param>
    ''' <returns></returns>

    Public Function setFare(value As Object) As Double
        Dim ReturnValue As Double
        Try
            ' DBNull, Nothing and "" give 0. Any other value has its backslashes removed and is
            ' converted to Double by implicit conversion, so "\1500" gives 1500. A conversion
            ' failure lands in the Catch and also gives 0.
            If value Is DBNull.Value Then
                ReturnValue = 0
            ElseIf value Is Nothing Then
                ReturnValue = 0
            ElseIf value.Equals("") Then
                ReturnValue = 0
            Else
                ReturnValue = value.ToString.Replace("\", "")
            End If
        Catch ex As Exception
            ReturnValue = 0
        End Try

        Return ReturnValue
    End Function
    ''' <summary>
    ''' 空白値を０に変換
    ''' </summary>
    ''' <param name="value">なんか</param>
    ''' <returns>０または値</returns>
    ''' <remarks></remarks>
    Public Function setNumeric(value As Object) As Integer

        Try
            Dim returnValue As Integer
            ' Same empty cases as setFare give 0; any other value is converted to Integer
            ' implicitly, and a value that cannot be converted is caught and gives 0 instead of
            ' raising.
            If value Is DBNull.Value Then
                returnValue = 0
            ElseIf value Is Nothing Then
                returnValue = 0
            ElseIf value.Equals("") Then
                returnValue = 0
            Else
                returnValue = value
            End If
            Return returnValue
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' 曜日番号を１桁間隔スペース 例１４６を【1 4 6】に
    ''' </summary>
    ''' <param name="strValue"></param>
    ''' <returns></returns>
    Public Function setWeek(ByVal strValue As String) As String
        ' Builds a string of exactly seven characters in which slot n-1 holds digit n when that
        ' day number is present and a space otherwise. For example, "146" gives "1  4 6 ".
        Dim intValue As Integer = 0
        Dim strValues() As String = New String(6) {}
        Dim strReturn As String = ""

        ' Spaces are removed first, so text already in the seven-slot layout can be passed in
        ' again and gives the same result.
        strValue = strValue.Replace(" ", "")

        If strValue.Equals("") Then
            Return strReturn
        End If

        For i As Integer = 0 To strValue.Length - 1
            ' Every character must be a day number from 1 to 7; one out-of-range digit, such as an
            ' 8 or a 0, makes the whole result "".
            If 1 <= Integer.Parse(strValue(i)) And Integer.Parse(strValue(i)) <= 7 Then

            Else
                Return strReturn
            End If
        Next

        '配列にいれる
        For i As Integer = 0 To strValue.Length - 1
            intValue = Integer.Parse(strValue(i))
            ' A repeated digit writes the same slot again, so "11" gives the same result as "1".
            strValues(intValue - 1) = intValue.ToString
        Next

        ' Empty slots become spaces, so the output length is always 7 once input passes
        ' validation.
        For i As Integer = 0 To 6
            If strValues(i) Is Nothing Then
                strReturn += " "
            Else
                strReturn += strValues(i)
            End If
        Next

        Return strReturn

    End Function
    ''' <summary>
    ''' フライト番号を整える(３と４桁を連結, 付加符号の分割,付加符号をつけた航空会社コードを返す)
    ''' </summary>
    ''' <param name="strValue">フライト番号(KEN 123M)</param>
    ''' <returns>航空会社コード＋空白埋め4桁の便番号</returns>
    ''' <remarks></remarks>
    Public Function setFlight(ByVal strValue As String)
        ' The first two characters are kept as the code, and the rest is converted to a number and
        ' right-aligned in four characters with spaces. For example, "NH123" gives "NH" plus "
        ' 123", which is "NH 123".
        Dim strKeep As String = ""
        Dim strKenCode As String = ""
        Dim strKenNumber As String = ""

        If strValue Is Nothing Then
            Return ""
        End If

        If strValue.Equals("") Then
            Return ""
        End If

        strKeep = strValue

        ' Text shorter than three characters has no number part and is returned as given.
        If strKeep.Length < 3 Then
            Return strValue
        End If

        strKeep = strValue
        strKenCode = strKeep.Substring(0, 2)

        ' When the part after the first two characters cannot be converted by CInt, the number
        ' part becomes "" and is then padded to four spaces.
        Try
            '3桁目から残りの括弧迄を取出し
            strKenNumber = CInt(strKeep.Substring(2, strKeep.Length - 2))
        Catch ex As Exception
            strKenNumber = ""
        End Try

        ' Numbers of four or more digits are not padded or cut, so "NH12345" gives "NH12345".
        If strKenNumber.Length < 4 Then
            strKenNumber = strKenNumber.PadLeft(4, " ")
        End If

        Return strKenCode + strKenNumber

    End Function
    ''' <summary>
    ''' DBNull and Nothing give ""; any other value goes through implicit String conversion.
    ''' </summary>
    Public Function setDBNullValue(strValue As Object) As String
        Dim strReturn = ""

        If strValue Is DBNull.Value Then
            strReturn = ""
        ElseIf strValue Is Nothing Then
            strReturn = ""
        Else
            strReturn = strValue
        End If

        Return strReturn
    End Function


    ''' <summary>
    ''' 空白値を取得し返す
    ''' </summary>
    ''' <param name="strValue">なんか</param>
    ''' <returns>空白または値</returns>
    ''' <remarks>20170704</remarks>
    Public Function setNothingValue(strValue As Object) As String
        ' Same result as setDBNullValue: Nothing and DBNull give "", and anything else is
        ' converted implicitly to String.
        Dim strReturn As String = ""

        If strValue Is Nothing Then
            strReturn = ""
        Else
            If strValue Is DBNull.Value Then
                strReturn = ""
            Else
                strReturn = strValue
            End If
        End If

        Return strReturn

    End Function
    ''' <summary>
    ''' Web用文字列返還関数
    ''' </summary>
    ''' <param name="strValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function setNothingValueWeb(strValue As Object) As String
        ' Nothing and DBNull give ""; other values pass through CStr and have the five
        ' HTML-special characters replaced. For example, a<b & "c" becomes a&lt;b &amp;
        ' &quot;c&quot;.
        Dim strReturn As String = ""

        If strValue Is Nothing Then
            strReturn = ""
        Else
            If strValue Is DBNull.Value Then
                strReturn = ""
            Else
                ' The ampersand is escaped first, so the entities added by the later replacements
                ' (&lt;, &quot; and so on) are not escaped a second time.
                strReturn = CStr(strValue).Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;").Replace("""", "&quot;").Replace("'", "&#39;")
            End If
        End If

        Return strReturn

    End Function
    ''' <summary>
    ''' 日付に型がない物を 2011年10月10日に
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function setDate(value As Object) As String
        ' DBNull, Nothing and "" are replaced by the "1900/01/01" placeholder, which SetDateJP,
        ' SetDateEN, setDispDate and SetDispDateTime later turn back into "". Any other value is
        ' converted to its String form.
        Dim returnValue As String = ""


        If value Is DBNull.Value Then
            returnValue = "1900/01/01"
        ElseIf value Is Nothing Then
            returnValue = "1900/01/01"
        ElseIf value.Equals("") Then
            returnValue = "1900/01/01"
        Else
            returnValue = value
        End If

        ' A value whose text is exactly "0:00:00" is treated as empty and also gets the
        ' placeholder.
        If returnValue.Equals("0:00:00") Then
            returnValue = "1900/01/01"
        End If

        Return returnValue
    End Function

    ''' <summary>
    ''' Datetimeをセット
    ''' </summary>
    ''' <param name="YYYYMMDD">20170101</param>
    ''' <param name="HH">09</param>
    ''' <param name="MM">03</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetDateTIme(ByVal YYYYMMDD As String, ByVal HH As String, ByVal MM As String) As Date
        ' Combines a date string with hour and minute strings. For example, ("2017/01/01", "09",
        ' "03") gives 2017/01/01 09:03. A date that is not exactly ten characters long, or that
        ' fails to parse, falls back to 1900/01/01.
        Dim dtRet As New Date
        '日付無指定の場合は1900/1/1
        If YYYYMMDD.Equals("") = True OrElse YYYYMMDD.Length <> 10 Then
            YYYYMMDD = "1900/01/01"
        End If
        ' The parse here only tests the date text; the Date it produces is discarded and parsing
        ' is done again in the Return.
        Try
            Dim dt As Date = Date.Parse(YYYYMMDD)

        Catch ex As Exception
            YYYYMMDD = "1900/01/01"
        End Try

        ' An empty hour, or one outside 0 to 24, becomes "00". An hour of 24 is kept and is added
        ' as hours, so it moves the result to 00:MM of the next day.
        If HH.Equals("") = True OrElse Integer.Parse(HH) < 0 OrElse 24 < Integer.Parse(HH) Then
            HH = "00"
        End If

        If MM.Equals("") = True OrElse Integer.Parse(MM) < 0 OrElse 59 < Integer.Parse(MM) Then
            MM = "00"
        End If

        ' The hours and minutes are added to midnight of the parsed date, so "1900/01/01" with
        ' "10" and "30" gives 1900/01/01 10:30.
        Return Date.Parse(YYYYMMDD).AddHours(Integer.Parse(HH)).AddMinutes(Integer.Parse(MM))

    End Function
    ''' <summary>
    ''' 日付を日本語に変換
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns>日付を日本語に変換</returns>
    ''' <remarks>20190314 日版</remarks>
    Public Function SetDateJP(ByVal value As String, ByVal isAddWeek As Boolean) As String
        ' Nothing and "" are returned as given, and text that Date.Parse rejects is returned
        ' unchanged rather than blanked.
        Dim res As String = ""
        If value Is Nothing OrElse value.Equals("") Then Return value
        Dim dtmValue As Date
        Try
            dtmValue = Date.Parse(value)
        Catch ex As Exception
            Return value
        End Try
        ' The year-1900 placeholder written by setDate and SetDateTIme is shown as "".
        If dtmValue.Year = 1900 Then Return ""
        If isAddWeek Then
            ' For example, 2011/10/10 gives "2011年10月10日"; with isAddWeek, the current culture's
            ' abbreviated day name is appended in brackets.
            res = dtmValue.ToString("yyyy年M月d日(ddd)")
        Else
            res = dtmValue.ToString("yyyy年M月d日")
        End If
        Return res
    End Function
    ''' <summary>
    ''' 日付を英語に変換
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns>日付を英語に変換</returns>
    ''' <remarks>20190314</remarks>
    Public Function SetDateEN(ByVal value As String, ByVal isAddWeek As Boolean) As String
        ' Nothing, "", unparseable text and year-1900 values are handled as in SetDateJP.
        Dim res As String = ""
        If value Is Nothing OrElse value.Equals("") Then Return value
        Dim dtmValue As Date
        Try
            dtmValue = Date.Parse(value)
        Catch ex As Exception
            Return value
        End Try
        If dtmValue.Year = 1900 Then Return ""
        If isAddWeek Then
            ' The en-US culture is forced only for the weekday form, so 2011/10/10 gives
            ' "2011/10/10(Mon)" whatever the thread culture is.
            Dim ci As New System.Globalization.CultureInfo("en-US")
            res = dtmValue.ToString("yyyy/M/d(ddd)", ci)
        Else
            ' Without a culture argument, the "/" in the format is the current culture's date
            ' separator.
            res = dtmValue.ToString("yyyy/M/d")
        End If
        Return res
    End Function
    ''' <summary>
    ''' DBからデータセットした時のNothing,Null,と1900を埋める関数
    ''' </summary>
    ''' <param name="value">1900/01/01</param>
    ''' <returns>"" 何もなし</returns>
    ''' <remarks>cstr(変な値)を置き換える関数</remarks>
    Public Function setDispDate(ByVal value) As String

        ' DBNull and Nothing give ""; any other value is turned into text, and text that starts
        ' with "1900" is blanked.
        If IsDBNull(value) = True OrElse IsNothing(value) = True Then
            Return ""
        End If
        value = value.ToString
        If value.StartsWith("1900") Then
            value = ""
        End If


        Return value

    End Function

    ''' <summary>
    ''' DBからデータセットした時のNothing,Null,と1900を埋める関数
    ''' </summary>
    ''' <param name="value">1900/01/01</param>
    ''' <returns>"" 何もなし</returns>
    ''' <remarks>cdate(変な値)を置き換える関数</remarks>
    Public Function SetDispDateTime(ByVal value As Object) As String
        Dim res As String = ""

        ' DBNull needs no separate check, because it cannot be converted to Date and so falls into
        ' the Catch, which returns "".
        If value Is Nothing Then Return ""
        Try
            ' This assignment is only a conversion test: a value that cannot become a Date gives
            ' "". Nothing is blanked before this test.
            Dim convertdate As Date = value
        Catch ex As Exception
            Return ""
        End Try
        ' The output is always zero-padded as yyyy/MM/dd HH:mm, so a placeholder date is always
        ' recognised by its "1900" prefix.
        res = CDate(value).ToString("yyyy/MM/dd HH:mm")
        If res.StartsWith("1900") Then
            res = ""
        End If
        Return res

    End Function

    ''' <summary>
    ''' 値をbooleanに変換する
    ''' </summary>
    ''' <param name="bValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function setBoolean(ByVal bValue) As Boolean

        ' DBNull, Nothing and "" give False; anything else is converted implicitly to Boolean, so
        ' "True" or a non-zero number gives True.
        If bValue Is DBNull.Value Then
            Return False
        ElseIf bValue Is Nothing Then
            Return False
        ElseIf bValue.Equals("") Then
            Return False
        Else
            Return bValue
        End If
    End Function
    ''' <summary>
    ''' 曜日文字列を数字に変換
    ''' </summary>
    ''' <param name="strValue">月火水</param>
    ''' <returns>123</returns>
    ''' <remarks></remarks>
    Public Function setWeekToNumber(strValue As String) As String

        ' Each day character is replaced by its number, with 月 as 1 through 日 as 7, and setWeek
        ' then lays the numbers out. For example, "月水" becomes "13" and then "1 3    ".
        If strValue.Equals("") Then
            Return ""
        End If
        strValue = strValue.Replace("月", "1")
        strValue = strValue.Replace("火", "2")
        strValue = strValue.Replace("水", "3")
        strValue = strValue.Replace("木", "4")
        strValue = strValue.Replace("金", "5")
        strValue = strValue.Replace("土", "6")
        strValue = strValue.Replace("日", "7")
        ' Any character not mapped above reaches setWeek unchanged.
        strValue = setWeek(strValue)

        Return strValue

    End Function
    ''' <summary>
    ''' 曜日番号を文字列に変換
    ''' </summary>
    ''' <param name="strValue">123</param>
    ''' <returns>月火水</returns>
    ''' <remarks></remarks>
    Public Function setNumberToWeek(strValue As String) As String

        ' Reverses setWeekToNumber. For example, "1 3    " becomes "月 水    " and then "月水".
        If strValue.Equals("") Then
            Return ""
        End If
        strValue = strValue.Replace("1", "月")
        strValue = strValue.Replace("2", "火")
        strValue = strValue.Replace("3", "水")
        strValue = strValue.Replace("4", "木")
        strValue = strValue.Replace("5", "金")
        strValue = strValue.Replace("6", "土")
        strValue = strValue.Replace("7", "日")

        ' The spaces left by the seven-slot layout of setWeek are removed here.
        Return strValue.Replace(" ", "")

    End Function
    ''' <summary>
    ''' 項目値を取得
    ''' </summary>
    ''' <param name="dataRow">DataRow</param>
    ''' <param name="ColumnName">カラム名</param>
    ''' <returns>値</returns>
    ''' <remarks>
    ''' 取得すべき項目がない場合　→　空白がかえる
    ''' DBNullの場合      →　空白
    ''' 空白               →　空白
    ''' 値が入っている場合    →        値
    ''' </remarks>
    Public Function SetRowValue(dataRow As DataRow, ColumnName As String) As String
        ' A missing column and a DBNull value both give ""; any other value is converted
        ' implicitly to String.
        If dataRow.Table.Columns.Contains(ColumnName) = True Then
            If dataRow(ColumnName) Is DBNull.Value Then
                Return ""
            Else
                Return dataRow(ColumnName)
            End If
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' 項目値を取得
    ''' </summary>
    ''' <param name="dataRow">DataRow</param>
    ''' <param name="ColumnName">カラム名</param>
    ''' <param name="ReturnValue">取得できない時の値</param>
    ''' <returns>値</returns>
    ''' <remarks>
    ''' 取得すべき項目がない場合　→　引数の値
    ''' DBNullの場合      →　引数の値
    ''' 空白               →　引数の値
    ''' 値が入っている場合    →        値
    ''' </remarks>
    Public Function SetRowValue(dataRow As DataRow, ColumnName As String, ReturnValue As Object) As Object
        ' A missing column, DBNull and "" all give the caller's ReturnValue. Other values are
        ' returned as the raw column object without conversion, so a numeric 0 is returned as 0
        ' because it is not equal to "".
        If dataRow.Table.Columns.Contains(ColumnName) = True Then
            If dataRow(ColumnName) Is DBNull.Value Then
                Return ReturnValue
            ElseIf dataRow(ColumnName).Equals("") Then
                Return ReturnValue
            Else
                Return dataRow(ColumnName)
            End If
        Else
            Return ReturnValue
        End If
    End Function

    ''' <summary>
    ''' HHMM作る
    ''' </summary>
    ''' <param name="oValue"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetHHMM(oValue As Object) As String
        ' Accepts forms such as "930", "9:30" or "0930" and returns "HH:MM". For example, "9:30"
        ' becomes "930", then "0930", then "09:30".
        If IsDBNull(oValue) = True OrElse IsNothing(oValue) = True Then Return ""
        Dim SetValue As String = oValue.ToString
        If SetValue.Length < 3 Then Return ""
        ' The length check above looks at the text before the colon is removed, so "9:3" passes it
        ' and becomes "0093", which then fails the minute check and gives "".
        SetValue = SetValue.Replace(":", "")
        If IsNumeric(SetValue) = False Then Return ""
        ' Left-padding with zeros places the last two digits in the minute position.
        SetValue = SetValue.PadLeft(4, "0")

        Dim HH As Integer = CInt(SetValue.Substring(0, 2))
        ' Hours from 00 to 24 are accepted; anything else gives "".
        If 0 <= HH AndAlso HH <= 24 Then '-----
        Else
            Return ""
        End If

        Dim MM As Integer = CInt(SetValue.Substring(2, 2))
        If 0 <= MM AndAlso MM <= 59 Then '-----
        Else
            Return ""
        End If
        Return SetValue.Substring(0, 2) & ":" & SetValue.Substring(2, 2)

    End Function


    ''' <summary>
    ''' 金額をカンマ区切りにする
    ''' </summary>
    ''' <param name="money">399999999</param>
    ''' <returns>399,999,999</returns>
    ''' <remarks></remarks>
    Public Function AddComma(ByVal money As String) As String
        ' Formats an amount with thousands separators: "399999999" gives "399,999,999", "1234.5"
        ' gives "1,234.50" and "12.00%" gives "12".
        Dim XXXXXX As String
        Dim returnValue As String
        Dim YYYYYY As String

        If money Is Nothing Then
            Return ""
        ElseIf money.Equals("") Then
            Return ""
        End If

        XXXXXX = Replace(money, "%", "")
        ' A trailing ".00" is removed so that whole amounts take the integer format below.
        If XXXXXX.EndsWith(".00") Then
            XXXXXX = Replace(XXXXXX, ".00", "")
        End If

        ' Only text beginning with a digit or a minus sign is formatted; anything else gives "0".
        If XXXXXX.StartsWith("0") Or _
           XXXXXX.StartsWith("1") Or _
           XXXXXX.StartsWith("2") Or _
           XXXXXX.StartsWith("3") Or _
           XXXXXX.StartsWith("4") Or _
           XXXXXX.StartsWith("5") Or _
           XXXXXX.StartsWith("6") Or _
           XXXXXX.StartsWith("7") Or _
           XXXXXX.StartsWith("8") Or _
           XXXXXX.StartsWith("9") Or _
           XXXXXX.StartsWith("-") Then
            ' Text that still has a decimal point keeps two decimals; otherwise Int drops any
            ' fraction before formatting.
            If XXXXXX.Contains(".") Then
                YYYYYY = Format(CDec(XXXXXX), "#,##0.00")
            Else
                YYYYYY = Format(Int(XXXXXX), "#,##0")
            End If
            returnValue = YYYYYY
        Else
            returnValue = "0"
        End If

        Return returnValue

    End Function

    ''' <summary>
    ''' HHMMにコロンを追加して返す
    ''' </summary>
    ''' <param name="hhmm">1234</param>
    ''' <returns>12:34</returns>
    ''' <remarks>151124</remarks>
    Public Function AddColonHHMM(hhmm As Object) As String
        ' Fills in a colon between hour and minute digits. Text longer than four characters is
        ' returned unchanged, and two characters or fewer give "".
        If IsDBNull(hhmm) = True Then
            Return ""
        End If
        If hhmm Is Nothing OrElse hhmm.Equals("") Then
            Return ""
        End If
        If hhmm.Length > 4 Then Return hhmm
        If hhmm.length <= 2 Then Return ""
        If hhmm.Length < 4 Then
            ' Three characters get a leading space rather than a zero, so "930" becomes " 930" and
            ' then " 9:30".
            hhmm = hhmm.PadLeft(4, " ")
        End If
        Return hhmm.Substring(0, 2) & ":" & hhmm.Substring(2, 2)

    End Function

    ''' <summary>
    ''' 金額を円の後にカンマ3つで表示
    ''' </summary>
    ''' <param name="money">399999999</param>
    ''' <returns>\399,999,999</returns>
    ''' <remarks></remarks>
    Public Function Yen(ByVal money As String) As String
        ' "%" and backslashes are removed, and the number is formatted with separators behind a
        ' backslash. For example, "\1500" gives "\1,500".
        Dim YYYYYY As String
        Dim ZZZZZZ As String
        Dim returnValue As String

        If money Is Nothing Then
            Return ""
        ElseIf money.Equals("") Then
            Return ""
        End If

        YYYYYY = Replace(money, "%", "")
        ZZZZZZ = Replace(YYYYYY, "\", "")

        ' Unlike AddComma, text that starts with "0" is not in this list, so it gives "0".
        If ZZZZZZ.StartsWith("1") Or _
           ZZZZZZ.StartsWith("2") Or _
           ZZZZZZ.StartsWith("3") Or _
           ZZZZZZ.StartsWith("4") Or _
           ZZZZZZ.StartsWith("5") Or _
           ZZZZZZ.StartsWith("6") Or _
           ZZZZZZ.StartsWith("7") Or _
           ZZZZZZ.StartsWith("8") Or _
           ZZZZZZ.StartsWith("9") Or _
           ZZZZZZ.StartsWith("-") Then

            returnValue = "\" & Format(Int(ZZZZZZ), "#,##0")
        Else
            returnValue = "0"
        End If

        Return returnValue

    End Function
    ''' <summary>
    ''' 金額を円の後にカンマ3つで表示
    ''' </summary>
    ''' <param name="money">399999999</param>
    ''' <returns>\399,999,999</returns>
    ''' <remarks></remarks>
    Public Function Yen2(ByVal money As String) As String
        ' Same as Yen except that backslashes are not removed, so input that starts with one gives
        ' "0". The prefix here is the full-width "￥" character.
        Dim XXXXXX As String
        Dim returnValue As String

        If money Is Nothing Then
            Return ""
        ElseIf money.Equals("") Then
            Return ""
        End If

        XXXXXX = Replace(money, "%", "")

        If XXXXXX.StartsWith("1") Or _
           XXXXXX.StartsWith("2") Or _
           XXXXXX.StartsWith("3") Or _
           XXXXXX.StartsWith("4") Or _
           XXXXXX.StartsWith("5") Or _
           XXXXXX.StartsWith("6") Or _
           XXXXXX.StartsWith("7") Or _
           XXXXXX.StartsWith("8") Or _
           XXXXXX.StartsWith("9") Or _
           XXXXXX.StartsWith("-") Then

            returnValue = "￥" & Format(Int(XXXXXX), "#,##0")
        Else
            returnValue = "0"
        End If

        Return returnValue

    End Function
    ''' <summary>
    ''' Nothing and DBNull give "", and non-numeric input and zero give "0". Other amounts are
    ''' rounded half away from zero to a whole number, so 1234.5 gives "1,235".
    ''' </summary>
    Public Function Price(ByVal obj As Object) As String
        'objが未設定なら空白を返す
        If obj Is Nothing OrElse IsDBNull(obj) Then Return ""
        If IsNumeric(obj) Then
            '0円は0を返す
            If CDec(obj) = 0 Then Return "0"
            Dim XXXXXX As String
            obj = Math.Round(CDec(obj), MidpointRounding.AwayFromZero)
            XXXXXX = CInt(obj).ToString("#,##0")
            Return XXXXXX
        Else
            Return "0"
        End If
    End Function
    ''' <summary>
    ''' Formats per currency code. An empty code is treated as "JPY", which is rounded to a whole
    ''' number as in the single-argument Price.
    ''' </summary>
    Public Function Price(ByVal obj As Object, ByVal CurrencyCode As String) As String
        Dim XXXXXX As String
        'objが未設定なら空白を返す
        If obj Is Nothing OrElse IsDBNull(obj) Then Return ""
        '通貨コードが未指定の場合は日本円で設定
        If CurrencyCode.Equals("") = True Then
            CurrencyCode = "JPY"
        End If
        If IsNumeric(obj) Then
            '0円は0を返す
            If CDec(obj) = 0 Then Return "0"
            Select Case CurrencyCode
                Case "JPY"
                    obj = Math.Round(CDec(obj), MidpointRounding.AwayFromZero)
                    XXXXXX = CInt(obj).ToString("#,##0")
                Case Else
                    ' Every currency other than "JPY" keeps two decimals, so 1234.5 gives
                    ' "1,234.50".
                    XXXXXX = CDec(obj).ToString("#,##0.00")
            End Select

            Return XXXXXX
        Else
            Return "0"
        End If
    End Function


    ''' <summary>
    ''' 四捨五入処理
    ''' </summary>
    ''' <param name="dValue">四捨五入する値</param>
    ''' <param name="iDigits">四捨五入する位置</param>
    ''' <returns></returns>
    ''' <remarks>
    ''' iDigitsを負の数にすると四捨五入する位置が整数の位より上になります。
    ''' 例: ToRound(12500, -3) = 13000
    ''' </remarks>
    Public Function ToRound(ByVal dValue As Double, ByVal iDigits As Integer) As Double
        ' A negative iDigits rounds to the left of the decimal point by dividing by 10^-iDigits,
        ' rounding and multiplying back. For example, ToRound(12500, -3) uses 1000: 12.5 rounds to
        ' 13, giving 13000.
        If iDigits < 0 Then
            Dim dCoef As Double = 10 ^ (iDigits * -1)

            dValue = dValue / dCoef
            dValue = CInt(Math.Round(dValue, MidpointRounding.AwayFromZero))
            Return CInt(dValue * dCoef)
        Else
            ' Zero or positive iDigits round to that many decimals, half away from zero, so
            ' ToRound(1.25, 1) gives 1.3.
            Return Math.Round(dValue, iDigits, MidpointRounding.AwayFromZero)
        End If
    End Function

    ''' <summary>
    ''' 切り上げ処理
    ''' </summary>
    ''' <param name="dValue">四捨五入する値</param>
    ''' <param name="iDigits">四捨五入する位置</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ToRoundUp(ByVal dValue As Double, ByVal iDigits As Integer) As Double
        ' Rounds away from zero at iDigits decimals: ToRoundUp(1.231, 2) gives ceiling(123.1) /
        ' 100, which is 1.24, and -1.231 gives -1.24.
        Dim dCoef As Double = 10 ^ iDigits

        If dValue > 0 Then
            Return Math.Ceiling(dValue * dCoef) / dCoef
        Else
            Return Math.Floor(dValue * dCoef) / dCoef
        End If
    End Function

    ''' <summary>
    ''' 切り捨て処理
    ''' </summary>
    ''' <param name="dValue">四捨五入する値</param>
    ''' <param name="iDigits">四捨五入する位置</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ToRoundDown(ByVal dValue As Double, ByVal iDigits As Integer) As Double
        ' Rounds toward zero at iDigits decimals: ToRoundDown(1.239, 2) gives floor(123.9) / 100,
        ' which is 1.23, and -1.239 gives -1.23.
        Dim dCoef As Double = 10 ^ iDigits

        If dValue > 0 Then
            Return Math.Floor(dValue * dCoef) / dCoef
        Else
            Return Math.Ceiling(dValue * dCoef) / dCoef
        End If
    End Function
    ''' <summary>
    ''' 500円単位で切り捨て
    ''' </summary>
    ''' <param name="dValue">小数第一位四捨五入後数字</param>
    ''' <returns></returns>
    ''' <remarks>20170614</remarks>
    Public Function ToRoundDown500(ByVal dValue As Double) As Integer
        ' The value is rounded to an Integer and then chosen by its hundreds digit: 0 to 4 drops
        ' to the thousand, and 5 to 9 drops to the thousand plus 500. For example, 12345 gives
        ' 12000 and 12789 gives 12500.
        Dim res As Integer = 0
        Try
            Dim s As String
            s = CInt(dValue).ToString.Replace(",", "")
            If s.Length < 3 Then Return 0
            ' The hundreds digit is the third character from the end, so a value below 100 returns
            ' 0 above, and 789 gives "" & "500", which is 500.
            Select Case s(s.Length - 3)
                    '0~499
                Case "0"c, "1"c, "2"c, "3"c, "4"c
                    res = CInt(s.Substring(0, s.Length - 3) & "000")
                Case "5"c, "6"c, "7"c, "8"c, "9"c
                    res = CInt(s.Substring(0, s.Length - 3) & "500")
            End Select
            Return res
        Catch ex As Exception
            ' A failed conversion returns the plain rounded value without the 500-step rounding.
            Return CInt(dValue)
        End Try
    End Function
    ''' <summary>
    ''' 内際旅客施設使用料取得API
    ''' 20170523
    ''' </summary>
    ''' <param name="JP_AIRPORT_CD"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getDomeAirportFacilityFee(JP_AIRPORT_CD As String) As Integer
        ' Returns a fixed amount for each listed airport code, with two codes sharing one amount.
        ' Matching is exact, and any other code, including "", gives 0.
        Select Case JP_AIRPORT_CD
            Case "NRT"
                Return 2610
            Case "HND"
                Return 2670
            Case "KIX"
                Return 3040
            Case "NGO"
                Return 2570
            Case "FUK"
                Return 970
            Case "CTS", "SPK"
                Return 1030
            Case Else
                Return 0
        End Select
    End Function
    ''' <summary>
    ''' AS400に飛ばす、所属の並びを作る
    ''' </summary>
    ''' <param name="dtRT_EMP_DEPARTMENT">RT_EMP_DEPARTMENT</param>
    ''' <returns>'SHAIN','SHANY6','BPOST'</returns>
    ''' <remarks>20170620</remarks>
    Public Function getDEPARTMENT_CDS(dtRT_EMP_DEPARTMENT As DataTable) As String
        ' Builds a quoted, comma-separated list, doubling embedded single quotes. Rows "A" and "B"
        ' give "'A','B',''", one row gives "'A'" and no rows give "".
        Dim ct As Integer = 0
        Dim DEPARTMENT_CDS As String = ""
        For Each drRT_EMP_DEPARTMENT In dtRT_EMP_DEPARTMENT.Rows
            DEPARTMENT_CDS += "'" & drRT_EMP_DEPARTMENT("DEPARTMENT_CD").ToString().Replace("'", "''") & "',"
            ct += 1
        Next
        ' The trailing comma added after the last code is trimmed here.
        DEPARTMENT_CDS = DEPARTMENT_CDS.TrimEnd(",")

        '-----条件のカンマのため
        If ct > 1 Then DEPARTMENT_CDS += ",''"

        Return DEPARTMENT_CDS
    End Function

    ''' <summary>
    ''' 「DEPARTMENT_CD LIKE '%....%' OR  DEPARTMENT_CD LIKE '%....%'」の文字列を作る
    ''' </summary>
    ''' <param name="dtRT_EMP_DEPARTMENT"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function getDEPARTMENT_CDS_FOR_SELECT(dtRT_EMP_DEPARTMENT As DataTable) As String
        ' Joins one LIKE condition per row with " OR ". Rows "A" and "B" give "DEPARTMENT_CD LIKE
        ' '%A%' OR DEPARTMENT_CD LIKE '%B%'", and an empty table gives "".
        Dim ct As Integer = 0
        Dim DEPARTMENT_CDS As String = ""
        For Each drRT_EMP_DEPARTMENT In dtRT_EMP_DEPARTMENT.Rows
            DEPARTMENT_CDS += "DEPARTMENT_CD LIKE '%" & drRT_EMP_DEPARTMENT("DEPARTMENT_CD").ToString().Replace("'", "''") & "%'"
            ' The counter is compared with the last row index, so " OR " is added between
            ' conditions but not after the last one.
            If ct < dtRT_EMP_DEPARTMENT.Rows.Count - 1 Then DEPARTMENT_CDS += " OR "
            ct += 1
        Next

        Return DEPARTMENT_CDS
    End Function
    ''' <summary>
    ''' 列数取得
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function setSeatQuantity(value As String) As Integer

        ' The letters R, L and C (upper case only) are each replaced by "0" before the conversion,
        ' so "12R" gives 120 and "5" gives 5.
        Return CInt(value.Replace("R", 0).Replace("L", 0).Replace("C", 0))
    End Function

    ''' <summary>
    ''' データセットにテーブルが存在しており、なおかつ行を持っているかどうかを返す
    ''' </summary>
    ''' <param name="transferData">データセット</param>
    ''' <param name="tableName">テーブル名</param>
    ''' <returns>True:データが存在　False:データが存在しないまたはテーブルが存在しない</returns>
    Public Function IsExistsTable(transferData As DataSet, tableName As String) As Boolean
        ' AndAlso keeps Tables.Item from being reached when the table is missing.
        If transferData.Tables.Contains(tableName) AndAlso transferData.Tables.Item(tableName).Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' APIドメインの取得
    ''' </summary>
    ''' <param name="CONNECTION_MODE"></param>
    ''' <returns>APIドメイン</returns>
    ''' <remarks>20190924</remarks>
    Public Function GetAPI_DOMAIN(ByVal CONNECTION_MODE As String) As String
        'APIのConnectのアドレスが異なる。ConnectをわたすところはコンフィグにCONNECTION_MODE_API = 91,などを振っておく
        'API_DOMAINの判断はLorsarix_RRUtilの設定に行く
        Dim API_DOMAIN As String = "https://www.booking-portal.example"

        ' Four mode codes each select a fixed base address; any other code keeps the default set
        ' above.
        Select Case CONNECTION_MODE
            Case "91"
                API_DOMAIN = "http://api.booking-portal.example"
            Case "92"
                API_DOMAIN = "http://api.test.booking-portal.example"
            Case "93"
                API_DOMAIN = "https://intl.booking-portal.example"
            Case "94"
                API_DOMAIN = "https://test.intl.booking-portal.example"
        End Select

        Return API_DOMAIN

    End Function
    ''' <summary>
    ''' WEBドメインの取得
    ''' </summary>
    ''' <param name="CONNECTION_MODE"></param>
    ''' <returns>WEBドメイン</returns>
    ''' <remarks>20190924</remarks>
    Public Function GetWEB_DOMAIN(ByVal CONNECTION_MODE As String) As String
        'APIのConnectのアドレスが異なる。ConnectをわたすところはコンフィグにCONNECTION_MODE_API = 91,などを振っておく
        'API_DOMAINの判断はLorsarix_RRUtilの設定に行く
        Dim WEB_DOMAIN As String = "https://www.booking-portal.example"

        ' Modes "91" and "93" give the same address, as do "92" and "94"; any other code keeps the
        ' default.
        Select Case CONNECTION_MODE
            Case "91"
                WEB_DOMAIN = "https://intl.booking-portal.example"
            Case "92"
                WEB_DOMAIN = "https://test.intl.booking-portal.example"
            Case "93"
                WEB_DOMAIN = "https://intl.booking-portal.example"
            Case "94"
                WEB_DOMAIN = "https://test.intl.booking-portal.example"
        End Select

        Return WEB_DOMAIN

    End Function
    ''' <summary>
    ''' Chooses the root folder from the code passed in.
    ''' </summary>
    Public Function GetLorsarixRootPath(ByVal RT_CD As String) As String
        Dim LorsarixRootPath As String
        Select Case RT_CD
            ' For "ASX" or "", the root is the folder one level above the executable's startup
            ' folder.
            Case "ASX", ""
                '開発か端末のLorsarixフォルダにLorsarixのルートフォルダ有
                Dim AP As String = Windows.Forms.Application.StartupPath
                Dim LB As Integer = AP.LastIndexOf(IO.Path.DirectorySeparatorChar)
                LorsarixRootPath = AP.Substring(0, LB)
            ' Every other code uses a fixed subfolder of the current user's Documents folder.
            Case Else
                LorsarixRootPath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Lorsarix"
        End Select
        Return LorsarixRootPath
    End Function
    Public Function GetLorsarixConfigPath(ByVal RT_CD As String) As String
        ' The config folder is the "conf" subfolder of the root from GetLorsarixRootPath.
        Dim Lorsarix_ConfigPath As String = GetLorsarixRootPath(RT_CD) & "\conf"
        ' A missing folder is created for any non-empty code, but for "" the method returns ""
        ' instead, so callers must treat "" as having no config folder.
        If IO.Directory.Exists(Lorsarix_ConfigPath) = False Then
            If RT_CD.Equals("") = True Then
                Lorsarix_ConfigPath = ""
            Else
                IO.Directory.CreateDirectory(Lorsarix_ConfigPath)
            End If
        End If
        Return Lorsarix_ConfigPath
    End Function
End Class
End Namespace
