Imports ElreZo.controls
Imports ElreZo.controls.src.usaeldatagridview
Imports InputCharacter = ElreZo.controls.src.usaeltextbox.IZalmenexTextBox.InputCharacter
Imports GridUI = ElreZo.controls.ZalmenexDataGridView.ZalmenexDataGridViewUI
Imports PasteResult = ElreZo.controls.src.usaeldatagridview.ZalmenexDataGridViewPaste.PasteResult

''' <summary>The themed grid and its menu, grid paste, and the grid columns.</summary>
Public Class GridTests
    Inherits UiTest

    ''' <summary>A shown grid with one text column holding b, a, c.</summary>
    Private Function NamesGrid(Optional ui As GridUI = GridUI.Normal, Optional sortMode As DataGridViewColumnSortMode = DataGridViewColumnSortMode.Automatic) As ZalmenexDataGridView
        ' AllowUserToAddRows is off, so Rows holds only the three names and Names returns exactly
        ' three entries, with no new-row placeholder at the end.
        Dim grid As New ZalmenexDataGridView With {.GridUI = ui, .Size = New Size(300, 150), .AllowUserToAddRows = False}
        grid.Columns.Add("Name", "Name")
        ' The sort mode is set before any rows are added; the Zalmenex theme test expects the grid
        ' itself to turn Automatic into Programmatic once it has painted.
        grid.Columns(0).SortMode = sortMode
        ' The rows are added in an unsorted order, so a header click visibly changes it: ascending
        ' gives a, b, c and descending gives c, b, a.
        For Each name In {"b", "a", "c"}
            grid.Rows.Add(name)
        Next
        ' The grid is returned already shown, because the theme checks in the tests below expect
        ' the theme to be applied on first paint.
        Return Shown(grid)
    End Function

    Private Shared Function Names(grid As DataGridView) As String()
        ' Reads column 0 of every row in its current display order, so after a sort the array
        ' follows the new order.
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

    ''' <summary>
    ''' Mono raises CellMouseClick for data cells only (its OnCellMouseClick fails on the -1 index of
    ''' a header), so clicks go straight to the grid's handler.
    ''' </summary>
    Private Shared Sub Click(grid As DataGridView, column As Integer, row As Integer, Optional button As MouseButtons = MouseButtons.Left)
        ' A row of -1 targets a column header and a column of -1 targets a row header; (-1, -1) is
        ' the corner. The button inside the MouseEventArgs lets the same helper make right clicks
        ' for the menu tests.
        Run(grid, "ZalmenexDataGridView_CellMouseClick", grid, New DataGridViewCellMouseEventArgs(column, row, 1, 1, New MouseEventArgs(button, 1, 1, 1, 0)))
    End Sub

    Private Shared Function MenuItem(grid As ZalmenexDataGridView, name As String) As ToolStripItem
        ' DirectCast throws InvalidCastException if the named member is not a ToolStripItem.
        Return DirectCast(Member(grid, name), ToolStripItem)
    End Function

    <Fact>
    Public Sub GridAppliesThemeOnFirstPaintAndSortsByHeaderClick()
        Dim grid = NamesGrid(GridUI.Zalmenex)
        Assert.Equal(Color.FromArgb(20, 20, 20), grid.BackgroundColor)
        Assert.Equal(Color.FromArgb(30, 30, 50), grid.AlternatingRowsDefaultCellStyle.BackColor)
        Assert.Equal(DataGridViewColumnSortMode.Programmatic, grid.Columns(0).SortMode)
        ' The single column is stretched so that the row header and the column together fill the
        ' client width, with up to 2 pixels left over.
        Assert.InRange(grid.RowHeadersWidth + grid.Columns(0).Width, grid.ClientSize.Width - 2, grid.ClientSize.Width)
        ' The first header click sorts ascending and the second reverses it. The column is
        ' Programmatic, so the order can change only because the grid's handler sorts it.
        Click(grid, 0, -1)
        Assert.Equal({"a", "b", "c"}, Names(grid))
        Click(grid, 0, -1)
        Assert.Equal({"c", "b", "a"}, Names(grid))
    End Sub

    <Theory>
    <InlineData(GridUI.Chintai, &HFF191970, DataGridViewAutoSizeColumnsMode.AllCells)>
    <InlineData(GridUI.InfiniBBW, &HFF191970, DataGridViewAutoSizeColumnsMode.None)>
    <InlineData(GridUI.LorsarixR, &HFF001B2F, DataGridViewAutoSizeColumnsMode.None)>
    Public Sub GridThemeSetsBackgroundAndColumnSizing(ui As GridUI, background As Integer, sizing As DataGridViewAutoSizeColumnsMode)
        Dim grid = NamesGrid(ui)
        ' ToArgb returns a signed Integer, and the hex literals in InlineData are Integers too, so
        ' both compare directly even when the alpha byte makes them negative.
        Assert.Equal(background, grid.BackgroundColor.ToArgb())
        ' Only Chintai sizes its columns to all cells; the other two themes leave column sizing
        ' off.
        Assert.Equal(sizing, grid.AutoSizeColumnsMode)
    End Sub

    <Fact>
    Public Sub GridDrawsRowNumbersAndGradientHeader()
        Dim grid = NamesGrid(GridUI.Zalmenex)
        ' Two captures of the same grid are taken, one before and one after row numbers are turned
        ' on, so any pixel that differs in the row header can only come from a drawn number.
        Dim plain As New Bitmap(grid.Width, grid.Height), numbered As New Bitmap(grid.Width, grid.Height)
        grid.DrawToBitmap(plain, grid.ClientRectangle)
        grid.IsDisplayRowIndexNo = True
        grid.DrawToBitmap(numbered, grid.ClientRectangle)
        Dim header = grid.GetCellDisplayRectangle(0, -1, False)
        ' The gradient starts at (100, 200, 230); the theme's flat header colour is (20, 20, 20).
        Assert.InRange(plain.GetPixel(header.X + 5, header.Y + 1).B, 200, 255)
        Dim row = grid.GetRowDisplayRectangle(0, False)
        ' This samples the middle scan line of the first row across the row-header width. The
        ' assertion passes when at least one pixel differs between the two bitmaps.
        Assert.Contains(Enumerable.Range(0, grid.RowHeadersWidth), Function(x) plain.GetPixel(x, row.Y + row.Height \ 2) <> numbered.GetPixel(x, row.Y + row.Height \ 2))
    End Sub

    <Theory>
    <InlineData(DataGridViewColumnSortMode.NotSortable, "")>
    <InlineData(DataGridViewColumnSortMode.Automatic, "bad")>
    Public Sub GridDoesNotSortUnsortableColumnOrRowsWithErrors(sortMode As DataGridViewColumnSortMode, errorText As String)
        Dim grid = NamesGrid(sortMode:=sortMode)
        ' In the NotSortable case the error text is empty, so only the sort mode stops the sort.
        ' In the Automatic case the error on row 2 alone must stop it.
        grid.Rows(2).ErrorText = errorText
        Click(grid, 0, -1)
        ' The insertion order is unchanged, which shows the header click was ignored.
        Assert.Equal({"b", "a", "c"}, Names(grid))
    End Sub

    <Theory>
    <InlineData(-1, -1, 3, True)>
    <InlineData(-1, 1, 1, True)>
    <InlineData(0, 1, 1, False)>
    Public Sub GridMenuOffersDeleteOnlyForRows(column As Integer, row As Integer, selectedCells As Integer, deleteShown As Boolean)
        Dim grid = NamesGrid()
        ' Right clicking the corner selects all three cells; right clicking the row header of row
        ' 1 selects its one cell; right clicking the data cell (0, 1) selects one cell and offers
        ' no Delete.
        Click(grid, column, row, MouseButtons.Right)
        Assert.Equal(selectedCells, grid.SelectedCells.Count)
        ' Math.Max maps the corner's row of -1 to row 0, and that cell is selected in every case.
        Assert.True(grid(0, Math.Max(row, 0)).Selected)
        Assert.Equal(deleteShown, MenuItem(grid, "ctxMenuDelete").Available)
        ' The menu opened by the right click is closed, so it does not stay open into the next
        ' test.
        DirectCast(Member(grid, "ctxMenu"), ContextMenuStrip).Close()
    End Sub

    <Theory>
    <InlineData(False, "x", True, True)>
    <InlineData(False, " ", True, False)>
    <InlineData(True, "x", False, False)>
    Public Sub GridMenuPasteFollowsClipboardAndReadOnly(isReadOnly As Boolean, clip As String, pasteShown As Boolean, pasteEnabled As Boolean)
        Dim grid = NamesGrid()
        grid.ReadOnly = isReadOnly
        ' A clipboard holding only a space still shows Paste but disables it. A read-only grid
        ' hides Paste whatever the clipboard holds.
        Clipboard.SetText(clip)
        Click(grid, 0, 0, MouseButtons.Right)
        Assert.Equal(pasteShown, MenuItem(grid, "ctxMenuPaste").Available)
        Assert.Equal(pasteEnabled, MenuItem(grid, "ctxMenuPaste").Enabled)
        DirectCast(Member(grid, "ctxMenu"), ContextMenuStrip).Close()
    End Sub

    <Fact>
    Public Sub GridMenuCopiesAndDeletesSelection()
        Dim grid = NamesGrid()
        ' Making row 1's cell current also selects it, so Copy puts that cell's text "a" on the
        ' clipboard.
        grid.CurrentCell = grid(0, 1)
        MenuItem(grid, "ctxMenuCopy").PerformClick()
        Assert.Equal("a", Clipboard.GetText())
        ' Rows 0 and 2 are selected as whole rows while row 1 keeps its selected cell. Delete
        ' removes b and c and keeps a.
        grid.Rows(0).Selected = True
        grid.Rows(2).Selected = True
        MenuItem(grid, "ctxMenuDelete").PerformClick()
        Assert.Equal({"a"}, Names(grid))
    End Sub

    ''' <summary>
    ''' A grid with one column of each kind, on data properties C0 to C4: text (digits, 2 to 3 characters, checked),
    ''' date (year moved back), money (4 digits), decimal (3 and 2 digits) and button.
    ''' </summary>
    Private Shared Function KindsGrid() As ZalmenexDataGridView
        ' AutoGenerateColumns is off, so binding the grid through Bind adds no columns beyond
        ' these five.
        Dim grid As New ZalmenexDataGridView With {.AutoGenerateColumns = False, .AllowUserToAddRows = False}
        grid.Columns.AddRange(
            New ZalmenexDataGridViewTextBoxColumn With {.AllowInputCharacter = {InputCharacter.Numeric}, .MinLength = 2, .MaxLength = 3, .IsValidateCheck = True},
            New ZalmenexDataGridViewDateTextBoxColumn With {.ComplementYear = src.common.ConvertToDateFormat.ComplementYear.Backward},
            New ZalmenexDataGridViewMoneyTextBoxColumn With {.MaxLength = 4},
            New ZalmenexDataGridViewDecimalTextBoxColumn With {.IntegralMaxLength = 3, .DecimallMaxLength = 2},
            New ZalmenexDataGridViewButtonColumn)
        For i = 0 To 4
            ' The data property names C0 to C4 match the table columns that
            ' GridPasteChecksTextByColumnKind creates, so each column binds to its own field.
            grid.Columns(i).DataPropertyName = "C" & i
        Next
        Return grid
    End Function

    ''' <summary>The grid of column kinds, shown, with one row of the given values.</summary>
    Private Function KindsRow(ParamArray values As Object()) As ZalmenexDataGridView
        Dim grid = Shown(KindsGrid())
        ' KindsRow() with no values still adds one row, and that row is what Parsed and Editor
        ' work on.
        grid.Rows.Add(values)
        Return grid
    End Function

    ''' <summary>Binds the grid to a table T of the given columns, holding the given rows.</summary>
    Private Shared Function Bind(grid As DataGridView, columns As DataColumn(), ParamArray rows As Object()()) As DataTable
        ' The table is placed in a DataSet so the BindingSource can bind to it through the data
        ' member name "T".
        Dim data As New DataSet
        Dim table = data.Tables.Add("T")
        table.Columns.AddRange(columns)
        For Each row In rows
            table.Rows.Add(row)
        Next
        grid.DataSource = New BindingSource(data, "T")
        ' The table is returned so tests can read what a paste stored without going through the
        ' grid's formatting.
        Return table
    End Function

    ''' <summary>A shown grid of names (unique, at most 5 characters) and quantities: a 1, b 2.</summary>
    Private Function NamesAndQuantities() As ZalmenexDataGridView
        Dim grid As New ZalmenexDataGridView With {.AutoGenerateColumns = False, .AllowUserToAddRows = False}
        grid.Columns.Add(New ZalmenexDataGridViewTextBoxColumn With {.DataPropertyName = "Name"})
        grid.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = "Qty"})
        ' The paste error cases depend on these constraints: a name longer than 5 characters or a
        ' repeated name is rejected, and Qty must parse as an Integer.
        Bind(grid, {New DataColumn("Name") With {.MaxLength = 5, .Unique = True}, New DataColumn("Qty", GetType(Integer))}, {"a", 1}, {"b", 2})
        Return Shown(grid)
    End Function

    Private Shared Sub PasteKeys(grid As DataGridView, clip As String)
        Clipboard.SetText(clip)
        ' Ctrl+V reaches the grid through its OnKeyDown, the same path a real paste key takes.
        Run(grid, "OnKeyDown", New KeyEventArgs(Keys.Control Or Keys.V))
    End Sub

    <Fact>
    Public Sub GridPastesClipboardRowsIntoBoundDataSet()
        Dim grid = NamesAndQuantities()
        Dim result As ZalmenexDataGridViewPasteEventArgs = Nothing
        ' The handler keeps the event args, so the result code and counts can be checked after
        ' PasteKeys returns.
        AddHandler grid.PasteEnd, Sub(sender, e) result = DirectCast(e, ZalmenexDataGridViewPasteEventArgs)
        ' With row 1 selected, the first line "x 5" overwrites b 2 and "y 1,200" becomes a new row
        ' with the thousands separator dropped. That gives SelectedRowIndex 1 and ChangeRowsCount
        ' 2. The trailing CRLF adds no third row.
        grid.Rows(1).Selected = True
        PasteKeys(grid, "x" & vbTab & "5" & vbCrLf & "y" & vbTab & "1,200" & vbCrLf)
        Assert.Equal(PasteResult.OK, result.ResultCode)
        Assert.Equal(1, result.SelectedRowIndex)
        Assert.Equal(2, result.ChangeRowsCount)
        ' Mono's BindingSource.AddNew leaves Position where it was, so the added row is still a
        ' pending new row of the binding source here and not yet in the DataTable.
        Assert.Equal({"a 1", "x 5", "y 1200"}, DirectCast(grid.DataSource, BindingSource).Cast(Of DataRowView).Select(Function(r) r(0) & " " & r(1)))
    End Sub

    <Theory>
    <InlineData("q" & vbTab & "7", "PasteEnd OK")>
    <InlineData("q" & vbTab & "7" & vbTab & "9", "PasteError FormatErr")>
    <InlineData("toolong", "PasteError PasteDataErr")>
    <InlineData(vbTab & "x", "PasteError PasteDataErr")>
    <InlineData("q" & vbTab & "99999999999", "PasteError PasteDataErr")>
    <InlineData("b", "PasteError DataDuplicateErr")>
    <InlineData("p" & vbCr & "q" & vbCr & "r", "PasteError OthersErr")>
    Public Sub GridPasteIntoCellsReportsResultCode(clip As String, expected As String)
        Dim grid = NamesAndQuantities()
        Dim seen = ""
        ' Both events pass the result code as the sender, so its ToString gives the code name. If
        ' several events fire, the last assignment to seen wins.
        AddHandler grid.PasteEnd, Sub(sender, e) seen = "PasteEnd " & sender.ToString()
        AddHandler grid.PasteError, Sub(sender, e) seen = "PasteError " & sender.ToString()
        grid.CurrentCell = grid(0, 0)
        ' FormatErr comes from 3 fields for 2 columns. PasteDataErr comes from a 7-character name,
        ' an empty name, or an 11-digit quantity that overflows Integer. DataDuplicateErr comes
        ' from "b", which row 1 already holds. OthersErr comes from three lines separated by CR
        ' only.
        PasteKeys(grid, clip)
        Assert.Equal(expected, seen)
    End Sub

    <Theory>
    <InlineData(0, "1", "")>
    <InlineData(1, "3/5/2024", "2024/03/05")>
    <InlineData(1, "x", "")>
    <InlineData(2, "1,200", "1200")>
    <InlineData(2, "12.5", "")>
    <InlineData(2, "12345", "")>
    <InlineData(3, "012.50", "12.5")>
    <InlineData(3, "1.2.3", "")>
    <InlineData(3, "-1", "")>
    Public Sub GridPasteChecksTextByColumnKind(column As Integer, clip As String, stored As String)
        Dim grid = KindsGrid()
        ' All five table columns are untyped and start as "", so an empty result means the paste
        ' was refused. For example, "1" is shorter than MinLength 2, "12.5" has a point in the
        ' money column, "12345" is over its 4 digits, and "-1" is not accepted by the decimal
        ' column.
        Dim table = Bind(grid, Enumerable.Range(0, 5).Select(Function(i) New DataColumn("C" & i)).ToArray(), {"", "", "", "", ""})
        Shown(grid).CurrentCell = grid(column, 0)
        PasteKeys(grid, clip)
        Assert.Equal(stored, table.Rows(0)(column))
    End Sub

    <Fact>
    Public Sub GridColumnsShowTheirCells()
        Dim grid = KindsRow("12", "2024/03/15", "1234", "1.5", "Go")
        Dim cells = grid.Rows(0).Cells.Cast(Of DataGridViewCell)
        ' Only the money column reformats its value for display (1234 becomes $1,234.00); the
        ' other columns show their stored text as is.
        Assert.Equal({"12", "2024/03/15", "$1,234.00", "1.5", "Go"}, cells.Select(Function(c) CStr(c.FormattedValue)))
        ' The button column has no editing control, so its EditType is Nothing.
        Assert.Equal({GetType(ZalmenexDataGridViewTextBox), GetType(ZalmenexDataGridViewDateTextBox), GetType(ZalmenexDataGridViewMoneyTextBox),
                      GetType(ZalmenexDataGridViewDecimalTextBox), Nothing}, cells.Select(Function(c) c.EditType))
        Assert.IsType(Of ZalmenexDataGridViewButtonCell)(grid(4, 0))
        Assert.Equal(DataGridViewContentAlignment.MiddleRight, grid(2, 0).InheritedStyle.Alignment)
    End Sub

    ''' <summary>What the cell in the column makes of typed text when the edit is committed.</summary>
    Private Function Parsed(column As Integer, typed As String) As Object
        Dim cell = KindsRow()(column, 0)
        ' Null converters are passed, so the cell's own ParseFormattedValue decides the committed
        ' value.
        Return cell.ParseFormattedValue(typed, cell.InheritedStyle, Nothing, Nothing)
    End Function

    <Theory>
    <InlineData(1, "240229", "2024/02/29")>
    <InlineData(3, "007.50", "7.5")>
    <InlineData(3, "12345678901234567890.5", "12345678901234567890.5")>
    <InlineData(3, "abc", "")>
    Public Sub GridCellsParseTypedText(column As Integer, typed As String, expected As String)
        ' "240229" is completed to the leap day 2024/02/29. Leading zeros are trimmed from
        ' "007.50". A 20-digit integral part comes back exactly, even though the column limits
        ' typing to 3 integral digits. Text that is not a number gives "".
        Assert.Equal(expected, Parsed(column, typed))
    End Sub

    <Fact>
    Public Sub DateColumnYearRuleReachesItsCells()
        ' Under the Backward rule, a month and day without a year go to last year, except on 31
        ' December itself, when "1231" is today and stays in this year.
        Dim lastYear = Date.Today.Year - If(Date.Today.ToString("MMdd") = "1231", 0, 1)
        Assert.Equal(lastYear & "/12/31", Parsed(1, "1231"))
    End Sub

    <Fact>
    Public Sub GridCellsStoreEmptyValues()
        ' The date column stores a default DateTime as "", and the money column shows nothing for
        ' 12.5, in line with pasting 12.5 there being refused.
        Dim grid = KindsRow("12", New DateTime, "12.5")
        Assert.Equal("", grid(1, 0).Value)
        Assert.Equal("", grid(2, 0).FormattedValue)
    End Sub

    <Fact>
    Public Sub TextCellMarksShortValueUntilLongEnough()
        Dim grid = KindsRow("1")
        ' "1" is one digit short of MinLength 2 and IsValidateCheck is on, so the cell is marked
        ' both by colour and by error text.
        Assert.Equal(Color.Pink, grid(0, 0).Style.BackColor)
        Assert.NotEmpty(grid(0, 0).ErrorText)
        grid(0, 0).Value = "2"
        ' "2" is still short; it is the empty value that clears both marks, so an empty cell is
        ' not held to MinLength.
        grid(0, 0).Value = ""
        Assert.Equal(Color.Empty, grid(0, 0).Style.BackColor)
        Assert.Empty(grid(0, 0).ErrorText)
        grid(0, 0).Value = Nothing
        ' Unlike the date cell, the text cell keeps Nothing as Nothing rather than storing "".
        Assert.Null(grid(0, 0).Value)
    End Sub

    ''' <summary>
    ''' Makes the current cell's editing control from its EditType as the grid does, hands it the grid
    ''' and the cell style, and shows it. (Mono's DataGridViewTextBoxCell.InitializeEditingControl swaps
    ''' in its own DataGridViewTextBoxEditingControl, so the grid's edit mode cannot be used.)
    ''' </summary>
    Private Function Editor(grid As DataGridView, column As Integer) As TextBox
        grid.CurrentCell = grid(column, 0)
        ' The type comes from the current cell's EditType, so each column kind yields its own
        ' Zalmenex editing control.
        Dim control = Activator.CreateInstance(grid.CurrentCell.EditType)
        DirectCast(control, IDataGridViewEditingControl).EditingControlDataGridView = grid
        ' Form comes from the UiTest base; the control is parented there so it can be shown and
        ' take typed keys.
        Form.Controls.Add(control)
        DirectCast(control, IDataGridViewEditingControl).ApplyCellStyleToEditingControl(grid.CurrentCell.InheritedStyle)
        Return control
    End Function

    <Theory>
    <InlineData(0, "a12345", "123")>
    <InlineData(2, "123456", "1234")>
    <InlineData(3, "12345.678", "123.67")>
    Public Sub EditingControlTakesItsCellsLimits(column As Integer, typed As String, expected As String)
        Dim grid = KindsRow()
        Dim box = Editor(grid, column)
        ' Each editor applies its column's limits. Column 0 drops "a" and stops at 3 digits. The
        ' money column stops at 4 digits. The decimal column keeps 3 integral and 2 fractional
        ' digits, so "12345.678" becomes "123.67".
        Type(box, typed)
        Assert.Equal(expected, box.Text)
        ' Typing must flag the edit as changed, or the grid would have nothing to commit.
        Assert.True(DirectCast(box, IDataGridViewEditingControl).EditingControlValueChanged)
    End Sub

    <Fact>
    Public Sub DateEditingControlStepsAndEscapeRestores()
        Dim grid = KindsRow()
        Dim box = Editor(grid, 1)
        box.Text = "2024/01/31"
        FocusOn(box)
        ' Caret 6 lies in the month part. Up moves 2024/01/31 to 2024/02/29, clamping the day to
        ' the end of the leap-year February, and Escape brings back the text held when focus
        ' arrived.
        Caret(box, 6)
        Assert.Equal({"2024/02/29", "2024/01/31"}, UpThenEscape(box))
        box.Text = "9999/12/31"
        Caret(box, 6)
        ' One month past 9999/12/31 is beyond the largest Date, so the text is left as it was.
        Press(box, Keys.Up)
        Assert.Equal("9999/12/31", box.Text)
    End Sub

    <Theory>
    <InlineData(Keys.Home, True, True)>
    <InlineData(Keys.A, True, False)>
    <InlineData(Keys.A, False, True)>
    Public Sub EditingControlsKeepNavigationKeys(key As Keys, gridWantsKey As Boolean, kept As Boolean)
        Dim grid = KindsRow()
        For column = 0 To 3
            ' Only columns 0 to 3 are checked, because the button column has no editor. True means
            ' the editor keeps the key: Home is kept even when the grid wants it, and A is kept
            ' only when the grid does not.
            Assert.Equal(kept, DirectCast(Editor(grid, column), IDataGridViewEditingControl).EditingControlWantsInputKey(key, gridWantsKey))
        Next
    End Sub
End Class
