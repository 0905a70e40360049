' Replaces the rows of page with copies of sourceData's rows via ImportRow, which fills only the
' columns page already has and keeps each row's state.
Imports System.Data.SqlClient

Namespace util
Public Class DataSetManager

    Public Sub New()
    End Sub

    Public Sub ImportData(ByRef page As DataTable, ByRef sourceData As DataTable)

        Try
            page.Clear()
            ' A missing source leaves page empty.
            If sourceData Is Nothing Then Exit Sub

            Dim rowdata As DataRow
            For Each rowdata In sourceData.Rows
                page.ImportRow(rowdata)
            Next rowdata
        Catch ex As Exception
            Throw
        End Try

    End Sub

End Class
End Namespace
