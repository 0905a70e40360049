' Holds the data passed with a paste event: a ZalmenexDataGridViewPaste.PasteResult code, the
' number of rows changed and the selected row index. The class only stores these three values,
' which whoever raises the event fills in through the property setters.
Namespace src.usaeldatagridview

    ''' <summary>
    ''' DataGrodViewのPastイベントパラメータ
    ''' </summary>
    ''' <remarks></remarks>
    Public Class ZalmenexDataGridViewPasteEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' Paste結果
        ''' </summary>
        ''' <remarks></remarks>
        Private _ResultCode As ZalmenexDataGridViewPaste.PasteResult

        ''' <summary>
        ''' 変更された行数
        ''' </summary>
        ''' <remarks></remarks>
        Private _ChangeRowsCount As Integer

        ''' <summary>
        ''' 選択されている行
        ''' </summary>
        ''' <remarks></remarks>
        Private _SelectedRowIndex As Integer

        ''' <summary>
        ''' コンストラクタ
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' All three values start at their defaults (zero, and the enum's zero value) until
            ' set, so a SelectedRowIndex of 0 looks the same as one never assigned.
            MyBase.New()
        End Sub

        ''' <summary>
        ''' Paste結果
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ResultCode() As ZalmenexDataGridViewPaste.PasteResult
            Get
                Return _ResultCode
            End Get
            Set(ByVal Value As ZalmenexDataGridViewPaste.PasteResult)
                _ResultCode = Value
            End Set
        End Property

        ''' <summary>
        ''' 変更された行数
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property ChangeRowsCount() As Integer
            Get
                Return _ChangeRowsCount
            End Get
            Set(ByVal Value As Integer)
                _ChangeRowsCount = Value
            End Set
        End Property

        ''' <summary>
        ''' 選択されている行
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property SelectedRowIndex() As Integer
            Get
                Return _SelectedRowIndex
            End Get
            Set(ByVal Value As Integer)
                _SelectedRowIndex = Value
            End Set
        End Property

    End Class


End Namespace
