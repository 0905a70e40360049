' Defines a DataGridView cell for amounts. Values are stored as strings and displayed as whole
' numbers in the current culture's currency format. Editing happens in a
' ZalmenexDataGridViewMoneyTextBox that is set up for numeric input plus a minus sign. When
' editing starts, the cell copies MaxLength from its column and configures the editor's input
' rules, and Clone carries MaxLength to the cells of new rows. Setting, reading and parsing values
' keep the base DataGridViewTextBoxCell behaviour.
Imports ElreZo.controls.src.usaeltextbox

Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGridView用金額セル
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewMoneyTextBoxCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>
        ''' 入力可能な最大文字数
        ''' </summary>
        ''' <remarks></remarks>
        Private _MaxLength As Integer


        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            ' Amounts are right-aligned in display mode through the cell's own style; the editor
            ' is right-aligned separately in InitializeEditingControl.
            MyBase.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        End Sub

        ''' <summary>
        ''' EditingControlの初期化処理
        ''' </summary>
        ''' <param name="rowIndex"></param>
        ''' <param name="initialFormattedValue"></param>
        ''' <param name="dataGridViewCellStyle"></param>
        ''' <remarks></remarks>
        Public Overrides Sub InitializeEditingControl(ByVal rowIndex As Integer, _
            ByVal initialFormattedValue As Object, _
            ByVal dataGridViewCellStyle As DataGridViewCellStyle)

            ' The base setup runs before the Text and input rules below, so the settings made
            ' below are the ones the editor keeps.
            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, _
                dataGridViewCellStyle)

            ' Throws InvalidCastException if the editing control is not a
            ' ZalmenexDataGridViewMoneyTextBox; EditType makes the grid create that type.
            Dim ctl As ZalmenexDataGridViewMoneyTextBox = _
                DirectCast(Me.DataGridView.EditingControl,  _
                    ZalmenexDataGridViewMoneyTextBox)

            If IsDBNull(Me.Value) = False Then
                ' The editor receives the raw stored string, e.g. "1234", not the currency text
                ' shown in the cell, so the user edits plain digits.
                ctl.Text = CStr(Me.Value)
            Else
                ctl.Text = String.Empty
            End If

            ' This cast throws if the column is not a ZalmenexDataGridViewMoneyTextBoxColumn.
            Dim clm As ZalmenexDataGridViewMoneyTextBoxColumn = _
                DirectCast(Me.DataGridView.Columns(Me.ColumnIndex),  _
                    ZalmenexDataGridViewMoneyTextBoxColumn)

            If IsDBNull(clm) = False Then
                ' The column's MaxLength reads its template cell, so this cell takes the
                ' template's current value each time editing starts.
                _MaxLength = clm.MaxLength
            End If

            ' The numeric set is joined by a custom "-" with IsCustomAllowInputCharacter switched
            ' on, so negative amounts can be typed; spaces are refused and the IME is disabled.
            ctl.AllowInputCharacter = _
                New IZalmenexTextBox.InputCharacter() { IZalmenexTextBox.InputCharacter.Numeric }
            ctl.CustomAllowInputCharacter = "-"
            ctl.IsCustomAllowInputCharacter = True
            ctl.IsAllowInputSpace = False
            ctl.TextAlign = HorizontalAlignment.Right
            ctl.ImeMode = ImeMode.Disable

        End Sub

        ''' <summary>
        ''' EditingControlの型情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property EditType() As System.Type
            Get
                Return GetType(ZalmenexDataGridViewMoneyTextBox)
            End Get
        End Property

        ''' <summary>
        ''' Valueの型情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property ValueType() As System.Type
            Get
                Return GetType(System.String)
            End Get
        End Property

        ''' <summary>
        ''' セル（行）追加時のデフォルト値
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                Return String.Empty
            End Get
        End Property

		''' <summary>
		''' 複写
		''' </summary>
		''' <returns></returns>
		''' <remarks></remarks>
		Public Overrides Function Clone() As Object
			Dim dataGridViewCell As ZalmenexDataGridViewMoneyTextBoxCell = _
				DirectCast(MyBase.Clone(), ZalmenexDataGridViewMoneyTextBoxCell)
            ' MaxLength is not part of the base clone, so it is copied here; this is how the cells
            ' of new rows get the template's value.
            dataGridViewCell.MaxLength = Me._MaxLength
			Return dataGridViewCell
		End Function

        ''' <summary>
        ''' 入力可能な最大文字数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property MaxLength() As Integer
            Get
                Return _MaxLength
            End Get
            Set(ByVal Value As Integer)
                _MaxLength = Value
            End Set
        End Property

        ''' <summary>
        ''' 値の設定
        ''' </summary>
        ''' <param name="rowIndex"></param>
        ''' <param name="value"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Overrides Function SetValue(ByVal rowIndex As Integer, _
            ByVal value As Object) As Boolean

			' Values are stored as given, including Nothing or DBNull, which GetFormattedValue
			' then shows as empty.
			Return MyBase.SetValue(rowIndex, value)

        End Function

        ''' <summary>
        ''' 値の取得
        ''' </summary>
        ''' <param name="rowIndex"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
            Dim ret As Object = MyBase.GetValue(rowIndex)

            Return ret

        End Function

        ''' <summary>
        ''' Parse時に呼ばれる関数
        ''' </summary>
        ''' <param name="formattedValue"></param>
        ''' <param name="cellStyle"></param>
        ''' <param name="formattedValueTypeConverter"></param>
        ''' <param name="valueTypeConverter"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, _
            ByVal cellStyle As DataGridViewCellStyle, _
            ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
            ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object

            ' The editor text is parsed by the base as is; no currency symbols or separators are
            ' removed here.
            Return MyBase.ParseFormattedValue(formattedValue, _
                cellStyle, formattedValueTypeConverter, valueTypeConverter)

        End Function

        ''' <summary>
        ''' フォーマットされる時に呼ばれる関数
        ''' </summary>
        ''' <param name="value"></param>
        ''' <param name="rowIndex"></param>
        ''' <param name="cellStyle"></param>
        ''' <param name="valueTypeConverter"></param>
        ''' <param name="formattedValueTypeConverter"></param>
        ''' <param name="context"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Overrides Function GetFormattedValue(ByVal value As Object, _
            ByVal rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, _
            ByVal valueTypeConverter As System.ComponentModel.TypeConverter, _
            ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
            ByVal context As DataGridViewDataErrorContexts) As Object

            ' Starting from an empty string means that Nothing, DBNull and any text that is not a
            ' whole number within Long range all display as empty. The cell style's Format and the
            ' type converters are not used.
            Dim ret As String = ""
            Dim val As Long
            Try
                If Not IsDBNull(value) And Not IsNothing(value) Then
                    ' For example, "1234" parses and is formatted with the "c" currency format of
                    ' the current culture, which gives ¥1,234 under ja-JP. "-500" shows as a
                    ' negative amount, while "12.5" or "1,000" fail TryParse and show nothing.
                    If Long.TryParse(CStr(value), val) Then
                        ret = val.ToString("c")
                    End If
                End If

            Catch ex As Exception
            End Try
            Return ret

        End Function


    End Class

End Namespace
