' Declares a grid column whose cells are decimal text box cells, built from a template instance
' passed to the base constructor. IntegralMaxLength and DecimallMaxLength read and write that
' template. Each cell copies them from the column when editing starts. The CellTemplate setter
' keeps the template assignable to the decimal cell type, which the private cast property depends
' on.
Imports System.Windows.Forms
Imports System.ComponentModel

Namespace src.usaeldatagridview
    Public Class ZalmenexDataGridViewDecimalTextBoxColumn
        Inherits DataGridViewColumn

        Public Sub New()
            ' The grid copies this template cell to create each cell in the column.
            MyBase.New(New ZalmenexDataGridViewDecimalTextBoxCell())
        End Sub

        Public Overrides Property CellTemplate() As DataGridViewCell
            Get
                Return MyBase.CellTemplate
            End Get
            Set(ByVal value As DataGridViewCell)
                ' A template whose type cannot be assigned to
                ' ZalmenexDataGridViewDecimalTextBoxCell throws InvalidCastException. Nothing
                ' passes through unchanged.
                If Not value Is Nothing AndAlso _
                        Not GetType(ZalmenexDataGridViewDecimalTextBoxCell).IsAssignableFrom(value.[GetType]()) Then
                    Throw New InvalidCastException("Must be a ZalmenexDataGridViewDecimalTextBoxCell")
                End If
                MyBase.CellTemplate = value
            End Set
        End Property

        Private ReadOnly Property ZalmenexDataGridViewDecimalTextBoxCellTemplate() _
            As ZalmenexDataGridViewDecimalTextBoxCell
            Get
                Return DirectCast(Me.CellTemplate, ZalmenexDataGridViewDecimalTextBoxCell)
            End Get
        End Property
        Public Property IntegralMaxLength() As Integer
            Get
                Return Me.ZalmenexDataGridViewDecimalTextBoxCellTemplate.IntegralMaxLength
            End Get
            Set(ByVal value As Integer)
                ' Only the template changes; existing cells keep their own values until their next
                ' edit copies from the column again.
                Me.ZalmenexDataGridViewDecimalTextBoxCellTemplate.IntegralMaxLength = value
            End Set
        End Property

        Public Property DecimallMaxLength() As Integer
            Get
                Return Me.ZalmenexDataGridViewDecimalTextBoxCellTemplate.DecimallMaxLength
            End Get
            Set(ByVal value As Integer)
                Me.ZalmenexDataGridViewDecimalTextBoxCellTemplate.DecimallMaxLength = value
            End Set
        End Property
    End Class

End Namespace
