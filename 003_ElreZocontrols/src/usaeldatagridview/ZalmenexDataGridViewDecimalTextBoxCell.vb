' Defines the grid cell that edits with the decimal text box and keeps its value as a string. When
' editing begins, InitializeEditingControl loads the stored value into the grid's editing control
' and copies the digit limits from the owning column onto this cell. It also forces right
' alignment and turns off IME input. The editing control later reads those limits from the current
' cell. On commit, ParseFormattedValue normalizes the typed text before the base text-cell parse.
' Clone carries both limits over, so cells copied from the column's template keep them.
Imports System.Windows.Forms
Imports System.ComponentModel


Namespace src.usaeldatagridview
    Public Class ZalmenexDataGridViewDecimalTextBoxCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>
        ''' Compared against the integer-part and fraction-part lengths in the paste check, where
        ''' zero means no limit. Refreshed from the column at every edit start.
        ''' </summary>
        Dim _IntegralMaxLength As Integer
        Dim _DecimallMaxLength As Integer

        Public Sub New()
            MyBase.New()
            ' Numbers display right-aligned by default.
            Me.Style.Alignment = DataGridViewContentAlignment.MiddleRight
        End Sub
        Public Overrides Sub InitializeEditingControl( _
            ByVal rowIndex As Integer, ByVal initialFormattedValue As Object, _
            ByVal dataGridViewCellStyle As DataGridViewCellStyle)

            'Set the value of the editing control to the current cell value.
            MyBase.InitializeEditingControl(rowIndex, _
                initialFormattedValue, dataGridViewCellStyle)

            ' While this cell is being edited, the grid's editing control is an instance of
            ' EditType, so the cast holds.
            Dim ctl As ZalmenexDataGridViewDecimalTextBox = DirectCast( _
                Me.DataGridView.EditingControl, ZalmenexDataGridViewDecimalTextBox)

            ' 將 value 放進 controls
            If Not IsDBNull(Me.Value) Then
                ' Replaces the text the base call set from the formatted value, so the box shows
                ' the stored string itself.
                ctl.Text = Me.Value
            Else
                ctl.Text = String.Empty
            End If

            ' set column maxlength
            Dim col As ZalmenexDataGridViewDecimalTextBoxColumn = DirectCast( _
                Me.DataGridView.Columns(Me.ColumnIndex), ZalmenexDataGridViewDecimalTextBoxColumn)

            ' The limits land on this cell rather than the template, so every edit picks up the
            ' column's current settings.
            If Not IsDBNull(col) Then
                Me._IntegralMaxLength = col.IntegralMaxLength
                Me._DecimallMaxLength = col.DecimallMaxLength
            End If

            ' set align right
            ctl.TextAlign = HorizontalAlignment.Right

            ' set ime mode
            ctl.ImeMode = ImeMode.Disable
        End Sub

        Public Overrides ReadOnly Property EditType() As Type
            Get
                ' Return the type of the editing control that DataGridViewTextBoxCell uses.
                Return GetType(ZalmenexDataGridViewDecimalTextBox)
            End Get
        End Property

        ''' <summary>
        ''' The grid stores the normalized string from ParseFormattedValue, not a Decimal.
        ''' </summary>
        Public Overrides ReadOnly Property ValueType() As Type
            Get
                ' Return the type of the value that DataGridViewTextBoxCell contains.
                Return GetType(String)
            End Get
        End Property

        Public Overrides ReadOnly Property DefaultNewRowValue() As Object
            Get
                ' New rows start with empty text rather than Nothing.
                Return String.Empty
            End Get
        End Property
        Public Overrides Function Clone() As Object

            ' The base Clone builds an instance of this same type, so the cast holds. The two
            ' limits are copied by hand because the base does not know of them.
            Dim dataGridViewCell As ZalmenexDataGridViewDecimalTextBoxCell = _
                DirectCast(MyBase.Clone(), ZalmenexDataGridViewDecimalTextBoxCell)

            dataGridViewCell.IntegralMaxLength = Me._IntegralMaxLength
            dataGridViewCell.DecimallMaxLength = Me._DecimallMaxLength
            Return dataGridViewCell

        End Function

        Public Property IntegralMaxLength() As Integer
            Get
                Return Me._IntegralMaxLength
            End Get
            Set(ByVal value As Integer)
                Me._IntegralMaxLength = value
            End Set
        End Property
        Public Property DecimallMaxLength() As Integer
            Get
                Return Me._DecimallMaxLength
            End Get
            Set(ByVal value As Integer)
                Me._DecimallMaxLength = value
            End Set
        End Property

        Protected Overloads Overrides Function SetValue( _
            ByVal rowIndex As Integer, ByVal value As Object) As Boolean

            Return MyBase.SetValue(rowIndex, value)

        End Function

        Protected Overrides Function GetValue( _
            ByVal rowIndex As Integer) As Object

            Return MyBase.GetValue(rowIndex)

        End Function

        Public Overrides Function ParseFormattedValue(ByVal formattedValue As Object, _
            ByVal cellStyle As DataGridViewCellStyle, _
            ByVal formattedValueTypeConverter As System.ComponentModel.TypeConverter, _
            ByVal valueTypeConverter As System.ComponentModel.TypeConverter) As Object

            ' Text that Decimal.TryParse accepts is rewritten as plain digits without trailing zeros
            ' for the current culture, for example "1,234.50" becomes "1234.5" under en-US. Text
            ' beyond the Decimal range is rewritten in Double.ToString form. Anything else,
            ' including Nothing, becomes an empty string, so bad input clears the cell instead of
            ' raising a parse error.
            Try
                Dim val As Decimal
                Dim dbl As Double
                If Decimal.TryParse(formattedValue, System.Globalization.NumberStyles.Float Or System.Globalization.NumberStyles.AllowThousands, System.Globalization.CultureInfo.CurrentCulture, val) Then
                    ' The custom format drops group separators and trailing zeros, and its 28
                    ' optional places cover Decimal's full scale.
                    formattedValue = val.ToString("0.############################")
                ElseIf Double.TryParse(formattedValue, dbl) Then
                    formattedValue = dbl.ToString
                Else
                    formattedValue = ""
                End If
            Catch ex As Exception
                formattedValue = ""
            End Try
            ' The base parse then turns the rewritten string into the String value type.
            Return MyBase.ParseFormattedValue(formattedValue, cellStyle, _
                formattedValueTypeConverter, valueTypeConverter)

        End Function

    End Class

End Namespace
