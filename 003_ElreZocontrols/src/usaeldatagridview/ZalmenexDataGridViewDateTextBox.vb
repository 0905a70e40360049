' Lets a DataGridView cell be edited through a ZalmenexTextBox set up for date text of at most ten
' characters. The grid hosts it through IDataGridViewEditingControl: the formatted value is the
' raw Text, and each text change marks the current cell dirty so the grid commits it. OnEnter
' keeps the text so Escape can restore it, and Up/Down step the year, month or day under the
' caret. Shift+Enter is flagged in OnPreviewKeyDown before the grid asks
' EditingControlWantsInputKey, which clears the flag.
Imports System.Text.RegularExpressions
Imports System.Windows.Forms
Imports ElreZo.controls.src.usaeltextbox
Namespace src.usaeldatagridview
Public Class ZalmenexDataGridViewDateTextBox
    Inherits ZalmenexTextBox
    Implements IDataGridViewEditingControl

#Region "プロパティ"
    Private rowIndexNum As Integer                      'インデックス番号
    Private dataGridViewControl As DataGridView         'データグリッドビュー
    ''' <summary>
    ''' Set on every text change and reported to the grid, which can clear it through the
    ''' EditingControlValueChanged setter.
    ''' </summary>
    Private valueIsChanged As Boolean = False           '変更前後一致
    Private _WorkText As String                    '操作前の値
    ''' <summary>
    ''' Set by OnPreviewKeyDown for Shift+Enter and cleared when EditingControlWantsInputKey sees
    ''' that Enter.
    ''' </summary>
    Private isShift As Boolean                          'Shiftキー判定
#End Region

    Public Sub New()
        AllowInputCharacter = New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        CustomAllowInputCharacter = New Char() {"/"c}
        ExMask = IZalmenexTextBox.ExMaskType.None
        ImeMode = System.Windows.Forms.ImeMode.Disable
        IsAllowInputSpace = False
        IsAutoConvert = True
        IsCustomAllowInputCharacter = True
        IsRequired = False
        ' Ten characters hold exactly the yyyy/MM/dd form that UpDownKeyEvent writes.
        MaxLength = 10
        MinLength = 0
        OnErrorFocusLeave = True
    End Sub

#Region "T/A周りのお約束プロパティ"

    ''' <summary>
    ''' Takes font and colors from the cell style, drops the border so the control blends into the
    ''' cell, and maps the alignment to its horizontal part only.
    ''' </summary>
    Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
        Font = dataGridViewCellStyle.Font
        ForeColor = dataGridViewCellStyle.ForeColor
        BackColor = dataGridViewCellStyle.BackColor
        BorderStyle = BorderStyle.None
        'セル内文字寄せ
        Select Case dataGridViewCellStyle.Alignment
            Case DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.BottomCenter
                TextAlign = HorizontalAlignment.Center
            Case DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.BottomRight
                TextAlign = HorizontalAlignment.Right
            Case Else
                TextAlign = HorizontalAlignment.Left
        End Select
    End Sub

    Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
        Get
            Return dataGridViewControl
        End Get
        Set(ByVal value As DataGridView)
            dataGridViewControl = value
        End Set
    End Property

    Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
        Get
            Return Text
        End Get
        Set(ByVal value As Object)
            Text = CStr(value)
        End Set
    End Property

    Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
        Get
            Return rowIndexNum
        End Get
        Set(ByVal value As Integer)
            rowIndexNum = value
        End Set
    End Property

    Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
        Get
            Return valueIsChanged
        End Get
        Set(ByVal value As Boolean)
            valueIsChanged = value
        End Set
    End Property

    ''' <summary>
    ''' Modifier bits are masked off, so the listed keys stay with the control with or without Shift
    ''' or Ctrl, letting arrows move the caret and Up/Down reach OnKeyDown; any other key goes to
    ''' the control only when the grid does not claim it.
    ''' </summary>
    Public Function EditingControlWantsInputKey(ByVal keyData As Keys, ByVal dataGridViewWantsInputKey As Boolean) As Boolean Implements IDataGridViewEditingControl.EditingControlWantsInputKey
        ' Clears the Shift+Enter flag so it applies to one keystroke only.
        If isShift And (keyData And Keys.KeyCode) = System.Windows.Forms.Keys.Enter Then
            isShift = False
            Return True
        End If
        Select Case keyData And Keys.KeyCode
            Case _
                Keys.Enter, Keys.Left, Keys.Right,
                Keys.Up, Keys.Down, Keys.PageDown, Keys.PageUp,
                Keys.End, Keys.Home,
                Keys.Delete
                Return True
            Case Else
                Return Not dataGridViewWantsInputKey
        End Select
    End Function

    Public ReadOnly Property EditingPanelCursor() As Cursor Implements IDataGridViewEditingControl.EditingPanelCursor
        Get
            Return MyBase.Cursor
        End Get
    End Property

    Public Function GetEditingControlFormattedValue(ByVal context As DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
        Return Text
    End Function

    ''' <summary>
    ''' Either selects all text or places the caret after the last character.
    ''' </summary>
    Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
        If selectAll Then
            Me.SelectAll()
        Else
            SelectionStart = TextLength
        End If
    End Sub

    Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
        Get
            Return False
        End Get
    End Property
