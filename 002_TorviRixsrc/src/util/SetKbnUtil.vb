' Appends one value/text row to the KBN table of the given dataset and returns that same dataset,
' so calls can be chained.
Namespace util
Public Class SetKbnUtil

    Public Function setKbn(VALUE As String, TEXT As String, dsKbn As KbnDataSet) As KbnDataSet

        Dim drKbn As KbnDataSet.KBNRow = dsKbn.KBN.NewKBNRow

        drKbn.VALUE = VALUE
        drKbn.TEXT = TEXT
        dsKbn.KBN.AddKBNRow(drKbn)

        Return dsKbn

    End Function

End Class
End Namespace
