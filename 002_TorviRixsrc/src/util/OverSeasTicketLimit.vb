' Computes ticketing deadline dates from a limit table and, in most variants, a holiday table,
' plus day counts read from the limit table. Each getLimitDate variant finds the first limit row
' whose date range covers departure and whose base-day range covers the days left until departure.
' It then derives a date from LIMIT_KBN, moves it back by a fixed margin, steps it off weekends,
' holidays or non-sales days, and returns it as yyyy/MM/dd. The variants differ only in margin and
' in how the final date is shifted. getTejimai and getTejimaiMax read a single row to return a day
' count as text.
Imports System.Data

Namespace util
    Public Class OverSeasTicketLimit

        ''' <summary>
        ''' Works in whole days: bookingBaseDays is departure minus today, truncated, so a departure
        ''' later today counts as 0.
        ''' </summary>
        Public Function getLimitDate(ByVal depDate As Date, ByVal dtLimit As DataTable) As String

            Dim ticketDate As Date            ' 有効期限日(年、月、日)

            ' 基準日の算出
            Dim bookingBaseDays As Integer
            ' 数え
            bookingBaseDays = depDate.Subtract(Today).Days

            'データテーブルから対象のレコードを取得する
            Dim rsLimit As DataRow()
            ' FROM_BASE_DAYS is the upper and TO_BASE_DAYS the lower bound for the days left; for
            ' example, a row with 30 and 15 matches 20 days before departure. Values are inserted
            ' as quoted text that DataTable converts to each column's type.
            rsLimit = dtLimit.Select _
                ("FROM_DATE <= '" & depDate & "' AND TO_DATE >='" & depDate & "'" & _
                " AND FROM_BASE_DAYS >= '" & bookingBaseDays & "' AND TO_BASE_DAYS <= '" & bookingBaseDays & "'")

            If rsLimit.Length = 0 Then
                ' With no matching row, the result is five days before today, a deadline already
                ' past.
                ticketDate = Today.AddDays(-5)

            Else
                Dim limitDays As Integer = rsLimit(0)("LIMIT_DAYS")

                ' Only the first matching row is used. A gives departure minus LIMIT_DAYS, B gives
                ' today plus LIMIT_DAYS, and C gives departure minus TO_BASE_DAYS plus LIMIT_DAYS;
                ' for example, TO_BASE_DAYS 21 and LIMIT_DAYS 3 give 18 days before departure.
                If rsLimit(0)("LIMIT_KBN").Equals("A") Then
                    ticketDate = depDate.AddDays(-1 * limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("B") Then
                    ticketDate = Today.AddDays(limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("C") Then
                    Dim toBaseDays As Integer = rsLimit(0)("TO_BASE_DAYS")
                    ticketDate = depDate.AddDays(-1 * toBaseDays + limitDays)
                End If


                ' The margin grows when the date is within two days of departure. KBN A with
                ' LIMIT_DAYS 30 gives departure minus 30, a gap above 2, so the result is
                ' departure minus 32; a gap of 2 or less loses 3 days instead.
                If depDate.Subtract(ticketDate).Days > 2 Then
                    ticketDate = ticketDate.AddDays(-2)
                Else
                    ticketDate = ticketDate.AddDays(-3)
                End If

                '有効期限が日曜日、土曜日場合日付変更
                If ticketDate.DayOfWeek = DayOfWeek.Sunday Then
                    ' Sunday moves back to Friday and so does Saturday; holidays are not checked
                    ' in this variant.
                    ticketDate = ticketDate.AddDays(-2)
                ElseIf ticketDate.DayOfWeek = DayOfWeek.Saturday Then
                    ticketDate = ticketDate.AddDays(-1)
                Else
                End If

            End If

            Return Format(ticketDate, "yyyy/MM/dd")
        End Function

        ''' <summary>
        ''' Same as getLimitDate, except the final step backs off one day at a time until the date
        ''' is neither Saturday, Sunday nor listed in dtHoliday.
        ''' </summary>
        Public Function getLimitDate2(ByVal depDate As Date, ByVal dtLimit As DataTable, ByVal dtHoliday As DataTable) As String

            Dim ticketDate As Date            ' 有効期限日(年、月、日)

            ' 基準日の算出
            Dim bookingBaseDays As Integer
            ' 数え
            bookingBaseDays = depDate.Subtract(Today).Days

            'データテーブルから対象のレコードを取得する
            Dim rsLimit As DataRow()
            rsLimit = dtLimit.Select _
                ("FROM_DATE <= '" & depDate & "' AND TO_DATE >='" & depDate & "'" & _
                " AND FROM_BASE_DAYS >= '" & bookingBaseDays & "' AND TO_BASE_DAYS <= '" & bookingBaseDays & "'")

            If rsLimit.Length = 0 Then
                ticketDate = Today.AddDays(-5)

            Else
                Dim limitDays As Integer = rsLimit(0)("LIMIT_DAYS")

                If rsLimit(0)("LIMIT_KBN").Equals("A") Then
                    ticketDate = depDate.AddDays(-1 * limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("B") Then
                    ticketDate = Today.AddDays(limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("C") Then
                    Dim toBaseDays As Integer = rsLimit(0)("TO_BASE_DAYS")
                    ticketDate = depDate.AddDays(-1 * toBaseDays + limitDays)
                End If


                If depDate.Subtract(ticketDate).Days > 2 Then
                    ticketDate = ticketDate.AddDays(-2)
                Else
                    ticketDate = ticketDate.AddDays(-3)
                End If

                '有効期限が日曜日、土曜日、祝日の場合日付変更
                Dim blnChk As Boolean = True
                While blnChk

                    Dim rsHolidayChk As DataRow()
                    ' HOLIDAY_YMD is compared with the first ten characters of the date's default
                    ' ToString, so holiday rows must store dates in that same culture-dependent
                    ' text form.
                    rsHolidayChk = dtHoliday.Select("HOLIDAY_YMD = '" & ticketDate.ToString.Substring(0, 10) & "'")

                    If ticketDate.DayOfWeek = DayOfWeek.Sunday Or ticketDate.DayOfWeek = DayOfWeek.Saturday _
                        Or rsHolidayChk.Length > 0 Then

                        ' Repeats until a working day, so a Sunday before a holiday Friday ends on
                        ' Thursday.
                        ticketDate = ticketDate.AddDays(-1)
                    Else
                        blnChk = False
                    End If
                End While
            End If

            Return Format(ticketDate, "yyyy/MM/dd")
        End Function

        ''' <summary>
        ''' Same as getLimitDate2 but with a smaller margin: one day when the gap to departure is
        ''' above two days, and two days otherwise.
        ''' </summary>
        Public Function getLimitDateNew(ByVal depDate As Date, ByVal dtLimit As DataTable, ByVal dtHoliday As DataTable) As String

            Dim ticketDate As Date            ' 有効期限日(年、月、日)

            ' 基準日の算出
            Dim bookingBaseDays As Integer
            ' 数え
            bookingBaseDays = depDate.Subtract(Today).Days

            'データテーブルから対象のレコードを取得する
            Dim rsLimit As DataRow()
            rsLimit = dtLimit.Select _
                ("FROM_DATE <= '" & depDate & "' AND TO_DATE >='" & depDate & "'" & _
                " AND FROM_BASE_DAYS >= '" & bookingBaseDays & "' AND TO_BASE_DAYS <= '" & bookingBaseDays & "'")

            If rsLimit.Length = 0 Then
                ticketDate = Today.AddDays(-5)

            Else
                Dim limitDays As Integer = rsLimit(0)("LIMIT_DAYS")

                If rsLimit(0)("LIMIT_KBN").Equals("A") Then
                    ticketDate = depDate.AddDays(-1 * limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("B") Then
                    ticketDate = Today.AddDays(limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("C") Then
                    Dim toBaseDays As Integer = rsLimit(0)("TO_BASE_DAYS")
                    ticketDate = depDate.AddDays(-1 * toBaseDays + limitDays)
                End If


                If depDate.Subtract(ticketDate).Days > 2 Then
                    ticketDate = ticketDate.AddDays(-1)
                Else
                    ticketDate = ticketDate.AddDays(-2)
                End If

                '有効期限が日曜日、土曜日、祝日の場合日付変更
                Dim blnChk As Boolean = True
                While blnChk

                    Dim rsHolidayChk As DataRow()
                    rsHolidayChk = dtHoliday.Select("HOLIDAY_YMD = '" & ticketDate.ToString.Substring(0, 10) & "'")

                    If ticketDate.DayOfWeek = DayOfWeek.Sunday Or ticketDate.DayOfWeek = DayOfWeek.Saturday _
                        Or rsHolidayChk.Length > 0 Then

                        ticketDate = ticketDate.AddDays(-1)
                    Else
                        blnChk = False
                    End If
                End While
            End If

            Return Format(ticketDate, "yyyy/MM/dd")
        End Function

        ''' <summary>
        ''' Like the other getLimitDateNew, but a date is accepted only if its weekday digit appears
        ''' in SalesWeek and it is not a holiday.
        ''' </summary>
        Public Function getLimitDateNew(ByVal depDate As Date, ByVal SalesWeek As String, ByVal dtLimit As DataTable, ByVal dtHoliday As DataTable) As String

            ' SalesWeek holds weekday digits, 1 for Monday through 6 for Saturday and 7 for
            ' Sunday; blank means Monday to Friday. A Nothing value throws here.
            SalesWeek = SalesWeek.Trim
            If SalesWeek.Equals("") Then
                SalesWeek = "12345"
            End If

            Dim ticketDate As Date            ' 有効期限日(年、月、日)

            ' 基準日の算出
            Dim bookingBaseDays As Integer
            ' 数え
            bookingBaseDays = depDate.Subtract(Today).Days

            'データテーブルから対象のレコードを取得する
            Dim rsLimit As DataRow()
            rsLimit = dtLimit.Select _
                ("FROM_DATE <= '" & depDate & "' AND TO_DATE >='" & depDate & "'" & _
                " AND FROM_BASE_DAYS >= '" & bookingBaseDays & "' AND TO_BASE_DAYS <= '" & bookingBaseDays & "'")

            If rsLimit.Length = 0 Then
                ticketDate = Today.AddDays(-5)

            Else
                Dim limitDays As Integer = rsLimit(0)("LIMIT_DAYS")

                If rsLimit(0)("LIMIT_KBN").Equals("A") Then
                    ticketDate = depDate.AddDays(-1 * limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("B") Then
                    ticketDate = Today.AddDays(limitDays)

                ElseIf rsLimit(0)("LIMIT_KBN").Equals("C") Then
                    Dim toBaseDays As Integer = rsLimit(0)("TO_BASE_DAYS")
                    ticketDate = depDate.AddDays(-1 * toBaseDays + limitDays)
                End If


                If depDate.Subtract(ticketDate).Days > 2 Then
                    ticketDate = ticketDate.AddDays(-1)
                Else
                    ticketDate = ticketDate.AddDays(-2)
                End If

                '有効期限が販売曜日以外、祝日の場合日付変更
                Dim blnChk As Boolean = True
                While blnChk

                    Dim rsHolidayChk As DataRow()
                    rsHolidayChk = dtHoliday.Select("HOLIDAY_YMD = '" & ticketDate.ToString.Substring(0, 10) & "'")

                    ' CStr of a DayOfWeek gives its number, 0 for Sunday to 6 for Saturday, so
                    ' Sunday is remapped to 7 to match SalesWeek. For example, with SalesWeek
                    ' "135" a Thursday steps back to Wednesday.
                    Dim strWeek As String = CStr(ticketDate.DayOfWeek)

                    If strWeek.Equals("0") Then
                        strWeek = "7"
                    End If

                    If Not SalesWeek.Contains(strWeek) Or rsHolidayChk.Length > 0 Then

                        ticketDate = ticketDate.AddDays(-1)
                    Else
                        blnChk = False
                    End If
                End While
            End If

            Return Format(ticketDate, "yyyy/MM/dd")
        End Function

        '手配締めの取得
        Public Function getTejimai(ByVal dtM016_TICKET_LIMIT As DataTable) As String

            ' Falls back to 90 days when the table is empty.
            Dim tejimai As Integer = 90

            Dim tmpRow As DataRow()
            ' MIN in the filter is evaluated over the whole table, so this picks the rows with the
            ' smallest TO_BASE_DAYS and uses the first. The result is the larger of its LIMIT_DAYS
            ' and TO_BASE_DAYS, e.g. 3 and 7 give "7".
            tmpRow = dtM016_TICKET_LIMIT.Select("TO_BASE_DAYS = MIN(TO_BASE_DAYS)")
            ' レコードが取得出来た場合
            If tmpRow.Length > 0 Then
                Dim limitDays As Integer = tmpRow(0)("LIMIT_DAYS")
                Dim toBaseDays As Integer = tmpRow(0)("TO_BASE_DAYS")
                If limitDays < toBaseDays Then
                    tejimai = toBaseDays
                Else
                    tejimai = limitDays
                End If
            End If

            ' A result of 0 is raised to 1, so zero is never returned.
            If tejimai = 0 Then
                tejimai = 1
            End If


            Return tejimai.ToString
        End Function
        '手配締めの取得(最大日数用）
        Public Function getTejimaiMax(ByVal dtM016_TICKET_LIMIT As DataTable) As String

            Dim tejimai As Integer = 90

            Dim tmpRow As DataRow()
            ' Same as getTejimai but for the row with the largest TO_BASE_DAYS.
            tmpRow = dtM016_TICKET_LIMIT.Select("TO_BASE_DAYS = MAX(TO_BASE_DAYS)")
            ' レコードが取得出来た場合
            If tmpRow.Length > 0 Then
                Dim limitDays As Integer = tmpRow(0)("LIMIT_DAYS")
                Dim toBaseDays As Integer = tmpRow(0)("TO_BASE_DAYS")
                If limitDays < toBaseDays Then
                    tejimai = toBaseDays
                Else
                    tejimai = limitDays
                End If
            End If

            If tejimai = 0 Then
                tejimai = 1
            End If


            Return tejimai.ToString
        End Function
    End Class
End Namespace
