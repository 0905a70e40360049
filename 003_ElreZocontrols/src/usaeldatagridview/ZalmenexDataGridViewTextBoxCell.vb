' Defines a DataGridView text cell that carries its own ZalmenexTextBoxProperty input rules and
' uses ZalmenexDataGridViewTextBox as its editor. When editing starts, the cell replaces its rules
' with a copy of its column's rules. Clone gives each new row's cell a copy of the template's
' rules, so the template and the cells cloned from it never share one property object. SetValue
' uses those rules for a minimum-length check, marking a too-short value with a pink back colour
' and an error text.
Imports ElreZo.controls.src.usaeltextbox

Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGridView用TextBoxセル
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewTextBoxCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>
        ''' テキストボックスのプロパティ
        ''' </summary>
        ''' <remarks></remarks>
        Private _TextBoxProperty As ZalmenexTextBoxProperty = New ZalmenexTextBoxProperty()

        ''' <summary>
        ''' Back colour saved before the pink error marking so it can be restored; it stays
        ''' Color.Empty until a short value is first found.
        ''' </summary>
        Private _backColor As Color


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

            MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, _
                dataGridViewCellStyle)

            ' Throws InvalidCastException if the grid's editing control is not a
            ' ZalmenexDataGridViewTextBox; EditType makes the grid create that type.
            Dim ctl As ZalmenexDataGridViewTextBox = _
                DirectCast(Me.DataGridView.EditingControl,  _
                    ZalmenexDataGridViewTextBox)

            If IsDBNull(Me.Value) = False Then
                ctl.Text = CStr(Me.Value)
            Else
                ctl.Text = String.Empty
            End If

            ' This cast throws if the column is not a ZalmenexDataGridViewTextBoxColumn.
            Dim clm As ZalmenexDataGridViewTextBoxColumn = _
                DirectCast(Me.DataGridView.Columns(Me.ColumnIndex),  _
                    ZalmenexDataGridViewTextBoxColumn)

            If IsDBNull(clm) = False Then
                ' A copy is taken so that changing this cell's rules never alters the column's
                ' template, or the other way round. Each edit start overwrites whatever rules the
                ' cell had with the column's current ones.
                _TextBoxProperty = cloneZalmenexTextBoxProperty(clm.GetProperty())
            End If

        End Sub

        ''' <summary>
        ''' EditingControlの型情報
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides ReadOnly Property EditType() As System.Type
            Get
                ' The grid creates or reuses an editing control of this type when the cell enters
                ' edit mode.
                Return GetType(ZalmenexDataGridViewTextBox)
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

        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                ' Rows added by the user start with an empty string instead of Nothing.
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' テキストボックスのプロパティ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property TextBoxProperty() As ZalmenexTextBoxProperty
            Get
                Return Me._TextBoxProperty
            End Get
            Set(ByVal value As ZalmenexTextBoxProperty)
                _TextBoxProperty = value
            End Set
        End Property

        ''' <summary>
        ''' テキストボックスプロパティのクローン
        ''' </summary>
        ''' <param name="prop"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function cloneZalmenexTextBoxProperty(ByVal prop As ZalmenexTextBoxProperty) _
            As ZalmenexTextBoxProperty

            ' Builds a new object field by field, so the source and the copy are separate
            ' instances; a setting not passed here is not carried into the copy. prop must not be
            ' Nothing.
            Return New ZalmenexTextBoxProperty(prop.AllowInputCharacter, _
                prop.CharacterCasing, prop.IsAllowInputSpace, prop.IsAutoConvert, _
                prop.Mask, prop.ExMask, prop.MaxLength, prop.MinLength, _
                prop.ImeMode, prop.OnErrorFocusLeave, prop.IsValidateCheck)

        End Function

        Public Overrides Function Clone() As Object
            ' The base clone does not copy TextBoxProperty, so a copy is made here. The grid
            ' clones the column's template for each new row, which is how rows receive the
            ' column's rules.
            Dim dataGridViewCell As ZalmenexDataGridViewTextBoxCell = _
                DirectCast(MyBase.Clone(), ZalmenexDataGridViewTextBoxCell)
            dataGridViewCell.TextBoxProperty = cloneZalmenexTextBoxProperty(Me._TextBoxProperty)
            Return dataGridViewCell
        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, _
            ByVal cellStyle As DataGridViewCellStyle, _
            ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
            ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object

            ' The text is passed on unchanged; the minimum-length check happens afterwards, when
            ' the grid stores the parsed value through SetValue.
            Return MyBase.ParseFormattedValue(formattedValue, _
                cellStyle, formattedValueTypeConverter, valueTypeConverter)

        End Function

        ''' <summary>
        ''' 値の設定
        ''' </summary>
        ''' <param name="rowIndex"></param>
        ''' <param name="value"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Overrides Function SetValue(ByVal rowIndex As Integer, _
            ByVal value As Object) As Boolean

            ' When checking is on, a value of Nothing is checked as empty text.
            If _TextBoxProperty.IsValidateCheck Then
                checkUnderLength(Convert.ToString(value))
            End If

            ' The value is stored whatever the check finds, so a short value is flagged but not
            ' refused.
            Return MyBase.SetValue(rowIndex, value)

        End Function

        ''' <summary>
        ''' 規定文字数との妥当性検査
        ''' </summary>
        ''' <param name="value"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private Function checkUnderLength(ByVal value As String) As Boolean
            Dim result As Boolean = True
            ' The check applies only when MinLength is positive and no extended mask is set. With
            ' MinLength 5, "abc" (3 characters) is marked, "abcde" clears the mark, and an empty
            ' string also clears it, so a blank cell is never flagged.
            If (_TextBoxProperty.MinLength > 0 And _
                _TextBoxProperty.ExMask = IZalmenexTextBox.ExMaskType.None) Then
                If value.Length < _TextBoxProperty.MinLength And _
                    value.Length > 0 Then

                    ' The current back color is saved, unless the cell is already pink, so that it
                    ' can be restored once the input is long enough.
                    If Me.Style.BackColor() <> Color.Pink Then
                        _backColor = Me.Style.BackColor()
                    End If
                    Me.Style.BackColor = Color.Pink
                    ' The message includes MinLength, e.g. 5.
                    Me.ErrorText = String.Format("入力文字が規定文字数（{0}文字）に達していません", _
                        _TextBoxProperty.MinLength)

                Else
                    Me.ErrorText = String.Empty
                    ' Until a short value has been seen, _backColor is Color.Empty, so this leaves
                    ' the cell without a back colour of its own and it takes the inherited style.
                    Me.Style.BackColor = _backColor
                End If
            End If
            ' Always True; the result is shown only through ErrorText and the back colour.
            Return result

        End Function

    End Class

End Namespace
