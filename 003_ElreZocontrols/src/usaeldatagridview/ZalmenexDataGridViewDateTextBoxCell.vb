' Defines a DataGridView cell that, when the user commits an edit, runs the text through
' ConvertToDateFormat using the cell's two completion settings. The grid creates a
' ZalmenexDataGridViewDateTextBox as the editor because EditType names it, and
' InitializeEditingControl fills that editor with the stored value. SetValue stores an empty date
' as DBNull and GetValue hands it out as an empty string, so an empty cell reads back as text.
' Clone carries the two settings over, which is how each row's cell gets the values set on the
' column's template.
Imports System.ComponentModel
Imports ElreZo.controls.src.common

Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGridView用日付セル
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewDateTextBoxCell
        Inherits DataGridViewTextBoxCell

        ''' <summary>
        ''' 年指定の補完
        ''' </summary>
        ''' <remarks></remarks>
        Private _ComplementYear As ConvertToDateFormat.ComplementYear

        ''' <summary>
        ''' 月指定の補完
        ''' </summary>
        ''' <remarks></remarks>
        Private _ComplementYearUnit As ConvertToDateFormat.ComplementYearUnit

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            MyBase.New()
            ' New cells start with Current and Day; a column can change these on its template, and
            ' Clone passes them on to the cells of new rows.
            ComplementYear = ConvertToDateFormat.ComplementYear.Current
            ComplementYearUnit = ConvertToDateFormat.ComplementYearUnit.Day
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

            ' The base call runs first, so whatever it puts into the editor is replaced below by
            ' the stored Value.
            Call MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, _
                dataGridViewCellStyle)

            ' DirectCast throws InvalidCastException if the grid's editing control is of another
            ' type; EditType makes the grid create a ZalmenexDataGridViewDateTextBox for this
            ' cell.
            Dim ctl As ZalmenexDataGridViewDateTextBox = _
                DirectCast(Me.DataGridView.EditingControl,  _
                    ZalmenexDataGridViewDateTextBox)

            If IsDBNull(Me.Value) = False Then
                ' The editor receives the stored text as is, i.e. what ParseFormattedValue
                ' produced at the last commit, not a reformatted date.
                ctl.Text = CStr(Me.Value)
            Else
                ctl.Text = String.Empty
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
                Return GetType(ZalmenexDataGridViewDateTextBox)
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
                ' Values are kept as strings, so ParseFormattedValue hands the converted text to
                ' the base with String as the target type.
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
                ' Rows added by the user start with an empty string instead of Nothing.
                Return String.Empty
            End Get
        End Property

        ''' <summary>
        ''' 複写
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Function Clone() As Object
            ' The base Clone creates a new instance of this type and copies only the standard cell
            ' state, so the two completion fields are copied here. The grid clones the column's
            ' template for each new row; without these copies, rows would fall back to the
            ' constructor defaults Current and Day.
            Dim dataGridViewCell As ZalmenexDataGridViewDateTextBoxCell = _
                DirectCast(MyBase.Clone(), ZalmenexDataGridViewDateTextBoxCell)
            dataGridViewCell.ComplementYear = Me._ComplementYear
            dataGridViewCell.ComplementYearUnit = Me._ComplementYearUnit
            Return dataGridViewCell
        End Function

        ''' <summary>
        ''' 年指定の補完
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overridable Property ComplementYear() As ConvertToDateFormat.ComplementYear
            Get
                Return _ComplementYear
            End Get
            Set(ByVal Value As ConvertToDateFormat.ComplementYear)
                _ComplementYear = Value
            End Set
        End Property

        ''' <summary>
        ''' 月指定の補完
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overridable Property ComplementYearUnit() As ConvertToDateFormat.ComplementYearUnit
            Get
                Return _ComplementYearUnit
            End Get
            Set(ByVal Value As ConvertToDateFormat.ComplementYearUnit)
                _ComplementYearUnit = Value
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

            ' A DateTime equal to New DateTime (midnight on 1 January of year 1) and Nothing are
            ' both stored as DBNull, so an empty date is kept the same way whichever form it
            ' arrives in. Any other value, including any other DateTime, is stored unchanged.
            If TypeOf value Is DateTime Then
                If value = New DateTime Then
                    value = DBNull.Value
                End If
            ElseIf IsNothing(value) Then
                value = DBNull.Value
            End If
            Return MyBase.SetValue(rowIndex, value)

        End Function

        ''' <summary>
        ''' 値の取得
        ''' </summary>
        ''' <param name="rowIndex"></param>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Protected Overrides Function GetValue(ByVal rowIndex As Integer) As Object
            ' A DBNull stored by SetValue is handed out as an empty string, so readers of Value
            ' see "" for an empty date.
            Dim ret As Object = MyBase.GetValue(rowIndex)
            If IsDBNull(ret) Then
                ret = String.Empty
            End If
            Return ret
        End Function

        ''' <summary>
        ''' 文字列の解析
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

            ' The editor's text is converted with this cell's own completion settings, and the
            ' result replaces the formatted value before the base parses it to String.
            Try
                Dim cd As New ConvertToDateFormat
                formattedValue = cd.Convert(CStr(formattedValue), _
                    _ComplementYear, _ComplementYearUnit)
            Catch ex As Exception
                ' Any exception, whether from CStr or from the conversion, makes the committed
                ' value an empty string instead of leaving the user's text in place.
                formattedValue = ""
            End Try
            Return MyBase.ParseFormattedValue(formattedValue, _
                cellStyle, formattedValueTypeConverter, valueTypeConverter)

        End Function


    End Class

End Namespace
