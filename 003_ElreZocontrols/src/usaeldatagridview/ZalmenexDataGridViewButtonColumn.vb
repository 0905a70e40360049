Imports System.Windows.Forms

Namespace src.usaeldatagridview
Public Class ZalmenexDataGridViewButtonColumn
    Inherits DataGridViewButtonColumn

    Public Sub New()
        MyBase.New()
        ' New cells in this column are cloned from this template, so each one is a
        ' ZalmenexDataGridViewButtonCell.
        CellTemplate = New ZalmenexDataGridViewButtonCell
    End Sub

End Class
End Namespace
