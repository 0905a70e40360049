' Works out a calendar grid's day labels, fare strings for outbound and return legs, and booking
' dates from fare and limit tables. Each fare method maps the travel date's weekday so Sunday
' counts as 7 and matches rows through the WEEK column. It then totals the adult, child and infant
' amounts from the spot and week add-on tables and the base fare table, and passes each total to
' comma.add with zeroReturn. The two date methods read limit rows and return "yyyy/MM/dd" strings.
Imports ElreZo

Namespace util

    Public Class OverSeasTicketCalendar

        ''' <summary>
        ''' Passed to every comma.add call; left as Nothing when the parameterless constructor is
        ''' used.
        ''' </summary>
        Dim zeroReturn As String
        Dim comma As New MoneyComma

        Public Sub New()
        End Sub

        Public Sub New(ByVal zeroReturn_ As String)
            zeroReturn = zeroReturn_
        End Sub

        ''' <summary>
        ''' 開始年月の1日の曜日と同じ曜日に一週間目の年月が始まる。そして、
        ''' 一週間を迎えるたびに一週間目の値を足す。
        ''' 最初に年月が始まると一週間目の初期値はRが１となる。そして次の一週間目の初期値
        ''' は前のR+1となる。
        ''' </summary>
        Public Function GetXYDay(ByVal x As Integer, ByVal y As Integer, ByVal mFirstDayOfMonth As Date, ByVal mDaysInMonth As Integer) As String
            ' Grid cells are numbered x + 7y, with column 0 on Sunday because DayOfWeek counts
            ' Sunday as 0.
            Dim mDayOfWeek As Integer '1つ目の月の曜日を取得
            mDayOfWeek = mFirstDayOfMonth.DayOfWeek
            Dim mStartYNum As Integer
            mStartYNum = x + (y * 7)
            Dim mRDay As String
            mRDay = ""
            ' A cell holds a day only between the first day's weekday index and that index plus
            ' the month length. For a month starting Wednesday (3) with 30 days, x=5, y=1 gives
            ' cell 12 and day 10; x=2, y=0 gives cell 2 and an empty string.
            If mDayOfWeek <= mStartYNum And mStartYNum < mDayOfWeek + mDaysInMonth Then
                mRDay = (mStartYNum - mDayOfWeek + 1).ToString
                ' Single digits get a leading space, so day 1 becomes " 1" and every label is two
                ' characters wide.
                If mRDay.Length = 1 Then mRDay = " " & mRDay
            End If
            Return mRDay
        End Function

        ''' <summary>
        ''' 往路用料金取得
        ''' </summary>
        ''' <param name="days">出発日付</param>
        ''' <param name="depFrom">出発地点</param>
        ''' <param name="dtTriff">料金情報</param>
        ''' <param name="adtTriff">大人料金</param>
        ''' <param name="chdTriff">子供料金</param>
        ''' <param name="infTriff">幼児料金</param>
        ''' <remarks></remarks>
        Public Sub GetGoingTriff(ByVal days As Date, ByVal depFrom As String, ByVal dtTriff As DataSet, ByRef adtTriff As String, ByRef chdTriff As String, ByRef infTriff As String)
            Dim week As Integer
            week = days.DayOfWeek
            ' Sunday becomes 7, so weekdays run 1 to 7 and match the digits searched in WEEK with
            ' LIKE.
            If week.Equals(0) Then
                week = 7
            End If

            Dim totalFareAdult As Integer = 0
            Dim totalFareChild As Integer = 0
            Dim totalFareInfant As Integer = 0

            'swap location Feb.19.2019
            'all spot has to be called ,because check logic change
            'spot triff >> week triff >> triff master

            '常に取得
            Dim foundAllSpot() As DataRow
            ' The spot row must cover the date, match the departure place and have the same
            ' boarding date; its amounts replace the zero starting totals.
            foundAllSpot = dtTriff.Tables("M012_TICKET_FARE_SPOT").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND DEP_PLACE = '" & depFrom & "' AND BOARD_DATE = #{0}#", days))
            If foundAllSpot.Count > 0 Then
                '同じものは定額（全空港）上書き
                totalFareAdult = foundAllSpot(0).Item("ADD_FARE_ADULT")
                totalFareChild = foundAllSpot(0).Item("ADD_FARE_CHILD")
                totalFareInfant = foundAllSpot(0).Item("ADD_FARE_INFANT")
            End If

            Dim foundWeek() As DataRow
            '週の指定があった場合は上乗せなし
            foundWeek = dtTriff.Tables("M011_TICKET_FARE_WEEK").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND DEP_PLACE ='" & depFrom & "' AND WEEK like '%" & week & "%'", days))
            If foundWeek.Count > 0 Then
                '上乗せ（週）
                totalFareAdult += foundWeek(0).Item("ADD_FARE_ADULT")
                totalFareChild += foundWeek(0).Item("ADD_FARE_CHILD")
                totalFareInfant += foundWeek(0).Item("ADD_FARE_INFANT")
            End If

            '期間外であるのにヒットしてしまう場合があり的な感じで追加
            Dim found() As DataRow
            '必ず1ヒットになるはず?なぜか週にかかわらずヒットしてしまう
            found = dtTriff.Tables("M010_TICKET_FARE").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND RES_FROM_DATE <= #{1}# AND WEEK like '%" & week & "%'", days, Today))
            '＜料金体系＞
            If found.Count > 0 Then
                totalFareAdult += found(0).Item("SALE_FARE_ADULT")
                totalFareChild += found(0).Item("SALE_FARE_CHILD")
                totalFareInfant += found(0).Item("SALE_FARE_INFANT")

                adtTriff = comma.add(totalFareAdult, zeroReturn)
                chdTriff = comma.add(totalFareChild, zeroReturn)
                infTriff = comma.add(totalFareInfant, zeroReturn)

            Else
                adtTriff = ""
                chdTriff = ""
                infTriff = ""
            End If

        End Sub

        ''' <summary>
        ''' 往路用料金取得（復路も取得料金をプラス）
        ''' </summary>
        ''' <param name="days">出発日付</param>
        ''' <param name="dtTriff">料金情報</param>
        ''' <param name="adtTriff">大人料金</param>
        ''' <param name="chdTriff">子供料金</param>
        ''' <param name="infTriff">幼児料金</param>
        ''' <remarks></remarks>
        Public Sub GetGoingTriff(ByVal days As Date, ByVal dtTriff As DataTable, ByRef adtTriff As String, ByRef chdTriff As String, ByRef infTriff As String)

            Dim week As Integer
            week = days.DayOfWeek
            If week.Equals(0) Then
                week = 7
            End If

            Dim totalFareAdult As Integer = 0
            Dim totalFareChild As Integer = 0
            Dim totalFareInfant As Integer = 0

            Dim found() As DataRow
            ' Only the base fare query is run here, on the passed table alone, with no spot or
            ' week add-ons.
            found = dtTriff.Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND RES_FROM_DATE <= #{1}# AND WEEK like '%" & week & "%'", days, Today))
            If found.Count > 0 Then
                totalFareAdult += found(0).Item("SALE_FARE_ADULT")
                totalFareChild += found(0).Item("SALE_FARE_CHILD")
                totalFareInfant += found(0).Item("SALE_FARE_INFANT")

                adtTriff = comma.add(totalFareAdult, zeroReturn)
                chdTriff = comma.add(totalFareChild, zeroReturn)
                infTriff = comma.add(totalFareInfant, zeroReturn)

            Else
                adtTriff = ""
                chdTriff = ""
                infTriff = ""
            End If

        End Sub

        ''' <summary>
        ''' 復路用料金取得
        ''' </summary>
        ''' <param name="days">出発日付</param>
        ''' <param name="depFrom">出発地点</param>
        ''' <param name="dtTriff">料金情報</param>
        ''' <param name="adtTriff">大人料金</param>
        ''' <param name="chdTriff">子供料金</param>
        ''' <param name="infTriff">幼児料金</param>
        ''' <remarks></remarks>
        Public Sub GetReturnTriff(ByVal days As Date, ByVal depFrom As String, ByVal dtTriff As DataSet, ByRef adtTriff As String, ByRef chdTriff As String, ByRef infTriff As String)
            'ADD_FARE_ADULT
            ' ADD_FARE_CHILD
            ' ADD_FARE_INFANT
            Dim week As Integer
            week = days.DayOfWeek
            If week.Equals(0) Then
                week = 7
            End If
            Dim totalFareAdult As Integer = 0
            Dim totalFareChild As Integer = 0
            Dim totalFareInfant As Integer = 0

            '片道（出発地以外は取得）取得
            Dim foundAllspot() As DataRow
            ' Unlike the outbound version, these add-on rows are the ones whose DEP_PLACE differs
            ' from depFrom.
            foundAllspot = dtTriff.Tables("M012_TICKET_FARE_SPOT").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND NOT DEP_PLACE ='" & depFrom & "' AND BOARD_DATE = #{0}#", days))
            If foundAllspot.Count > 0 Then
                totalFareAdult = foundAllspot(0).Item("ADD_FARE_ADULT")
                totalFareChild = foundAllspot(0).Item("ADD_FARE_CHILD")
                totalFareInfant = foundAllspot(0).Item("ADD_FARE_INFANT")
            End If


            '片道（出発地以外は取得）
            '週の指定があった場合は上乗せなし
            Dim foundWeek() As DataRow
            foundWeek = dtTriff.Tables("M011_TICKET_FARE_WEEK").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND NOT DEP_PLACE ='" & depFrom & "' AND WEEK like '%" & week & "%'", days))
            If foundWeek.Count > 0 Then
                '上乗せ（週）
                totalFareAdult += foundWeek(0).Item("ADD_FARE_ADULT")
                totalFareChild += foundWeek(0).Item("ADD_FARE_CHILD")
                totalFareInfant += foundWeek(0).Item("ADD_FARE_INFANT")
            End If

            '日付の変更をしている場合
            Dim foundAlterDate() As DataRow
            ' The base fare is added only when an alter-date row covers the date; otherwise the
            ' totals hold just the add-ons found above.
            foundAlterDate = dtTriff.Tables("M013_TICKET_FARE_ALTER_DATE").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND BOARD_DATE = #{0}#", days))
            If foundAlterDate.Count > 0 Then

                Dim depTrans As Date = foundAlterDate(0).Item("ALTER_DEP_DATE")
                Dim altDate As Date = foundAlterDate(0).Item("ALTER_DEP_DATE")
                Dim altweek As Integer = altDate.DayOfWeek
                If altweek.Equals(0) Then
                    altweek = 7
                End If

                Dim alterfound() As DataRow
                '必ず1ヒットになるはず?なぜか週にかかわらずヒットしてしまう
                alterfound = dtTriff.Tables("M010_TICKET_FARE").Select(String.Format("FROM_DATE <= #{0}# AND #{0}# <= TO_DATE AND RES_FROM_DATE <= #{1}# AND WEEK like '%" & altweek & "%'", depTrans, Today))
                If alterfound.Count > 0 Then
                    totalFareAdult += alterfound(0).Item("SALE_FARE_ADULT")
                    totalFareChild += alterfound(0).Item("SALE_FARE_CHILD")
                    totalFareInfant += alterfound(0).Item("SALE_FARE_INFANT")
                    adtTriff = comma.add(totalFareAdult, zeroReturn)
                    chdTriff = comma.add(totalFareChild, zeroReturn)
                    infTriff = comma.add(totalFareInfant, zeroReturn)
                Else

                    ' When no base fare matches the altered date, the totals are set to 999999 so
                    ' the check above 900000 at the end blanks all three outputs.
                    totalFareAdult = 999999
                    totalFareChild = 999999
                    totalFareInfant = 999999

                End If


            End If

            ' A zero total gives a single space rather than a comma.add result, so a zero price
            ' differs from the empty string used for no fare. These assignments also replace any
            ' strings set inside the alter-date branch.
            If totalFareAdult.Equals(0) Then
                adtTriff = " "
            Else
                adtTriff = comma.add(totalFareAdult, zeroReturn)

            End If
            If totalFareChild.Equals(0) Then
                chdTriff = " "
            Else
                chdTriff = comma.add(totalFareChild, zeroReturn)
            End If

            If totalFareInfant.Equals(0) Then
                infTriff = " "
            Else
                infTriff = comma.add(totalFareInfant, zeroReturn)
            End If

            '除外日
            Dim foundCL() As DataRow
            ' A blackout row for this return date clears all three fares, even when a price was
            ' found.
            foundCL = dtTriff.Tables("M067_TICKET_BLACKOUT").Select(String.Format("RET_DATE = #{0}#", days))
            If foundCL.Count > 0 Then
                adtTriff = ""
                chdTriff = ""
                infTriff = ""
            End If

            ' Only the adult total is checked, but all three outputs are cleared together.
            If totalFareAdult > 900000 Then
                adtTriff = ""
                chdTriff = ""
                infTriff = ""
            End If

        End Sub

        ''' <summary>
        ''' Starts from the date given by OverSeasTicketLimit.getLimitDate. Once today has reached
        ''' that date, the limit moves to today plus TO_BASE_DAYS; for example, 3 gives three days
        ''' from today.
        ''' </summary>
        Public Function getLimitDate(ByVal depDate As Date, ByVal dtLimit As DataTable) As String

            Dim OverSeasTicketLimit As New OverSeasTicketLimit
            Dim bestLimitDate As String = OverSeasTicketLimit.getLimitDate(depDate, dtLimit)

            Dim limit As Date
            ' bestLimitDate must parse with CDate, or the conversion throws.
            If Today() >= CDate(bestLimitDate) Then
                Dim found2() As DataRow
                ' Picks the limit rows whose FROM_DATE to TO_DATE range covers the departure date.
                found2 = dtLimit.Select("FROM_DATE <= '" & depDate & "' AND TO_DATE >='" & depDate & "'")
                Dim nFound2 As Integer
                nFound2 = found2.Length
                ' The last matching row is used. With no match the index is -1 and the call
                ' throws.
                limit = Today.AddDays(found2(nFound2 - 1).Item("TO_BASE_DAYS"))
            Else
                limit = bestLimitDate
            End If

            Return Format(limit, "yyyy/MM/dd")

        End Function

        ''' <summary>
        ''' Returns the reservation start date as "yyyy/MM/dd".
        ''' </summary>
        Public Function getResStartDate(ByVal depDate As Date, ByVal dtLimit As DataTable) As String

            Dim limit As Date

            ' Only a table with exactly one row is read; an empty table or one with several rows
            ' gives tomorrow.
            If dtLimit.Rows.Count() = 1 Then
                Dim limitKbn As String = dtLimit.Rows(0).Item("LIMIT_KBN")
                ' Kind "A" adds LIMIT_DAYS and kind "B" adds TO_BASE_DAYS to depDate. Any other
                ' kind leaves limit at the default Date value, which is formatted as is.
                If limitKbn.Equals("A") Then
                    limit = depDate.AddDays(dtLimit.Rows(0).Item("LIMIT_DAYS"))
                ElseIf limitKbn.Equals("B") Then
                    limit = depDate.AddDays(dtLimit.Rows(0).Item("TO_BASE_DAYS"))
                End If
            Else
                limit = Today.AddDays(1)
            End If

            Return Format(limit, "yyyy/MM/dd")

        End Function

    End Class

End Namespace
