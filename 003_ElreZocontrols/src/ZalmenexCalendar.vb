' A month calendar, hosted on a form, that writes the chosen date into TargetTextBox as yyyy/MM/dd
' and then closes that form. A DateSelected notification with the cursor inside the control writes
' the date and closes the form, and so do Enter and Space. Escape closes without writing, and so
' does a selection made while the cursor lies outside the control's screen bounds. Parent must be
' a Form, and TargetTextBox must be set before any date is written.
Imports System.Windows.Forms

Public Class ZalmenexCalendar
    Inherits MonthCalendar

    Private _TargetTextBox As TextBox

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    Public Overloads Property TargetTextBox() As TextBox
        Get
            Return Me._TargetTextBox
        End Get
        Set(ByVal value As TextBox)
            Me._TargetTextBox = value
        End Set
    End Property

    Protected Overloads Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        MyBase.WndProc(m)
    End Sub

    Protected Overrides Sub OnDateSelected(ByVal drevent As System.Windows.Forms.DateRangeEventArgs)
        MyBase.OnDateSelected(drevent)

        'カレンダーの外側をクリックされた場合、日付を反映せずにウィンドウを閉じる
        If Me.isClickOutSideForm Then
            CType(Me.Parent, Form).Close()
        Else
            Me._TargetTextBox.Text = Me.SelectionStart.ToString("yyyy/MM/dd")
            CType(Me.Parent, Form).Close()
        End If

    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)

        Select Case e.KeyCode
            Case Keys.Escape
                CType(Me.Parent, Form).Close()
            Case Keys.Enter, Keys.Space
                Me._TargetTextBox.Text = Me.SelectionStart.ToString("yyyy/MM/dd")
                CType(Me.Parent, Form).Close()
        End Select

    End Sub

    ''' <summary>
    ''' Compares the cursor's screen position with the control's screen rectangle, and a point on an
    ''' edge counts as inside. For example, with the control at X 100 and a width of 180, a cursor X
    ''' of 280 is inside and 281 is outside.
    ''' </summary>
    Private Function isClickOutSideForm() As Boolean

        Dim resFlg As Boolean = False
        'カーソルの座標
        Dim cx As Integer
        Dim cy As Integer

        'コントロールの左上隅の座標を取得
        Dim location As New Point()
        'クライアント座標をスクリーン座標に変換
        location = PointToScreen(ClientRectangle.Location)
        'カーソルの座標を取得する
        cx = Cursor.Position.X
        cy = Cursor.Position.Y

        'ひとまず縦軸横軸Min,Max範囲外の場合、外側クリックとする
        If cx < location.X _
            Or location.X + Me.Width < cx _
            Or cy < location.Y _
            Or location.Y + Me.Height < cy Then
            resFlg = True
        End If

        Return resFlg
    End Function

End Class