#End Region

#Region "操作系(開放)"
    ''' <summary>
    ''' フォーカス取得時に保持
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        ' Taken after the base handler runs; Escape in OnKeyDown writes this back, discarding the
        ' edits made since focus arrived.
        _WorkText = Text
    End Sub

    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>
    ''' Shift+Returnは適正に判定されず
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnPreviewKeyDown(e As PreviewKeyDownEventArgs)
        ' Marks Shift+Enter as an input key so the control receives it, and records it for
        ' EditingControlWantsInputKey.
        If e.Shift And e.KeyCode = Keys.Enter Then
            e.IsInputKey = True
            isShift = True
        End If
        MyBase.OnPreviewKeyDown(e)
    End Sub

    ''' <summary>
    ''' キー入力時に実行
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        Select Case e.KeyCode
            Case Keys.Escape
                Text = _WorkText            'ESC押下時は編集を破棄する
            Case Keys.Up, Keys.Down
                UpDownKeyEvent(e.KeyCode)   '上下の場合はインクリメントデクリメントする
                e.Handled = True            '親のイベントへ渡さない


        End Select
    End Sub

    ''' <summary>
    ''' テキストが変わった時に起動
    ''' </summary>
    ''' <param name="e"></param>
    Protected Overrides Sub OnTextChanged(e As EventArgs)
        valueIsChanged = True  '値は変わった
        ' EditingControlDataGridView is used without a check, so the text is expected to change
        ' only while the grid hosts the control.
        EditingControlDataGridView.NotifyCurrentCellDirty(True)
        MyBase.OnTextChanged(e)
    End Sub

    Protected Overrides Sub OnValidating(e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)
    End Sub
#End Region

#Region "操作系(隠蔽)"


#End Region

#Region "操作系メソッド"

    Private Sub UpDownKeyEvent(pressKey As Keys)
        ' Stepping needs text containing four digits, slash, two digits, slash, two digits that
        ' also parses as a date; the pattern is unanchored, so that shape may sit anywhere in the
        ' text.
        Dim isDate As Boolean = Regex.IsMatch(Text, "\d{4}/\d{2}/\d{2}")
        Dim cpyText = Text
        Dim cnvDate As New DateTime
        If isDate And DateTime.TryParse(cpyText, cnvDate) Then
            Dim incValue As Integer
            If pressKey = Keys.Up Then
                incValue = 1
            Else
                incValue = -1
            End If
            Dim cursorPosition As Integer
            ' When all text is selected the caret is treated as at the end, so the day is stepped.
            If SelectionLength = Text.Length Then
                cursorPosition = SelectionLength
            Else
                cursorPosition = SelectionStart
            End If
            Dim workDate As DateTime = DateTime.Parse(Text)
            Try
                ' Positions 0 to 4 cover the year digits, 5 to 7 the month and 8 onward the day;
                ' with the caret at 6, as in yyyy/M|M, the month steps.
                If cursorPosition <= 4 Then
                    workDate = workDate.AddYears(incValue)
                ElseIf cursorPosition >= 8 Then
                    workDate = workDate.AddDays(incValue)
                Else
                    ' AddMonths keeps the day where it can and clamps it otherwise, so day 31 plus
                    ' one month becomes the last day of the next month.
                    workDate = workDate.AddMonths(incValue)
                End If
            Catch ex As ArgumentOutOfRangeException
                ' Stepping past year 1 or 9999 leaves the date as it is.
                Return
            End Try
            ' Quoted slashes keep a literal slash in any culture; setting Text moves the caret, so
            ' it is put back to stay on the same field for repeated presses.
            Text = workDate.ToString("yyyy'/'MM'/'dd")
            SelectionStart = cursorPosition
        ElseIf Text.Length = 0 Then
            ' Up or Down in an empty cell fills in today's date, selected so that typing replaces
            ' it.
            Text = Date.Today.ToString("yyyy'/'MM'/'dd")
            SelectAll()
        End If


    End Sub
#End Region

End Class
End Namespace
