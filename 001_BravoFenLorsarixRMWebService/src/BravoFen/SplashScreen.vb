' Splash form whose two properties read and write a label's text and a progress bar's value
' directly, and whose Refresh also updates each child control so it repaints immediately.
Namespace Global.BravoFen
Public Class SplashScreen

    ''' <summary>
    ''' 進捗メッセージ
    ''' </summary>
    Public Property ProgressMsg As String
        Get
            Return ProgressMsgLabel.Text
        End Get
        Set(value As String)
            ProgressMsgLabel.Text = value
        End Set
    End Property

    ''' <summary>
    ''' 進捗 (0～100)
    ''' </summary>
    Public Property ProgressValue As Integer
        Get
            Return ProgressBar.Value
        End Get
        Set(value As Integer)
            ' A value outside the bar's Minimum to Maximum range throws
            ' ArgumentOutOfRangeException.
            ProgressBar.Value = value
        End Set
    End Property

    ''' <summary>
    ''' 子コントロールも描き直す (Mono の Form.Refresh は子ウィンドウを描かないため)
    ''' </summary>
    Public Overrides Sub Refresh()
        MyBase.Refresh()
        For Each child As Control In Controls
            child.Update()
        Next
    End Sub

End Class
End Namespace
