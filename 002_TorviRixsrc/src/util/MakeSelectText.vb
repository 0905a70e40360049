Option Strict On
Option Explicit On

Imports System.Data

Namespace util
''' <summary>
''' Builds a SELECT statement from a DataRow: every column of the row's table is listed, and each
''' non-empty value becomes a WHERE condition, joined with AND.
''' </summary>
Public Class MakeSelectText
    Public Function start(ByVal drSelect As DataRow, ByVal TABLE_NM_P As String) As String

        Dim strSelect As String
        Dim i As Integer = 0
        Dim strColName As String = ""
        Dim strColType As String = ""
        Dim strColValue As String = ""
        Dim strTableName As String = ""

        Dim strWhereParam As String = ""
        Dim strColNameAll As String = ""

        i = drSelect.Table.Columns.Count
        strTableName = drSelect.Table.TableName

        Dim row As Integer = 0
        While row <= i - 1
            strColName = drSelect.Table.Columns(row).ColumnName
            strColType = drSelect.Table.Columns(row).DataType.Name
            ' A DBNull value gives an empty string, so null columns add no condition.
            strColValue = drSelect.Item(row).ToString()
            ' Single quotes are doubled so the value can sit inside a quoted SQL literal.
            strColValue = strColValue.Replace("'", "''")
            strColNameAll = strColNameAll + strColName + ","

            '入力値がある場合
            If Not strColValue.Equals("") Then
                'Like検索の場合
                If strColValue.Contains("%") Then
                    ' A % anywhere in the value switches the condition to LIKE, using the value as
                    ' the pattern.
                    strWhereParam = strWhereParam + strColName + " LIKE '" + strColValue + "' AND "
                    '比較条件検索の場合
                ElseIf strColValue.Substring(0, 1).Equals("<") Or strColValue.Substring(0, 1).Equals(">") Then
                    ' A leading < or > becomes the operator, and the rest of the value is quoted.
                    ' For example, ">100" gives "COL > '100'".
                    strWhereParam = strWhereParam + strColName + " " + strColValue.Substring(0, 1) + " '" + strColValue.Remove(0, 1) + "' AND "
                Else
                    strWhereParam = strWhereParam + strColName + " = '" + strColValue + "' AND "
                End If
            End If
            row = row + 1
        End While

        ' Drops the trailing comma; a table with no columns makes Remove(-1) throw.
        strColNameAll = strColNameAll.Remove(strColNameAll.Length - 1)

        If Not strWhereParam.Equals("") Then
            ' Removing the last 4 characters drops "AND " but keeps the space before it. For
            ' example, "A = '1' AND " becomes " WHERE A = '1' ".
            strWhereParam = " WHERE " & strWhereParam.Remove(strWhereParam.Length - 4)
        End If


        ' For columns ID and NAME with values "5" and "" and table T, this gives "SELECT ID,NAME
        ' FROM T WHERE ID = '5' ".
        strSelect = "SELECT " & strColNameAll & " " & _
                    "FROM " & TABLE_NM_P & strWhereParam

        Return strSelect
    End Function
    ''' <summary>
    ''' JOIN用テーブル名指定
    ''' </summary>
    ''' <param name="drSelect"></param>
    ''' <param name="TABLE_NM_P"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function startJoin(ByVal drSelect As DataRow, ByVal TABLE_NM_P As String) As String

        Dim strSelect As String
        Dim i As Integer = 0
        Dim strColName As String = ""
        Dim strColType As String = ""
        Dim strColValue As String = ""
        Dim strTableName As String = ""

        Dim strWhereParam As String = ""
        Dim strColNameAll As String = ""

        i = drSelect.Table.Columns.Count
        strTableName = drSelect.Table.TableName

        Dim row As Integer = 0
        While row <= i - 1
            strColName = drSelect.Table.Columns(row).ColumnName
            strColType = drSelect.Table.Columns(row).DataType.Name
            strColValue = drSelect.Item(row).ToString()
            strColValue = strColValue.Replace("'", "''")
            ' Each column is prefixed with TABLE_NM_P, and the conditions below are prefixed the
            ' same way; otherwise the output matches start.
            strColNameAll = strColNameAll + TABLE_NM_P + "." + strColName + ","

            '入力値がある場合
            If Not strColValue.Equals("") Then
                'Like検索の場合
                If strColValue.Contains("%") Then
                    strWhereParam = strWhereParam + TABLE_NM_P + "." + strColName + " LIKE '" + strColValue + "' AND "
                    '比較条件検索の場合
                ElseIf strColValue.Substring(0, 1).Equals("<") Or strColValue.Substring(0, 1).Equals(">") Then
                    strWhereParam = strWhereParam + TABLE_NM_P + "." + strColName + " " + strColValue.Substring(0, 1) + " '" + strColValue.Remove(0, 1) + "' AND "
                Else
                    strWhereParam = strWhereParam + TABLE_NM_P + "." + strColName + " = '" + strColValue + "' AND "
                End If
            End If
            row = row + 1
        End While

        strColNameAll = strColNameAll.Remove(strColNameAll.Length - 1)

        If Not strWhereParam.Equals("") Then
            strWhereParam = " WHERE " & strWhereParam.Remove(strWhereParam.Length - 4)
        End If


        strSelect = "SELECT " & strColNameAll & " " & _
                    "FROM " & TABLE_NM_P & strWhereParam

        Return strSelect
    End Function
End Class
End Namespace
