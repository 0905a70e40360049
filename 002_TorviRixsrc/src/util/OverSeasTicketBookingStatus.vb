' Maps a booking status for display: when MULTI_FL is set and the carrier code is KE or OZ, GK
' becomes QK and any other status becomes NN.
Namespace util
    Public Class OverSeasTicketBookingStatus

        ' 　　　機能　: 予約状態を返す
        ' 返り値    :  ステータスコラム
        ' 　　機能説明: 予約状態を返す
        Public Function getBookingStatus(ByVal BOOKING_STATUS As String, ByVal CARR_CD As String, ByVal MULTI_FL As Boolean) As String

            '航空券の場合
            If BOOKING_STATUS.Equals("GK") Then
                If MULTI_FL Then
                    If CARR_CD.Equals("KE") Then
                        Return "QK"
                    ElseIf CARR_CD.Equals("OZ") Then
                        Return "QK"
                    End If
                Else
                    Return BOOKING_STATUS
                End If

            Else
                If MULTI_FL Then
                    If CARR_CD.Equals("KE") Then
                        Return "NN"
                    ElseIf CARR_CD.Equals("OZ") Then
                        Return "NN"
                    End If
                Else
                    Return BOOKING_STATUS
                End If

            End If

            ' Reached only when MULTI_FL is set with another carrier, which keeps the status
            ' unchanged; a Nothing status throws at the first Equals.
            Return BOOKING_STATUS

        End Function

    End Class
End Namespace
