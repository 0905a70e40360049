' Builds a DataGridView column from a type keyword, binds it to the data field of the same name
' and appends it to the grid.
Imports ElreZo.controls.src.usaeldatagridview

Namespace util
Public Class DataGridViewColumnUtil
    Public Sub New()
    End Sub

    Public Sub addColumn(ByRef dgv As DataGridView, ByVal type As String, ByVal name As String, ByVal headerName As String, ByVal size As Integer, ByVal isAlignmentRight As Boolean)

        ''default
        Dim col As DataGridViewColumn = New DataGridViewColumn

        ' An unrecognised keyword keeps the plain base column created above, which has no cell
        ' template.
        Select Case type
            Case "text"
                col = New DataGridViewTextBoxColumn
            Case "combo"
                col = New DataGridViewComboBoxColumn
            Case "check"
                col = New DataGridViewCheckBoxColumn
            Case "utext"
                col = New ZalmenexDataGridViewTextBoxColumn
            Case "money"
                col = New ZalmenexDataGridViewMoneyTextBoxColumn
            Case Else

        End Select


        ' name serves as both DataPropertyName and column Name, so it must equal the bound field's
        ' name.
        col.DataPropertyName = name
        col.HeaderText = headerName
        col.Name = name
        ' A size of zero or less keeps the default width.
        If size > 0 Then
            col.Width = size
        End If
        If isAlignmentRight = True Then
            col.DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        End If

        dgv.Columns.Add(col)
    End Sub

End Class
End Namespace
