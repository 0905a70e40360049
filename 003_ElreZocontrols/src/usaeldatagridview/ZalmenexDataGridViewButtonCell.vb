Imports System.Windows.Forms

Namespace src.usaeldatagridview
''' <summary>
''' DataGridView用Buttonセル
''' </summary>
''' <remarks>The cell template of ZalmenexDataGridViewButtonColumn.</remarks>
Public Class ZalmenexDataGridViewButtonCell
    Inherits DataGridViewButtonCell

End Class
End Namespace
