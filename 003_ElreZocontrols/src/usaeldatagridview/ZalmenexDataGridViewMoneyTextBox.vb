' Hosts the text box inside a DataGridView money cell as its editing control. The grid assigns the
' owning grid and row index. ApplyCellStyleToEditingControl copies font, colors, alignment and the
' current cell's MaxLength. PrepareEditingControlForEdit then places the selection or the caret.
' Every text change flags the value as changed and marks the current cell dirty so the grid can
' commit it. The committed value is the raw Text. Shift+Enter is recorded in OnPreviewKeyDown and
' claimed in EditingControlWantsInputKey, so the key stays with the box.
Imports System.Windows.Forms
Imports System.Drawing
Imports System.ComponentModel

Namespace src.usaeldatagridview
    Public Class ZalmenexDataGridViewMoneyTextBox
        Inherits ZalmenexTextBox
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' Holds the row the grid says is being edited; nothing in this class uses it further.
        ''' </summary>
        Private rowIndexNum As Integer
        Private dataGridViewControl As DataGridView
        ''' <summary>
        ''' Set by OnTextChanged; the grid reads and resets it through EditingControlValueChanged.
        ''' </summary>
        Private valueIsChanged As Boolean = False
        ''' <summary>
        ''' Links OnPreviewKeyDown to the following EditingControlWantsInputKey call for the same
        ''' Shift+Enter.
        ''' </summary>
        Private isShift As Boolean

        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As _
            DataGridViewCellStyle) _
            Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl
            ' Set the basic DataGridViewTextBoxEditingControl properties.
            Me.Font = dataGridViewCellStyle.Font
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor
            Me.BorderStyle = BorderStyle.None
            ' Only the horizontal part of the cell alignment survives; for example BottomCenter
            ' becomes Center, and any left or unset alignment becomes Left.
            Select Case dataGridViewCellStyle.Alignment
                Case DataGridViewContentAlignment.MiddleCenter, DataGridViewContentAlignment.TopCenter, DataGridViewContentAlignment.BottomCenter
                    Me.TextAlign = HorizontalAlignment.Center
                Case DataGridViewContentAlignment.MiddleRight, DataGridViewContentAlignment.TopRight, DataGridViewContentAlignment.BottomRight
                    Me.TextAlign = HorizontalAlignment.Right
                Case Else
                    Me.TextAlign = HorizontalAlignment.Left
            End Select

            ' set max length
            Dim cel As ZalmenexDataGridViewMoneyTextBoxCell = EditingControlDataGridView.CurrentCell
            ' Typing is limited by the cell's MaxLength. The assignment above needs the current
            ' cell to be a ZalmenexDataGridViewMoneyTextBoxCell.
            If Not IsDBNull(cel) Then
                ' MaxLength limits typed characters, so the whole money text, sign included, must
                ' fit the cell's length.
                Me.MaxLength = cel.MaxLength
            End If
        End Sub

        Public Property EditingControlDataGridView() As DataGridView _
            Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return dataGridViewControl
            End Get
            Set(ByVal dataGridViewControl As DataGridView)
                Me.dataGridViewControl = dataGridViewControl
            End Set
        End Property

        Public Property EditingControlFormattedValue() As Object _
            Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                Return Me.Text
            End Get
            Set(ByVal value As Object)
                ' CStr of Nothing gives an empty string, so a null formatted value clears the box.
                Me.Text = CStr(value)
            End Set
        End Property
        Public Property EditingControlRowIndex() As Integer _
            Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return rowIndexNum
            End Get
            Set(ByVal value As Integer)
                rowIndexNum = value
            End Set
        End Property

        Public Property EditingControlValueChanged() As Boolean _
            Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return valueIsChanged
            End Get
            Set(ByVal value As Boolean)
                valueIsChanged = value
            End Set
        End Property


        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, _
            ByVal dataGridViewWantsInputKey As Boolean) As Boolean  _
            Implements IDataGridViewEditingControl.EditingControlWantsInputKey

            ' Only the bare key is compared, because Keys.KeyCode strips the modifier bits;
            ' claiming the key clears the flag for the next press.
            If isShift And (keyData And Keys.KeyCode) = Keys.Enter Then
                isShift = False
                Return True
            Else
                ' data key return
                Select Case keyData And Keys.KeyCode
                    Case _
                        Keys.Enter, _
                        Keys.PageUp, Keys.PageDown, Keys.End, Keys.Home, _
                        Keys.Up, Keys.Down, Keys.Right, Keys.Left, _
                        Keys.Delete
                        Return True
                    Case Else
                        Return Not dataGridViewWantsInputKey
                End Select
            End If

        End Function

        Public ReadOnly Property EditingPanelCursor() As Cursor _
            Implements IDataGridViewEditingControl.EditingPanelCursor
            Get
                Return MyBase.Cursor
            End Get
        End Property

        Public Function GetEditingControlFormattedValue(ByVal context As _
             DataGridViewDataErrorContexts) As Object _
            Implements IDataGridViewEditingControl.GetEditingControlFormattedValue
            ' The raw text is returned for every context; any parsing is left to the cell.
            Return Me.Text
        End Function
        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) _
            Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            If selectAll Then
                ' selectAll True lets typing overwrite the old amount; otherwise the caret goes
                ' after the last character.
                Me.SelectAll()
            Else
                ' Place the caret at the end of the text.
                Me.SelectionStart = Me.TextLength
            End If
        End Sub

        Public ReadOnly Property RepositionEditingControlOnValueChange() _
            As Boolean Implements _
            IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                ' The box stays where it is when its text changes.
                Return False
            End Get
        End Property

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
        End Sub

        Protected Overrides Sub OnPreviewKeyDown(ByVal e As PreviewKeyDownEventArgs)
            ' 如果 Complate 不顯示, 按下 Enter 後此方法可以作用, 觸發時機在 ProcessDialogKey 之前
            If e.Shift And e.KeyCode = Keys.Enter Then
                ' Treating the key as input keeps it out of dialog-key processing, which runs
                ' later.
                e.IsInputKey = True
                isShift = True
            End If
            MyBase.OnPreviewKeyDown(e)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
        End Sub

        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            ' Runs for every change, including the initial load, and depends on
            ' EditingControlDataGridView having been set by the grid first.
            valueIsChanged = True
            EditingControlDataGridView.NotifyCurrentCellDirty(True)
            MyBase.OnTextChanged(e)
        End Sub

        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            MyBase.OnValidating(e)
        End Sub

    End Class

End Namespace
