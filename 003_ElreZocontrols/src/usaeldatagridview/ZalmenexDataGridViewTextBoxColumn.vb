' Defines a DataGridView column for ZalmenexDataGridViewTextBoxCell cells and exposes their input
' rules as designer-browsable properties. Each property reads or writes only the TextBoxProperty
' of the column's template cell. The rules reach real cells in two ways. The grid clones the
' template, with a copied property object, for each new row. A cell also copies GetProperty's
' result each time it starts editing, so a change made here shows in existing cells from their
' next edit on.
Imports System.ComponentModel
Imports ElreZo.controls.src.usaeltextbox

Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGridView用テキストボックス列
    ''' </summary>
    ''' <remarks></remarks>
    <DesignTimeVisible(True), _
        ToolboxBitmap(GetType(ZalmenexDataGridViewTextBoxColumn), _
            "ZalmenexDataGridViewTextBoxColumn.bmp")> _
    Public Class ZalmenexDataGridViewTextBoxColumn
        Inherits DataGridViewColumn
        Implements IZalmenexTextBox

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' This template's TextBoxProperty holds the column's rules, and every new row's cell
            ' is cloned from it.
            MyBase.New(New ZalmenexDataGridViewTextBoxCell)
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
                ' Nothing is accepted. Any other value must be a ZalmenexDataGridViewTextBoxCell
                ' or of a type derived from it, otherwise the setter throws
                ' InvalidCastException.
                If Not (Value Is Nothing) AndAlso Not _
                    GetType(ZalmenexDataGridViewTextBoxCell).IsAssignableFrom(Value.GetType) Then

                    Throw New InvalidCastException("Must be a ZalmenexDataGridViewTextBoxCell")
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
        Private ReadOnly Property ZalmenexDataGridViewTextBoxCellTemplate() _
            As ZalmenexDataGridViewTextBoxCell
            Get
                ' When CellTemplate has been set to Nothing, this returns Nothing and every
                ' property below then throws NullReferenceException.
                Return DirectCast(Me.CellTemplate, ZalmenexDataGridViewTextBoxCell)
            End Get
        End Property

        ''' <summary>
        ''' プロパティの複写
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetProperty() As ZalmenexTextBoxProperty
            ' Returns the template's own property object, not a copy.
            ' ZalmenexDataGridViewTextBoxCell copies it before keeping it; any other caller that
            ' alters it changes the column's rules directly.
            Return ZalmenexDataGridViewTextBoxCellTemplate.TextBoxProperty()
        End Function

        ''' <summary>
        ''' 入力を許可する文字
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property AllowInputCharacter() As IZalmenexTextBox.InputCharacter()
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.AllowInputCharacter()
            End Get
            Set(ByVal Value() As IZalmenexTextBox.InputCharacter)
                ' Setting a rule changes the template only. A cell in an existing row uses the new
                ' rule from its next edit on, and until then its SetValue check keeps using its
                ' older copy.
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.AllowInputCharacter = Value
            End Set
        End Property

        ''' <summary>
        ''' テキスト変換タイプ
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property CharacterCasing() As CharacterCasing
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.CharacterCasing()
            End Get
            Set(ByVal Value As CharacterCasing)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.CharacterCasing = Value
            End Set
        End Property

        ''' <summary>
        ''' テキストストリング中のスペース入力を許可するか否か
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property IsAllowInputSpace() As Boolean
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.IsAllowInputSpace()
            End Get
            Set(ByVal Value As Boolean)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.IsAllowInputSpace = Value
            End Set
        End Property

        ''' <summary>
        ''' 自動変換を行うか
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property IsAutoConvert() As Boolean
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.IsAutoConvert()
            End Get
            Set(ByVal Value As Boolean)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.IsAutoConvert = Value
            End Set
        End Property

        ''' <summary>
        ''' マスク
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Friend Overloads Property Mask() As String
            Get
                ' Mask is Friend, so only this assembly can set it, even though it is marked
                ' Browsable.
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.Mask()
            End Get
            Set(ByVal Value As String)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.Mask = Value
            End Set
        End Property

        ''' <summary>
        ''' 拡張マスク
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property ExMask() As IZalmenexTextBox.ExMaskType
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.ExMask()
            End Get
            Set(ByVal Value As IZalmenexTextBox.ExMaskType)
                ' Any ExMask other than None turns off the cells' minimum-length check in
                ' SetValue.
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.ExMask = Value
            End Set
        End Property

        ''' <summary>
        ''' 入力可能な最大文字数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property MaxLength() As Integer
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.MaxLength()
            End Get
            Set(ByVal Value As Integer)
                ' MaxLength reaches the editor through ApplyCellStyleToEditingControl; the cells'
                ' SetValue check does not use it.
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.MaxLength = Value
            End Set
        End Property

        ''' <summary>
        ''' Minimum number of characters. A value above 0 makes a cell flag shorter non-empty input
        ''' with a pink back colour and an error text when the value is stored, e.g. 5 flags "abc";
        ''' 0 or less turns the check off.
        ''' </summary>
        <Browsable(True)> _
        Public Property MinLength() As Integer Implements IZalmenexTextBox.MinLength
            Get
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.MinLength()
            End Get
            Set(ByVal Value As Integer)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.MinLength = Value
            End Set
        End Property

        ''' <summary>
        ''' IMEの変換モード
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Overloads Property ImeMode() As ImeMode
            Get
                ' Copied to the editor's ImeMode when a cell of this column is edited.
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.ImeMode()
            End Get
            Set(ByVal Value As ImeMode)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.ImeMode = Value
            End Set
        End Property

        ''' <summary>
        ''' 入力エラー時にコントロールからの離脱を許可するか否か
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Property OnErrorFocusLeave() As Boolean _
            Implements IZalmenexTextBox.OnErrorFocusLeave
            Get
                ' Passed to the editor's OnErrorFocusLeave when editing starts.
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.OnErrorFocusLeave()
            End Get
            Set(ByVal Value As Boolean)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.OnErrorFocusLeave = Value
            End Set
        End Property

        ''' <summary>
        ''' 入力チェックを行うか否か
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        <Browsable(True)> _
        Public Property IsValidateCheck() As Boolean Implements IZalmenexTextBox.IsValidateCheck
            Get
                ' Read by the cells for the minimum-length check in SetValue; it is not copied to
                ' the editor, whose own IsValidateCheck is left as it is.
                Return ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.IsValidateCheck()
            End Get
            Set(ByVal Value As Boolean)
                ZalmenexDataGridViewTextBoxCellTemplate. _
                    TextBoxProperty.IsValidateCheck = Value
            End Set
        End Property

    End Class

End Namespace
