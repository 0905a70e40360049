' Defines a DataGridView column whose cells are ZalmenexDataGridViewDateTextBoxCell instances. Its
' two completion properties read and write the template cell only. The grid clones that template
' for new rows, so a change reaches rows added afterwards, while cells already in rows keep the
' values they were cloned with.
Imports System.ComponentModel
Imports ElreZo.controls.src.common

Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGridView用日付列コントロール
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewDateTextBoxColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Every new row's cell is cloned from the template given here, so it carries the
            ' template's completion settings.
            MyBase.New(New ZalmenexDataGridViewDateTextBoxCell)
        End Sub

        ''' <summary>
        ''' CellTemplate
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal Value As DataGridViewCell)
                ' Nothing is accepted. Any other value must be a ZalmenexDataGridViewDateTextBoxCell
                ' or of a type derived from it, otherwise the setter throws InvalidCastException.
                If Not (Value Is Nothing) AndAlso Not _
                    GetType(ZalmenexDataGridViewDateTextBoxCell).IsAssignableFrom(Value.GetType) Then

                    Throw New InvalidCastException("Must be a ZalmenexDataGridViewDateTextBoxCell")
                End If
                MyBase.CellTemplate = Value
            End Set
        End Property

        ''' <summary>
        ''' 独自のセル
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Private ReadOnly Property ZalmenexDataGridViewDateTextBoxCellTemplate() _
            As ZalmenexDataGridViewDateTextBoxCell
            Get
                ' A template of another type cannot get here because the setter refuses it. When
                ' CellTemplate has been set to Nothing, this returns Nothing and the properties
                ' below throw NullReferenceException.
                Return DirectCast(Me.CellTemplate, ZalmenexDataGridViewDateTextBoxCell)
            End Get
        End Property

        ''' <summary>
        ''' 年指定の補完
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overridable Property ComplementYear() As ConvertToDateFormat.ComplementYear
            Get
                ' Reads the template's setting, which need not match cells already in rows.
                Return ZalmenexDataGridViewDateTextBoxCellTemplate.ComplementYear
            End Get
            Set(ByVal Value As ConvertToDateFormat.ComplementYear)
                ' Only the template changes, so set this before rows are added for the value to
                ' reach their cells.
                ZalmenexDataGridViewDateTextBoxCellTemplate.ComplementYear = Value
            End Set
        End Property

        ''' <summary>
        ''' 月指定の補完
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overridable Property ComplementYearUnit() _
            As ConvertToDateFormat.ComplementYearUnit
            Get
                Return ZalmenexDataGridViewDateTextBoxCellTemplate.ComplementYearUnit
            End Get
            Set(ByVal Value As ConvertToDateFormat.ComplementYearUnit)
                ZalmenexDataGridViewDateTextBoxCellTemplate.ComplementYearUnit = Value
            End Set
        End Property

    End Class

End Namespace
