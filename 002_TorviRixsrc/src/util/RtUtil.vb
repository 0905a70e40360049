Imports com.usael.util
Imports com.usael.dto
Imports com.usael.common
Imports Newtonsoft.Json


Namespace util
''' <summary>
''' Decides whether a date is a business day from a weekday key string and a fetched holiday table,
''' and classifies RT_CD codes. isOnSale counts a date as closed when its weekday digit (Monday 1
''' through Sunday 7) is missing from the key or the date appears in the table. It also counts the
''' date as closed when the next day is closed and the clock is past 14:30. getNextOnSaleDay calls
''' isOnSale first and walks forward to the first open date only when it reports closed. The
''' remaining functions are fixed code lookups.
''' </summary>
Public Class RtUtil

    ''' <summary>
    ''' 特定日が営業日かどうか調べます
    ''' </summary>
    ''' <param name="day">調査したい特定日</param>
    ''' <param name="weekDay">調査したい特定日が含まれる週キーの文字列（月曜始まりで月～日:1234567）</param>
    ''' <param name="dtM033_RT_HOLIDAY">M033_RT_HOLIDAYテーブルのフェッチ結果</param>
    ''' <returns>営業外ならtrue、営業中ならfalse</returns>
    ''' <remarks>かなり複雑なので少しコメントしてみました→2023/8/1</remarks>
    Public Function isOnSale(day As DateTime, weekDay As String, dtM033_RT_HOLIDAY As DataTable) As Boolean
        ' A key of only spaces trims to empty and falls back to the Monday–Friday default, while a
        ' null key throws on Trim.
        weekDay = weekDay.Trim()
        If weekDay.Equals("") Then weekDay = "12345" ' デフォルトは平日月～金とする
        Dim strDayOfweek As String
        strDayOfweek = day.DayOfWeek ' 日～土「N」（0～6）で返ってきます
        If strDayOfweek.Equals("0") Then strDayOfweek = "7" ' 今回は日曜を「7」で表現しているので変換します。
        Dim effFlg As Boolean = False
        '指定日の曜日文字列をweekDayに含まない場合は休み > 営業外扱いとする
        If weekDay.Contains(strDayOfweek) = False Then
            effFlg = True
        Else
            ' The filter embeds day as a date literal built from its default string form and tests
            ' HOLIDAY_YMD for equality; any matching row marks the date closed.
            Dim rs() As DataRow = dtM033_RT_HOLIDAY.Select(String.Format("HOLIDAY_YMD = #{0}#", day))
            '指定日が祝日だった場合も休み＞営業外扱いとする
            If rs.Length > 0 Then
                effFlg = True
            End If
        End If

        '指定日の翌日が営業日かどうかを判定する（14:30以降の判定に必要）
        If effFlg = False Then
            Dim nextDay As DateTime = day.AddDays(1)
            Dim strNextDayOfweek As String
            strNextDayOfweek = nextDay.DayOfWeek
            If strNextDayOfweek.Equals("0") Then strNextDayOfweek = "7"
            Dim rsNext() As DataRow = dtM033_RT_HOLIDAY.Select(String.Format("HOLIDAY_YMD = #{0}#", nextDay))
            ' Both conditions must hold for the next day to count as open: it has no holiday row
            ' and its digit is in the key.
            If rsNext.Length = 0 And weekDay.Contains(strNextDayOfweek) = True Then
                '翌日が休みでない場合は営業中と判定する
            Else
                '現在日時が14:30過ぎの場合
                If Date.Now > ((Date.Today).AddHours(14).AddMinutes(30)) Then
                    effFlg = True
                End If
            End If
        End If
        Return effFlg

    End Function

    ''' <summary>
    ''' 受け取った特定日を基準に次の営業日を返します。
    ''' </summary>
    ''' <param name="day">基準日</param>
    ''' <param name="weekDay">次の営業日の検索日付範囲キー</param>
    ''' <param name="dtM033_RT_HOLIDAY">M033_RT_HOLIDAYテーブルのフェッチ結果</param>
    ''' <returns>次の営業日</returns>
    ''' <remarks></remarks>
    Public Function getNextOnSaleDay(day As DateTime, weekDay As String, dtM033_RT_HOLIDAY As DataTable) As DateTime
        Dim retDay As DateTime = day
        Dim effFlg As Boolean = False
        Dim workingFlg As Boolean = False
        weekDay = weekDay.Trim()
        If weekDay.Equals("") Then weekDay = "12345" 'デフォルトは平日月～金とする
        Dim strDayOfweek As String
        strDayOfweek = retDay.DayOfWeek
        If strDayOfweek.Equals("0") Then strDayOfweek = "7" '月～日を1234567として月曜はじまりにしている
        ' Only a closed result moves the date; an open day is returned unchanged, including its
        ' time of day.
        effFlg = isOnSale(day, weekDay, dtM033_RT_HOLIDAY)

        If effFlg Then '営業外という判定の際だけ
            ' 30日先までを調査範囲とする
            For i As Integer = 0 To 30
                retDay = retDay.AddDays(1)
                Dim str As String
                str = retDay.DayOfWeek
                If str.Equals("0") Then str = "7"
                If weekDay.Contains(str) = False Then
                    'weekday（文字）に翌日の曜日が含まれない=非稼働日は処理スキップ
                    Continue For
                Else
                    Dim rs() As DataRow = dtM033_RT_HOLIDAY.Select(String.Format("HOLIDAY_YMD = #{0}#", retDay))
                    If rs.Length = 0 Then
                        'breakする
                        Exit For
                    End If
                End If
            Next
        End If
        Return retDay
    End Function


    ''' <summary>
    ''' 受け取ったRT_CDが発注対象外かどうか返します。Trueなら発注対象外、Falseなら発注対象
    ''' </summary>
    ''' <param name="RT_CD">問合せRT_CD</param>
    ''' <returns>発注対象外ならtrue、発注対象ならfalse</returns>
    ''' <remarks></remarks>
    Public Function isTgUser(RT_CD As String) As Boolean
        ' Matching is exact and case-sensitive, and any value other than these five codes returns
        ' False.
        Select Case RT_CD
            Case "RT01", "A0500", "A0057", "ASX", "ADV"
                Return True
        End Select
        Return False
    End Function

    ''' <summary>
    ''' プライバシーポリシーに記載されるかどうか
    ''' </summary>
    ''' <param name="RT_CD">問合せRT_CD</param>
    ''' <returns>プライバシーポリシーに記載されるならtrue、記載されないならfalse</returns>
    Public Function isInactivePrivacy(RT_CD As String) As Boolean
        Select Case RT_CD
            Case "ASX"
                Return True
        End Select
        Return False
    End Function
    ''' <summary>
    ''' With isCheck False the code is ignored and the result is always False; otherwise only "ASX"
    ''' gives True, as in isInactivePrivacy.
    ''' </summary>
    Public Function isInactiveImage(RT_CD As String, Optional isCheck As Boolean = True) As Boolean
        If isCheck Then
            Select Case RT_CD
                Case "ASX"
                    Return True
            End Select
            Return False
        Else
            Return False
        End If
    End Function

End Class
End Namespace
