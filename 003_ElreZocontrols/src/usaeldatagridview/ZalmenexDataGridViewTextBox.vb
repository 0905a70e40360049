' Adapts the input-restricting ZalmenexTextBox so it can serve as a DataGridView editing control,
' by implementing IDataGridViewEditingControl. When a grid cell is edited,
' ApplyCellStyleToEditingControl copies the cell style onto the text box. For a
' ZalmenexDataGridViewTextBoxCell it also copies that cell's TextBoxProperty input rules. Each
' text change marks the control as changed and tells the grid the current cell is dirty, so the
' grid later commits the text from GetEditingControlFormattedValue. OnPreviewKeyDown and
' EditingControlWantsInputKey share the isShift flag so that Shift+Enter is handled inside the
' control.
Imports System.ComponentModel
Imports ElreZo.controls.src.usaeltextbox

Namespace src.usaeldatagridview

    ''' <summary>
    ''' 入力制限をサポートしたテキストボックス（DataGridViewベース）
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewTextBox
        Inherits ZalmenexTextBox
        Implements IDataGridViewEditingControl

        ''' <summary>
        ''' 行インデックス番号
        ''' </summary>
        ''' <remarks></remarks>
        Private rowIndexNum As Integer

        ''' <summary>
        ''' DataGridViewコントロール
        ''' </summary>
        ''' <remarks></remarks>
        Private dataGridViewControl As DataGridView

        ''' <summary>
        ''' 値が変更されたか否かを示す
        ''' </summary>
        ''' <remarks></remarks>
        Private valueIsChanged As Boolean

        ''' <summary>
        ''' 入力値チェックを行うか
        ''' </summary>
        ''' <remarks></remarks>
        Private _IsValidateCheck As Boolean

        ''' <summary>
        ''' シフトキー押下中か否か
        ''' </summary>
        Private isShift As Boolean

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            valueIsChanged = False
            ' The base text box's own check is switched off here. The IsValidateCheck override
            ' below reads and writes the separate _IsValidateCheck, which starts True, so the two
            ' settings are held apart.
            MyBase.IsValidateCheck = False
            _IsValidateCheck = True
        End Sub

        ''' <summary>
        ''' 入力値チェックを行うか否か
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Property IsValidateCheck() As Boolean
            Get
                Return _IsValidateCheck
            End Get
            Set(ByVal Value As Boolean)
                _IsValidateCheck = Value
            End Set
        End Property

        ''' <summary>
        ''' EditingControlに対するCellStyleの設定
        ''' </summary>
        ''' <param name="dataGridViewCellStyle"></param>
        ''' <remarks></remarks>
        Public Sub ApplyCellStyleToEditingControl(ByVal dataGridViewCellStyle As  _
            DataGridViewCellStyle) Implements IDataGridViewEditingControl.ApplyCellStyleToEditingControl

            Dim prop As ZalmenexTextBoxProperty
            Dim dataGridViewCell As DataGridViewCell

            ' Font and colours follow the cell style so the editor matches the cell it covers, and
            ' the border is removed so it sits flush inside the cell.
            Me.Font = dataGridViewCellStyle.Font
            Me.ForeColor = dataGridViewCellStyle.ForeColor
            Me.BackColor = dataGridViewCellStyle.BackColor
            Me.BorderStyle = BorderStyle.None

            ' Only the horizontal part of the grid alignment is used: TopRight, MiddleRight and
            ' BottomRight all give Right, while NotSet and every Left value fall through to Left.
            Select Case dataGridViewCellStyle.Alignment

                Case DataGridViewContentAlignment.MiddleCenter, _
                    DataGridViewContentAlignment.TopCenter, _
                    DataGridViewContentAlignment.BottomCenter
                    Me.TextAlign = HorizontalAlignment.Center

                Case DataGridViewContentAlignment.MiddleRight, _
                    DataGridViewContentAlignment.TopRight, _
                    DataGridViewContentAlignment.BottomRight
                    Me.TextAlign = HorizontalAlignment.Right

                Case Else
                    Me.TextAlign = HorizontalAlignment.Left

            End Select

            ' EditingControlDataGridView must already be set by the grid, or this line throws
            ' NullReferenceException.
            dataGridViewCell = _
                DirectCast(EditingControlDataGridView.CurrentCell, DataGridViewCell)

            ' セルの場合のみ
            If Not TypeOf dataGridViewCell Is ZalmenexDataGridViewTextBoxCell Then Exit Sub

            ' The input rules come from the current cell's own TextBoxProperty; for any other cell
            ' type, the rules already on the control stay in place. IsValidateCheck is not among
            ' the copied settings, so the control's own flag is left as it is.
            prop = DirectCast(dataGridViewCell, ZalmenexDataGridViewTextBoxCell).TextBoxProperty

            MyBase.AllowInputCharacter = prop.AllowInputCharacter
            MyBase.CharacterCasing = prop.CharacterCasing
            MyBase.IsAllowInputSpace = prop.IsAllowInputSpace
            MyBase.IsAutoConvert = prop.IsAutoConvert
            MyBase.Mask = prop.Mask
            MyBase.ExMask = prop.ExMask
            MyBase.MaxLength = prop.MaxLength
            MyBase.MinLength = prop.MinLength
            MyBase.ImeMode = prop.ImeMode
            MyBase.OnErrorFocusLeave = prop.OnErrorFocusLeave

        End Sub

        ''' <summary>
        ''' 紐づいているDataGridView
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditingControlDataGridView() As DataGridView Implements IDataGridViewEditingControl.EditingControlDataGridView
            Get
                Return dataGridViewControl
            End Get
            Set(ByVal Value As DataGridView)
                dataGridViewControl = Value
            End Set
        End Property

        ''' <summary>
        ''' フォーマットされた値
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditingControlFormattedValue() As Object Implements IDataGridViewEditingControl.EditingControlFormattedValue
            Get
                ' The formatted value is the raw Text; the owning cell's ParseFormattedValue turns
                ' it into the stored value.
                Return Me.Text
            End Get
            Set(ByVal Value As Object)
                ' CType turns a non-String value into text, e.g. the number 5 becomes "5".
                ' Changing Text here raises OnTextChanged, which marks the cell dirty.
                Me.Text = CType(Value, String)
            End Set
        End Property

        ''' <summary>
        ''' 行インデックス番号
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditingControlRowIndex() As Integer Implements IDataGridViewEditingControl.EditingControlRowIndex
            Get
                Return rowIndexNum
            End Get
            Set(ByVal Value As Integer)
                rowIndexNum = Value
            End Set
        End Property

        ''' <summary>
        ''' 値が変更されたか否か
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property EditingControlValueChanged() As Boolean Implements IDataGridViewEditingControl.EditingControlValueChanged
            Get
                Return valueIsChanged
            End Get
            Set(ByVal Value As Boolean)
                valueIsChanged = Value
            End Set
        End Property

        ''' <summary>
        ''' 対象キーが入力するキーか否かを設定する
        ''' </summary>
        ''' <param name="keyData">対象のキー</param>
        ''' <param name="dataGridViewWantsInputKey">true の場合にキーの押下をコントロールに送信</param>
        ''' <returns>入力キーの場合は true、それ以外の場合は false</returns>
        ''' <remarks></remarks>
        Public Function EditingControlWantsInputKey(ByVal keyData As Keys, _
            ByVal dataGridViewWantsInputKey As Boolean) _
            As Boolean Implements _
            System.Windows.Forms.IDataGridViewEditingControl.EditingControlWantsInputKey

            ' isShift is set by OnPreviewKeyDown for Shift+Enter and is cleared here, so it covers
            ' that one key press only.
            If isShift _
                And ((keyData And Keys.KeyCode) = Keys.Return) Then

                Me.isShift = False
                Return True

            End If

            ' Masking with Keys.KeyCode drops the modifier bits, so Shift+Left or Ctrl+Home are
            ' handled like Left and Home. Arrow keys, Home, End, PageDown (Next), PageUp (Prior),
            ' Enter and Delete are kept by the control rather than moving the grid's current cell.
            ' Any other key goes to the control only when the grid does not want it.
            Select Case keyData And Keys.KeyCode

                Case Keys.Left, Keys.Up, Keys.Down, Keys.Right, _
                    Keys.Home, Keys.End, Keys.Next, Keys.Prior, _
                    Keys.Enter, Keys.Delete
                    Return True

                Case Else
                    Return Not dataGridViewWantsInputKey

            End Select

        End Function

        ''' <summary>
        ''' 編集パネルのカーソル
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property EditingPanelCursor() As System.Windows.Forms.Cursor Implements System.Windows.Forms.IDataGridViewEditingControl.EditingPanelCursor
            Get
                ' The editing panel shows the control's own cursor.
                Return MyBase.Cursor
            End Get
        End Property

        ''' <summary>
        ''' フォーマットされた値の返す
        ''' </summary>
        ''' <param name="context"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetEditingControlFormattedValue(ByVal context As  _
            DataGridViewDataErrorContexts) As Object Implements IDataGridViewEditingControl.GetEditingControlFormattedValue

            ' Returns Text whatever the context, i.e. the same value as
            ' EditingControlFormattedValue.
            Return Me.Text

        End Function

        ''' <summary>
        ''' コントロールの準備
        ''' </summary>
        ''' <param name="selectAll"></param>
        ''' <remarks></remarks>
        Public Sub PrepareEditingControlForEdit(ByVal selectAll As Boolean) Implements IDataGridViewEditingControl.PrepareEditingControlForEdit
            ' When the grid asks not to select everything, the caret goes after the last
            ' character, e.g. to position 3 for "abc".
            If selectAll Then
                Me.SelectAll()
            Else
                Me.SelectionStart = Me.TextLength
            End If
        End Sub

        ''' <summary>
        ''' 値が変更されたときに再セットする
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public ReadOnly Property RepositionEditingControlOnValueChange() As Boolean Implements IDataGridViewEditingControl.RepositionEditingControlOnValueChange
            Get
                ' False tells the grid it need not reposition the editor when the value changes.
                Return False
            End Get
        End Property

        ''' <summary>
        ''' キーが押下された
        ''' </summary>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e)
        End Sub


        ''' <summary>
        ''' キーの押下イベント
        ''' </summary>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnPreviewKeyDown(ByVal e As PreviewKeyDownEventArgs)
            ' This reads as e.Shift And (e.KeyCode = Keys.Enter), because = binds tighter than
            ' And. Marking the key as an input key lets Shift+Enter reach the control, and isShift
            ' tells EditingControlWantsInputKey to claim it.
            If (e.Shift And e.KeyCode = Keys.Enter) Then
                e.IsInputKey = True
                Me.isShift = True
            End If
            MyBase.OnPreviewKeyDown(e)
        End Sub

        ''' <summary>
        ''' キーが押下された
        ''' </summary>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
        End Sub

        ''' <summary>
        ''' テキストが変更された
        ''' </summary>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
            ' The flag and the dirty notice come before the base handler, so TextChanged handlers
            ' already see the cell marked dirty. This needs EditingControlDataGridView to be set;
            ' a text change while it is Nothing throws NullReferenceException.
            valueIsChanged = True
            Me.EditingControlDataGridView.NotifyCurrentCellDirty(True)
            MyBase.OnTextChanged(e)
        End Sub

        ''' <summary>
        ''' 妥当性検査
        ''' </summary>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            MyBase.OnValidating(e)
        End Sub


    End Class


End Namespace
