Imports System.ComponentModel

Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGridView用金額列コントロール
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewMoneyTextBoxColumn
        Inherits DataGridViewColumn

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' Cells in this column are cloned from this template.
            MyBase.New(New ZalmenexDataGridViewMoneyTextBoxCell)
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
                ' Nothing is accepted. Any other value must be a ZalmenexDataGridViewMoneyTextBoxCell
                ' or of a type derived from it, otherwise the setter throws InvalidCastException.
                If Not (Value Is Nothing) AndAlso Not _
                    GetType(ZalmenexDataGridViewMoneyTextBoxCell).IsAssignableFrom(Value.GetType) Then

                    Throw New InvalidCastException("Must be a ZalmenexDataGridViewMoneyTextBoxCell")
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
        Private ReadOnly Property ZalmenexDataGridViewMoneyTextBoxCellCellTemplate() _
            As  ZalmenexDataGridViewMoneyTextBoxCell
            Get
                ' This cast throws if the template is some other cell type.
                Return DirectCast(Me.CellTemplate, ZalmenexDataGridViewMoneyTextBoxCell)
            End Get
        End Property

        ''' <summary>
        ''' 入力可能な最大文字数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)>
        Public Property MaxLength() As Integer
            Get
                Return ZalmenexDataGridViewMoneyTextBoxCellCellTemplate.MaxLength()
            End Get
            Set(ByVal Value As Integer)
                ' This is stored on the template only. Each cell reads the column's value again
                ' when editing starts.
                ZalmenexDataGridViewMoneyTextBoxCellCellTemplate.MaxLength = Value
            End Set
        End Property


    End Class

End Namespace
