' Pastes tab-separated clipboard text into a DataSet-backed BindingSource, starting at a chosen
' row and visible column. The three-argument Paste may add rows past the end. The four-argument
' form refuses pastes that overrun the existing rows or the visible column count. setClipboardData
' splits the text into rows of fields. pasteData then maps the fields onto visible grid columns,
' checks each against the DataTable column and the grid column type, and writes the accepted
' values into row views. Every step can overwrite the shared _ResultCode, which is set to OK only
' in the constructor.
Imports System.Windows.Forms
Imports System.Globalization

Namespace src.usaeldatagridview
Public Class ZalmenexDataGridViewPaste

    Public ReadOnly Property ResultCode() As PasteResult
        Get
            Return _ResultCode
        End Get
    End Property
    ''' <summary>
    ''' Overwritten only with error codes after construction, so a later call on the same instance
    ''' starts from whatever an earlier call left.
    ''' </summary>
    Private _ResultCode As PasteResult

    Public ReadOnly Property ChangeRowsCount() As Integer
        Get
            Return _ChangeRowsCount
        End Get
    End Property
    ''' <summary>
    ''' Set only when the pre-checks pass, even if some fields were then rejected.
    ''' </summary>
    Private _ChangeRowsCount As Integer

    ''' <summary>
    ''' Set by the three-argument Paste and never cleared. It lifts the row and column limits for
    ''' this and any later call on the instance.
    ''' </summary>
    Private _IsAddNewRow As Boolean

    Public Sub New()
        _ResultCode = PasteResult.OK
        _IsAddNewRow = False
    End Sub

    ''' <summary>
    ''' paste data（包含貼上新增資料）
    ''' </summary>
    ''' <param name="dataSource">dataGridView DataSource</param>
    ''' <param name="selectedRowIndex">目前選擇的第一筆資料（dataGridView.SelectedRows(0).Index）</param>
    ''' <param name="dgvColumns">DataGridView.Columns</param>
    ''' <returns>PasteResult代碼</returns>
    Public Function Paste(ByRef dataSource As Object, ByVal selectedRowIndex As Integer, ByVal dgvColumns As DataGridViewColumnCollection) As PasteResult
        _IsAddNewRow = True
        ' Starts at column 0, so fields fill from the first visible column.
        Me.Paste(dataSource, selectedRowIndex, dgvColumns, 0)
        Return _ResultCode
    End Function

    ''' <summary>
    ''' paste data（不包含貼上新增資料）
    ''' </summary>
    ''' <param name="dataSource">dataGridView DataSource</param>
    ''' <param name="selectedRowIndex">目前選擇的第一筆資料（dataGridView.SelectedRows(0).Index）</param>
    ''' <param name="selectedColumnIndex">目前選擇的第一個欄位（dataGridView.SelectedCells(0).ColumnIndex）</param>
    ''' <returns>PasteResult代碼</returns>
    Public Function Paste(ByRef dataSource As Object, ByVal selectedRowIndex As Integer, ByVal dgvColumns As DataGridViewColumnCollection, _
                          ByVal selectedColumnIndex As Integer) As PasteResult
        ' Only a BindingSource, matched by type name, is handled; any other source returns the
        ' current code unchanged.
        If dataSource.GetType().ToString().Equals(GetType(BindingSource).ToString()) Then
            Dim bs As BindingSource = DirectCast(dataSource, BindingSource)
            Dim strClip As String
            Dim tuDataSource As DataSet = CType(CType(bs.DataSource, DataSet).Copy(), DataSet)
            ' Clipboard access needs an STA thread. Empty clipboard text leaves everything
            ' untouched.
            strClip = Clipboard.GetText().TrimStart(CChar(vbCr), CChar(vbLf)).TrimEnd()
            If Not String.IsNullOrEmpty(strClip) Then
                ' 處理剪貼分頁資料
                Dim arrPasteData As ArrayList = Me.setClipboardData(strClip, selectedColumnIndex, dgvColumns)
                Dim MaxCount As Integer = bs.Count

                ' The grid's pending new row shows up as an IsNew row view at the end and cannot
                ' be overwritten. Example: 5 rows plus the pending one give Count 6 and MaxCount
                ' 5.
                If bs.Count > 0 AndAlso DirectCast(bs(bs.Count - 1), DataRowView).IsNew = True Then
                    MaxCount -= 1
                End If

                ' 檢查貼上的資料筆數不要超過可以貼上的範圍
                ' 檢查內容: 不包含新增資料時, 貼上的筆數 + 選擇的 Row index 必需小於等於 資料的最末 + 1
                If _IsAddNewRow = False And (arrPasteData.Count + selectedRowIndex) > MaxCount Then
                    _ResultCode = PasteResult.OthersErr
                End If

                ' A FormatErr from setClipboardData also prevents writing.
                If _ResultCode = PasteResult.OK Then
                    Me.pasteData(arrPasteData, bs, selectedRowIndex, selectedColumnIndex, dgvColumns)
                    _ChangeRowsCount = arrPasteData.Count
                End If
            End If
        End If

        Return _ResultCode
    End Function

    Private Function setClipboardData(ByVal clipboardData As String, ByVal selectedColumnIndex As Integer, ByVal dgvColumns As DataGridViewColumnCollection) As ArrayList
        Dim arrReturn As New ArrayList
        Dim arrClip() As String
        Dim arrClipData() As String
        Dim clipData As String
        ' Hidden columns do not count toward the width a clipboard row may have.
        Dim ColumnsCount As Integer = Me.getColumnsCount(dgvColumns)

        ' Splitting on CR leaves each LF at the start of the next line, and the trim below removes
        ' it. Trailing tabs are also stripped, so an empty field at the end of a line is dropped.
        arrClip = clipboardData.TrimStart(CChar(vbCr), CChar(vbLf)).TrimEnd().Split(CChar(vbCr))
        For Each clipData In arrClip
            arrClipData = clipData.TrimStart(CChar(vbLf)).TrimEnd().Split(CChar(vbTab))
            ' Example: with 4 visible columns and selectedColumnIndex 2, a 2-field row passes (4 ≤
            ' 4). A 3-field row is dropped and sets FormatErr, while the other rows are still
            ' collected.
            If _IsAddNewRow = True Or (_IsAddNewRow = False And arrClipData.Length + selectedColumnIndex <= ColumnsCount) Then
                arrReturn.Add(arrClipData)
            Else
                _ResultCode = PasteResult.FormatErr
            End If
        Next

        Return arrReturn
    End Function

    Private Function getColumnsCount(ByVal dgvColumns As DataGridViewColumnCollection) As Integer
        Dim dgvColumn As DataGridViewColumn
        Dim result As Integer = 0

        For Each dgvColumn In dgvColumns
            If dgvColumn.Visible Then
                result += 1
            End If
        Next

        Return result
    End Function

    Private Sub pasteData(ByVal arrPasteData As ArrayList, ByRef bsDataSource As BindingSource, ByVal selectedRowIndex As Integer, _
                          ByVal selectedColumnIndex As Integer, ByVal dgvColumns As DataGridViewColumnCollection)

        Dim arrPasteData1D() As String
        Dim strPasteData1D As String
        Dim rowIndex As Integer
        Dim tuDataRowView As DataRowView
        Dim columnIndex As Integer
        Dim dgvColumn As DataGridViewColumn

        Try
            For Each arrPasteData1D In arrPasteData
                ' Only the three-argument path can reach AddNew, because the pre-check keeps every
                ' target row among the existing rows.
                If selectedRowIndex + rowIndex < bsDataSource.Count Then
                    tuDataRowView = DirectCast(bsDataSource(selectedRowIndex + rowIndex), DataRowView)
                Else
                    tuDataRowView = DirectCast(bsDataSource.AddNew(), DataRowView)
                End If

                columnIndex = selectedColumnIndex

                For Each strPasteData1D In arrPasteData1D
                    ' Fields beyond the last grid column are dropped without any error code.
                    If columnIndex >= dgvColumns.Count Then
                        Exit For
                    End If
                    dgvColumn = dgvColumns(columnIndex)
                    ' Hidden columns are skipped. Example: A visible, B hidden, C visible, start
                    ' 0: two fields land in A and C. If only hidden columns remain, the check
                    ' below ends the row.
                    While dgvColumn.Visible = False And columnIndex < dgvColumns.Count - 1
                        columnIndex += 1
                        dgvColumn = dgvColumns(columnIndex)
                    End While
                    If dgvColumn.Visible = False Then
                        Exit For
                    End If

                    ' Both checks always run, since And does not short-circuit. Both may rewrite
                    ' the field ByRef, so the stored text is normalized, e.g. "1.50" into a
                    ' decimal column becomes "1.5". A rejected field sets PasteDataErr while the
                    ' rest still paste.
                    If checkData(strPasteData1D, tuDataRowView.Row.Table.Columns(dgvColumn.DataPropertyName)) And _
                        checkDataGridDataType(strPasteData1D, dgvColumn) Then
                        tuDataRowView.Item(tuDataRowView.Row.Table.Columns(dgvColumn.DataPropertyName).Ordinal) = strPasteData1D
                    Else
                        _ResultCode = PasteResult.PasteDataErr
                    End If

                    columnIndex += 1
                Next

                rowIndex += 1
            Next

            ' On any error EndEdit is skipped, and values already assigned stay as they are.
            If _ResultCode = PasteResult.OK Then
                bsDataSource.EndEdit()
            End If

        Catch ex As Exception
            ' A unique-key clash is recognized by the UniqueConstraint type appearing in the stack
            ' trace.
            If ex.StackTrace.ToString().Contains("System.Data.UniqueConstraint") Then
                _ResultCode = PasteResult.DataDuplicateErr
            Else
                _ResultCode = PasteResult.OthersErr
            End If
        End Try
    End Sub

    Private Function checkData(ByRef inputData As String, ByVal inputDataColumn As DataColumn) As Boolean
        Dim result As Boolean = True
        ' Types are matched by full name; types not listed here always pass.
        Dim typeName As String = inputDataColumn.DataType.ToString()

        If typeName = GetType(String).ToString() Then
            ' A DataColumn with no length limit reports -1, hence the guard.
            If inputDataColumn.MaxLength > 0 Then
                result = inputData.Length <= inputDataColumn.MaxLength
            End If
        ElseIf typeName = GetType(System.Int32).ToString() OrElse typeName = GetType(System.Int64).ToString() OrElse _
               typeName = GetType(Integer).ToString() OrElse typeName = GetType(Short).ToString() Then
            Dim cultureInfo As CultureInfo = CultureInfo.CurrentCulture
            Dim num As Long
            ' Every integer type is parsed as Long and then range-checked for the narrower types.
            ' Example: "40000" parses but fails a Short column's 32767 limit.
            result = Long.TryParse(inputData, NumberStyles.Any, cultureInfo, num)
            ' On failure this rewrites the field to "0", but the false result keeps it from being
            ' stored.
            inputData = CStr(num)
            If result AndAlso typeName = GetType(System.Int32).ToString() Then
                result = num >= Integer.MinValue AndAlso num <= Integer.MaxValue
            ElseIf result AndAlso typeName = GetType(Short).ToString() Then
                result = num >= Short.MinValue AndAlso num <= Short.MaxValue
            End If
        ElseIf typeName = GetType(System.DateTime).ToString() Then
            Dim dt As DateTime
            ' Only validates here; the text is stored as typed.
            result = DateTime.TryParse(inputData, CultureInfo.CurrentCulture, DateTimeStyles.None, dt)
        End If

        Return result
    End Function

    ''' <summary>
    ''' 檢查 inputData 的資料型別是否可以放到 gridColumn 的 cell 中
    ''' </summary>
    ''' <param name="inputData">要驗證的資料</param>
    ''' <param name="gridColumn">檢查的 DataGridViewColumn</param>
    ''' <returns>產生 Boolean 表示通過驗證</returns>
    Private Function checkDataGridDataType(ByRef inputData As String, ByVal gridColumn As DataGridViewColumn) As Boolean
        Dim result As Boolean = True
        ' Exact type-name matching means subclasses of these columns get no grid-side check.
        Dim gridType As String = gridColumn.GetType().ToString()

        If gridType = GetType(ZalmenexDataGridViewTextBoxColumn).ToString Then
            Dim gridTextColumn As ZalmenexDataGridViewTextBoxColumn = DirectCast(gridColumn, ZalmenexDataGridViewTextBoxColumn)
            If gridTextColumn.MaxLength > 0 Then
                result = inputData.Length <= gridTextColumn.MaxLength
            End If
            If gridTextColumn.MinLength > 0 And result = True Then
                result = inputData.Length >= gridTextColumn.MinLength
            End If

        ElseIf gridType = GetType(ZalmenexDataGridViewDateTextBoxColumn).ToString Then
            Dim gridDateColumn As ZalmenexDataGridViewDateTextBoxColumn = DirectCast(gridColumn, ZalmenexDataGridViewDateTextBoxColumn)
            Dim dt As DateTime
            Dim cultureInfo As CultureInfo = CultureInfo.CurrentCulture
            result = DateTime.TryParse(inputData, cultureInfo, DateTimeStyles.None, dt)
            ' The "/" in the format is replaced by the current culture's date separator.
            inputData = dt.ToString("yyyy/MM/dd")

        ElseIf gridType = GetType(ZalmenexDataGridViewDecimalTextBoxColumn).ToString Then
            Dim gridDecimalColumn As ZalmenexDataGridViewDecimalTextBoxColumn = DirectCast(gridColumn, ZalmenexDataGridViewDecimalTextBoxColumn)
            Dim arrNum() As String = inputData.Split(CChar("."))
            Dim num As Double
            Dim exact As Decimal
            ' Example: "1.2.3" splits into 3 parts and fails before parsing. The split uses a
            ' literal '.' whatever the culture.
            If arrNum.Length = 1 Or arrNum.Length = 2 Then
                result = True
            Else
                result = False
            End If
            If result = True Then
                Dim cultureInfo As CultureInfo = CultureInfo.CurrentCulture
                result = Double.TryParse(inputData, NumberStyles.Any, cultureInfo, num)
                ' Double supplies the sign test below. The stored text comes from Decimal when it
                ' fits, e.g. "12.3400" becomes "12.34", and falls back to the Double form
                ' otherwise.
                inputData = If(Decimal.TryParse(inputData, NumberStyles.Any, cultureInfo, exact), exact.ToString("0.############################"), CStr(num))
            End If

            ' 檢查 decimal 的 integer and decimal length
            arrNum = inputData.Split(CChar("."))
            ' Example: "0012.50" normalizes to "12.5", so the integer part has 2 digits and the
            ' fraction 1. A limit of zero disables its check.
            If result = True Then
                If gridDecimalColumn.IntegralMaxLength > 0 Then
                    result = arrNum(0).Length <= gridDecimalColumn.IntegralMaxLength
                End If
            End If
            If result = True Then
                If gridDecimalColumn.DecimallMaxLength > 0 And arrNum.Length = 2 Then
                    result = arrNum(1).Length <= gridDecimalColumn.DecimallMaxLength
                End If
            End If
            ' 檢查 decimal 值要不小於 0 
            If result = True Then
                ' Example: "-1.5" parses but is refused here.
                If num < 0 Then
                    result = False
                End If
            End If

        ElseIf gridType = GetType(ZalmenexDataGridViewMoneyTextBoxColumn).ToString Then
            Dim gridMoneyColumn As ZalmenexDataGridViewMoneyTextBoxColumn = DirectCast(gridColumn, ZalmenexDataGridViewMoneyTextBoxColumn)

            If result = True Then
                Dim num As Long
                Dim cultureInfo As CultureInfo = CultureInfo.CurrentCulture
                ' Money values must be whole numbers within Long range. NumberStyles.Any accepts
                ' currency symbols and group separators, so under en-US "$1,200" becomes "1200"
                ' before the length check.
                result = Long.TryParse(inputData, NumberStyles.Any, cultureInfo, num)
                inputData = CStr(num)
            End If

            If result = True Then
                If gridMoneyColumn.MaxLength > 0 Then
                    ' The length counts the normalized text, including any minus sign.
                    result = inputData.Length <= gridMoneyColumn.MaxLength
                End If
            End If
        End If

        Return result
    End Function

    ''' <summary>
    ''' OthersErr covers both row overruns and unexpected exceptions.
    ''' </summary>
    Public Enum PasteResult
        OK = 0
        NoData = 10
        FormatErr = 20
        PasteDataErr = 30
        DataDuplicateErr = 40
        OthersErr = 99
    End Enum

End Class
End Namespace
