Imports TorviRix.src.util

Namespace kbn
''' <summary>
''' Builds a code/label table of terminal kinds by passing one dataset through the shared SetKbnUtil
''' helper, optionally starting with a blank entry.
''' </summary>
Public Class M305_RT_WEB_RENTAL_AIRPORT_KBN
    Dim kbnUtil As New SetKbnUtil

    ''' <summary>
    ''' Terminal types: "1" airport, "2" bullet train, "3" bus. Labels are Japanese for both lang
    ''' "1" and "2".
    ''' </summary>
    Public Function setTERMINAL_KBN(ByVal RT_CD As String, ByVal allflg As Boolean, ByVal lang As String) As KbnDataSet.KBNDataTable
        Dim dt As New KbnDataSet
        ' When allflg is True, a row with an empty code and empty label is added before any
        ' terminal rows.
        If allflg = True Then
            dt = kbnUtil.setKbn("", "", dt)
        End If
        Select Case lang
            Case "1"
                dt = kbnUtil.setKbn("1", "空港", dt)
                dt = kbnUtil.setKbn("2", "新幹線", dt)
                dt = kbnUtil.setKbn("3", "バス", dt)
            Case "2"
                dt = kbnUtil.setKbn("1", "空港", dt)
                dt = kbnUtil.setKbn("2", "新幹線", dt)
                dt = kbnUtil.setKbn("3", "バス", dt)
            ' Lang "3", like any value other than "1" or "2", adds no terminal rows, so the table
            ' is empty or holds only the blank row.
            Case "3"

        End Select
        ' Only the KBN table of the dataset goes back to the caller.
        Return dt.KBN
    End Function

End Class
End Namespace
