' Computes a person's age in whole years from a birth-date string, either as of today or as of a
' given departure-date string. It returns 0 when either string fails to parse.
Option Strict On

Namespace util
    Public Class CalcAgeByBirth

        Public Function calc(ByVal birth As String) As Integer

            Try

                Dim dBirth As DateTime = DateTime.Parse(birth)

                Dim birthMonthDay = dBirth.Month.ToString.PadLeft(2, "0"c) & dBirth.Day.ToString.PadLeft(2, "0"c)
                Dim dateMonthDay = Today.Month.ToString.PadLeft(2, "0"c) & Today.Day.ToString.PadLeft(2, "0"c)

                ' DateDiff counts the year boundaries crossed, so one year is taken off while the
                ' birthday's zero-padded month and day still sort after the reference's. Born in
                ' December with a reference in June 24 years later, the result is 24 - 1 = 23.
                If birthMonthDay > dateMonthDay Then
                    Return CInt(DateDiff(DateInterval.Year, dBirth, Today) - 1)
                End If

                Return CInt(DateDiff(DateInterval.Year, dBirth, Today))

            Catch ex As Exception
                Return 0
            End Try

        End Function

        Public Function calc(ByVal birth As String, ByVal depDate As String) As Integer

            Try

                Dim dBirth As DateTime = DateTime.Parse(birth)
                Dim dDepDate As DateTime = DateTime.Parse(depDate)

                Dim birthMonthDay = dBirth.Month.ToString.PadLeft(2, "0"c) & dBirth.Day.ToString.PadLeft(2, "0"c)
                Dim depDateMonthDay = dDepDate.Month.ToString.PadLeft(2, "0"c) & dDepDate.Day.ToString.PadLeft(2, "0"c)

                ' A 29 February birth compares "0229" with "0228" in a common year, so the extra
                ' year counts only from 1 March.
                If birthMonthDay > depDateMonthDay Then
                    Return CInt(DateDiff(DateInterval.Year, dBirth, dDepDate) - 1)
                End If

                Return CInt(DateDiff(DateInterval.Year, dBirth, dDepDate))

            Catch ex As Exception
                Return 0
            End Try

        End Function

    End Class
End Namespace
