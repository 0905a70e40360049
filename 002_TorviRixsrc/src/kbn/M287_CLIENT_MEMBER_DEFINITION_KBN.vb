' Provides five independent choice-list builders for client member definitions; each starts from a
' fresh KbnDataSet that the shared SetKbnUtil fills pair by pair, then returns its KBN table.
' allflg True sends a pair of empty strings to setKbn before any coded pair. Lang "1" gives
' Japanese labels, "2" mostly English ones, and "3" or any other value adds no coded pairs. No
' method depends on another or on call order.
Imports TorviRix.src.util

Namespace kbn
Public Class M287_CLIENT_MEMBER_DEFINITION_KBN
    ''' <summary>
    ''' One helper per instance, used by every method below; the dataset itself is created anew
    ''' inside each call.
    ''' </summary>
    Dim kbnUtil As New SetKbnUtil

    Public Function setCHARGE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        ' dt is reassigned from every setKbn call, so the table returned is the one belonging to
        ' the dataset setKbn hands back last.
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("1", "AAA", dt)
                dt = kbnUtil.setKbn("2", "BBB", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "AAA", dt)
                dt = kbnUtil.setKbn("2", "BBB", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    Public Function setDO_DATE_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' 01 is monthly and 02 is weekly in both languages; only the label text changes.
                dt = kbnUtil.setKbn("01", "月次", dt)
                dt = kbnUtil.setKbn("02", "週次", dt)
            Case "2"
                dt = kbnUtil.setKbn("01", "Monthly", dt)
                dt = kbnUtil.setKbn("02", "Weekly", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    Public Function setPAY_MONTH_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Codes 01-03 count months and 11-13 count weeks, with the last digit being the
                ' offset plus one, so 12 is next week and 03 is the month after next.
                dt = kbnUtil.setKbn("01", "当月", dt)
                dt = kbnUtil.setKbn("02", "翌月", dt)
                dt = kbnUtil.setKbn("03", "翌々月", dt)
                dt = kbnUtil.setKbn("11", "当週", dt)
                dt = kbnUtil.setKbn("12", "翌週", dt)
                dt = kbnUtil.setKbn("13", "翌々週", dt)
            Case "2"
                dt = kbnUtil.setKbn("01", "This Month", dt)
                dt = kbnUtil.setKbn("02", "Next Month", dt)
                dt = kbnUtil.setKbn("03", "The Month After Next", dt)
                dt = kbnUtil.setKbn("11", "This Week", dt)
                dt = kbnUtil.setKbn("12", "Next Week", dt)
                dt = kbnUtil.setKbn("13", "The Week After Next", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function
    Public Function setPAY_METHOD_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Two-digit codes: 01 bank transfer, 02 cash, 03 credit; the lang "2" branch gives
                ' them English labels.
                dt = kbnUtil.setKbn("01", "銀行振込", dt)
                dt = kbnUtil.setKbn("02", "現金", dt)
                dt = kbnUtil.setKbn("03", "クレジット", dt)
            Case "2"
                dt = kbnUtil.setKbn("01", "Bank Transfer", dt)
                dt = kbnUtil.setKbn("02", "Cash", dt)
                dt = kbnUtil.setKbn("03", "Credit", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

    Public Function setVALIDITY_TERM_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                ' Labels here are day, month and year in Japanese; lang "2" gives the English
                ' words.
                dt = kbnUtil.setKbn("1", "日", dt)
                dt = kbnUtil.setKbn("2", "月", dt)
                dt = kbnUtil.setKbn("3", "年", dt)
            Case "2"
                dt = kbnUtil.setKbn("01", "Date", dt)
                dt = kbnUtil.setKbn("02", "Month", dt)
                dt = kbnUtil.setKbn("03", "Year", dt)
            Case "3"

        End Select
        Return dt.KBN
    End Function

End Class
End Namespace
