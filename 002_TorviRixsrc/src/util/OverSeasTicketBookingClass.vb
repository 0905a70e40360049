Option Strict On
Option Explicit On

Namespace util
Public Class OverSeasTicketBookingClass

    ''' <summary>
    ''' 予約対象クラス取得
    ''' </summary>
    ''' <param name="depDate">出発日</param>
    ''' <param name="dtTriff">運賃データテーブル</param>
    ''' <param name="GOING_CLASS_1"></param>
    ''' <param name="GOING_CLASS_2"></param>
    ''' <param name="RETURN_CLASS_1"></param>
    ''' <param name="RETURN_CLASS_2"></param>
    ''' <remarks></remarks>
    Public Sub getBookingClass(ByVal depDate As DateTime, ByVal dtTriff As DataTable, ByRef GOING_CLASS_1 As String, _
                               ByRef GOING_CLASS_2 As String, ByRef RETURN_CLASS_1 As String, ByRef RETURN_CLASS_2 As String)

        Dim intW As Integer
        ' DayOfWeek numbers the days from Sunday = 0 to Saturday = 6; Sunday is remapped below so
        ' that days run from 1 (Monday) to 7 (Sunday).
        intW = CInt(depDate.DayOfWeek)

        If intW.Equals(0) Then
            intW = 7
        End If

        Dim drTriffs As DataRow()
        ' Keeps fares whose FROM_DATE to TO_DATE range contains the departure date and whose
        ' RES_FROM_DATE is not after today. The WEEK column must contain the day digit, so a
        ' Sunday departure matches '%7%'.
        drTriffs = dtTriff.Select("FROM_DATE <= '" & depDate & "' AND TO_DATE >='" & depDate & "' AND " & _
                                  "RES_FROM_DATE <='" & Today & "' AND WEEK like '%" & intW & "%'")

        ' Only the first row returned by Select is used when several fares match.
        If drTriffs.Count > 0 Then
            ' A DBNull in any of the four class columns makes CStr throw an InvalidCastException.
            GOING_CLASS_1 = CStr(drTriffs(0)("GOING_CLASS_1"))
            GOING_CLASS_2 = CStr(drTriffs(0)("GOING_CLASS_2"))
            RETURN_CLASS_1 = CStr(drTriffs(0)("RETURN_CLASS_1"))
            RETURN_CLASS_2 = CStr(drTriffs(0)("RETURN_CLASS_2"))
        Else
            ' With no matching fare, all four ByRef outputs are cleared to empty strings.
            GOING_CLASS_1 = ""
            GOING_CLASS_2 = ""
            RETURN_CLASS_1 = ""
            RETURN_CLASS_2 = ""
        End If

    End Sub

End Class
End Namespace
