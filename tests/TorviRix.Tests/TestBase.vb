Imports System.Globalization
Imports System.Threading

' The tests share the thread culture and Windows Forms, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: runs under ja-JP, the culture the part formats and parses its dates with,
''' and builds the plain tables its callers hand in.
''' </summary>
Public MustInherit Class TestBase

    Protected Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("ja-JP")
    End Sub

    ''' <summary>
    ''' A table from comma-separated columns "NAME" (String) or "NAME:X", X being I (Integer),
    ''' D (Decimal), B (Boolean) or T (DateTime), and one array per row.
    ''' </summary>
    Protected Shared Function Table(name As String, columns As String, ParamArray rows As Object()()) As DataTable
        Dim dt As New DataTable(name)
        For Each c In columns.Split(","c)
            Dim p = c.Trim.Split(":"c)
            Dim kind = If(p.Length = 1, "String", {"Int32", "Decimal", "Boolean", "DateTime"}("IDBT".IndexOf(p(1))))
            dt.Columns.Add(p(0), Type.GetType("System." & kind))
        Next
        For Each r In rows
            dt.Rows.Add(r)
        Next
        Return dt
    End Function

    Protected Shared Function SetOf(ParamArray tables As DataTable()) As DataSet
        Dim ds As New DataSet
        ds.Tables.AddRange(tables)
        Return ds
    End Function

    ''' <summary>The codes of a choice list, joined by commas.</summary>
    Protected Shared Function Codes(dt As KbnDataSet.KBNDataTable) As String
        Return String.Join(",", dt.Select(Function(r) r.VALUE))
    End Function

End Class
