' Converts a string of weekday digits, 1 for Monday through 7 for Sunday, into their concatenated
' kanji.
Imports System
Imports System.Linq

Namespace util
    Public Class WeekString
        ''' <summary>曜日の番号に対応した漢字を返します</summary>
        ''' <param name="week">曜日に対応した番号を含む文字列</param>
        ''' <returns>曜日の漢字を連結した文字列</returns>
        Public Function change(week As String) As String
            ' Each digit is tested for anywhere in week, so output is always ordered Monday to
            ' Sunday and repeats appear once; "531" or "1135" both give "月水金", and input without
            ' 1–7 gives "".
            Dim tmp As String = ""

            If (week.Contains(1)) Then
                tmp = tmp & "月"
            End If
            If (week.Contains(2)) Then
                tmp = tmp & "火"
            End If
            If (week.Contains(3)) Then
                tmp = tmp & "水"
            End If
            If (week.Contains(4)) Then
                tmp = tmp & "木"
            End If
            If (week.Contains(5)) Then
                tmp = tmp & "金"
            End If
            If (week.Contains(6)) Then
                tmp = tmp & "土"
            End If
            If (week.Contains(7)) Then
                tmp = tmp & "日"
            End If

            Return tmp

        End Function
    End Class
End Namespace
