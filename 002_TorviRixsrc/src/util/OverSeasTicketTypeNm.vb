' Builds Japanese display labels and day counts from ticket-type codes. Labels start with the
' minimum headcount, then give a one-way mark for ONWY or, for codes containing P or F, the
' validity period read from the code followed by whether the return may be changed. P is tested
' first, so a code holding both is treated as P. getTicketTypeDays turns the same validity into a
' day count, and zero strips a single leading zero from the number.
Namespace util
    Public Class OverSeasTicketTypeNm

        Public Function getTicketTypeNm(ByVal MIN_SAIKO_NUM As Integer, ByVal MIN_TRIP_DAYS As Integer, ByVal TICKET_TYPE As String) As String

            Dim RET_STR As String = ""

            '最高人数
            RET_STR = RET_STR & MIN_SAIKO_NUM & "名以上 "

            '片道
            If TICKET_TYPE.Equals("ONWY") Then
                RET_STR = RET_STR & "(片道)"

            ElseIf TICKET_TYPE.Contains("P") Then

                RET_STR = RET_STR & MIN_TRIP_DAYS & "泊以上 "

                If TICKET_TYPE.Contains("D") Then
                    ' The unit letter is searched across the whole code in the order D, M, Y. The
                    ' number is the second and third characters with that letter removed, e.g.
                    ' "P03M" gives 3ヶ月間 and "P1M" gives 1ヶ月間.
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("D", "")) & "日間 "
                ElseIf TICKET_TYPE.Contains("M") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("M", "")) & "ヶ月間 "
                ElseIf TICKET_TYPE.Contains("Y") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("Y", "")) & "年間 "
                Else
                    ' Without a unit letter, characters two to four are shown as days with no zero
                    ' stripping, e.g. "P030" gives 030日間.
                    RET_STR = RET_STR & TICKET_TYPE.Substring(1, 3) & "日間 "
                End If
                RET_STR = RET_STR & "(復路変更可能)"

            ElseIf TICKET_TYPE.Contains("F") Then

                RET_STR = RET_STR & MIN_TRIP_DAYS & "泊以上 "

                If TICKET_TYPE.Contains("D") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("D", "")) & "日間 "
                ElseIf TICKET_TYPE.Contains("M") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("M", "")) & "ヶ月間 "
                ElseIf TICKET_TYPE.Contains("Y") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("Y", "")) & "年間 "
                Else
                    RET_STR = RET_STR & TICKET_TYPE.Substring(1, 3) & "日間 "
                End If
                RET_STR = RET_STR & "(復路変更不可)"

            End If

            ' For codes other than ONWY with neither P nor F, only the headcount text is returned.
            Return RET_STR

        End Function


        '他のPGでも参照するため関数作成
        Public Function getTicketTypeNmForSmart(ByVal MIN_SAIKO_NUM As Integer, ByVal TICKET_TYPE As String) As String

            Dim RET_STR As String = ""

            '最高人数
            RET_STR = RET_STR & MIN_SAIKO_NUM & "名以上 "

            '片道
            If TICKET_TYPE.Equals("ONWY") Then
                RET_STR = RET_STR & "(片道)"

            ElseIf TICKET_TYPE.Contains("P") Then

                ' Same period text as getTicketTypeNm, but without the minimum-nights part.
                If TICKET_TYPE.Contains("D") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("D", "")) & "日間 "
                ElseIf TICKET_TYPE.Contains("M") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("M", "")) & "ヶ月間 "
                ElseIf TICKET_TYPE.Contains("Y") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("Y", "")) & "年間 "
                Else
                    RET_STR = RET_STR & TICKET_TYPE.Substring(1, 3) & "日間 "
                End If
                RET_STR = RET_STR & "(復路変更可能)"

            ElseIf TICKET_TYPE.Contains("F") Then

                If TICKET_TYPE.Contains("D") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("D", "")) & "日間 "
                ElseIf TICKET_TYPE.Contains("M") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("M", "")) & "ヶ月間 "
                ElseIf TICKET_TYPE.Contains("Y") Then
                    RET_STR = RET_STR & zero(TICKET_TYPE.Substring(1, 2).Replace("Y", "")) & "年間 "
                Else
                    RET_STR = RET_STR & TICKET_TYPE.Substring(1, 3) & "日間 "
                End If
                RET_STR = RET_STR & "(復路変更不可)"

            End If

            Return RET_STR

        End Function

        Public Function getTicketTypeDays(ByVal TICKET_TYPE As String) As Integer

            Dim RET_DAYS As Integer = 0

            If TICKET_TYPE.Equals("ONWY") Then

                RET_DAYS = 0

            Else

                ' Units are checked here in the order Y, M, D, with a year counted as 360 days and
                ' a month as 28: "P01Y" gives 360 and "P06M" gives 168.
                If TICKET_TYPE.Contains("Y") Then

                    ' The digits are multiplied as a number, and the product is passed back
                    ' through zero and into an Integer by implicit conversion.
                    RET_DAYS = zero(TICKET_TYPE.Substring(1, 2).Replace("Y", "") * 360)

                ElseIf TICKET_TYPE.Contains("M") Then

                    RET_DAYS = zero(TICKET_TYPE.Substring(1, 2).Replace("M", "") * 28)

                ElseIf TICKET_TYPE.Contains("D") Then

                    RET_DAYS = zero(TICKET_TYPE.Substring(1, 2).Replace("D", ""))

                Else

                    ' Without a unit letter, characters two to four are read as the day count,
                    ' e.g. "P030" gives 30.
                    RET_DAYS = TICKET_TYPE.Substring(1, 3)

                End If

            End If


            Return RET_DAYS

        End Function


        ''' <summary>
        ''' 先頭の0を消す文字列を返す
        ''' </summary>
        ''' <param name="days"></param>
        ''' <returns></returns>
        Private Function zero(ByVal days As String) As String

            ' Only one leading zero is handled and only the second character is returned, so the
            ' input is expected to be two characters: "03" gives "3", and "12" stays "12".
            If days.StartsWith("0") Then
                Return days.Substring(1, 1)
            Else
                Return days
            End If

        End Function

    End Class
End Namespace
