' A panel that pairs a date text box with a calendar button and wires the box's Enter and KeyDown
' events and its own Validating event for Escape restore, Up/Down stepping and completion. Text
' and the two color properties forward to the inner box. The Text setter converts through
' ConvertToDateFormat with the panel's year settings. The button opens a modal
' ZalmenexMonthCalendar tied to the box. Resizing keeps the box as wide as the panel minus the
' button, and the panel as tall as the box.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports ElreZo.controls.src.common
Imports ElreZo.controls.src.usaeltextbox
Imports System.Windows.Forms

''' <summary>ZalmenexTextBoxと専用ダイアログを叩く事で値キャリーするボタンをセットで使う複合Window部品</summary>
Public Class ZalmenexDateTimePicker
    Inherits Panel

    ''---------------- メンバー宣言 ----------------
    Private _ComplementYear As ConvertToDateFormat.ComplementYear '西暦比較用クラス       
    ''' <summary>
    ''' The inner box is a plain ZalmenexTextBox with the date settings copied in the designer. The
    ''' Escape, Up/Down and validation behaviour is supplied here through its events.
    ''' </summary>
    Private _ComplementYearUnit As ConvertToDateFormat.ComplementYearUnit

    Private _TabIndex As Integer
    Private _WorkText As String                                   'エスケープキー押下検知用作業バッファ
    Private _StrConverter As ConvertToDateFormat                  '文字列変換クラス 

    ''---------------- パブリックプロパティ ----------------
    ''' <summary>テキストボックス内に表示文字列へアクセス</summary>
    Public Overrides Property Text() As String
        Get
            ' Reads the inner box directly. Writes made inside this class to
            ' zalmenex_dtp_txtDate.Text bypass this converting setter.
            Return Me.zalmenex_dtp_txtDate.Text
        End Get
        Set(ByVal value As String)
            Me.zalmenex_dtp_txtDate.Text = Me._StrConverter.Convert(value, Me._ComplementYear, Me._ComplementYearUnit)
        End Set
    End Property

    ''' <summary>年補完をかける値</summary>
    Public Overridable Property ComplementYear() As controls.src.common.ConvertToDateFormat.ComplementYear
        Get
            Return Me._ComplementYear
        End Get
        Set(ByVal value As controls.src.common.ConvertToDateFormat.ComplementYear)
            Me._ComplementYear = value
        End Set
    End Property

    ''' <summary>年補完をかける値</summary>
    Public Overridable Property ComplementYearUnit() As controls.src.common.ConvertToDateFormat.ComplementYearUnit
        Get
            Return Me._ComplementYearUnit
        End Get
        Set(ByVal value As controls.src.common.ConvertToDateFormat.ComplementYearUnit)
            Me._ComplementYearUnit = value
        End Set
    End Property

    ''' <summary>テキスト背景色</summary>
    Public Property TextBackColor() As Drawing.Color
        Get
            Return Me.zalmenex_dtp_txtDate.BackColor
        End Get
        Set(ByVal value As Drawing.Color)
            Me.zalmenex_dtp_txtDate.BackColor = value
        End Set
    End Property

    ''' <summary>テキスト文字色</summary>
    Public Property TextForeColor() As Drawing.Color
        Get
            Return Me.zalmenex_dtp_txtDate.ForeColor
        End Get
        Set(ByVal value As Drawing.Color)
            Me.zalmenex_dtp_txtDate.ForeColor = value
        End Set
    End Property

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._StrConverter = New ConvertToDateFormat
        ' These are set after _StrConverter exists, which the Text setter needs. Current with Day
        ' matches ZalmenexDateTextBox's defaults.
        Me.ComplementYear = ConvertToDateFormat.ComplementYear.Current
        Me.ComplementYearUnit = ConvertToDateFormat.ComplementYearUnit.Day

    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnSizeChanged(e As EventArgs)
        MyBase.OnSizeChanged(e)

        ' Leaves a 1-pixel gap before the button: a 120-wide panel with a 22-wide button gives a
        ' 97-wide box. The panel's height is then pinned to the box's height. Setting Height
        ' raises this handler again, but the heights now match, so it stops there.
        Me.zalmenex_dtp_txtDate.Width = Me.Width - Me.zalmenex_dtp_btnCalendar.Width - 1

        If Me.Height <> Me.zalmenex_dtp_txtDate.Height Then
            Me.Height = Me.zalmenex_dtp_txtDate.Height
        End If

    End Sub

    Private Sub zalmenex_dtp_txtDate_Enter(sender As Object, e As EventArgs) Handles zalmenex_dtp_txtDate.Enter

        ' フォーカスが来た時点の値を保持し、エスケープ入力時に書き戻す
        Me._WorkText = Me.zalmenex_dtp_txtDate.Text

    End Sub

    ''' <summary>
    ''' Escape writes the saved text straight to the inner box, bypassing the panel's converting
    ''' Text setter.
    ''' </summary>
    Private Sub zalmenex_dtp_txtDate_KeyDown(sender As Object, e As KeyEventArgs) Handles zalmenex_dtp_txtDate.KeyDown

        Select Case e.KeyCode
            Case Keys.Escape
                'フォーカス時保持で検知した入力データを書き戻し
                Me.zalmenex_dtp_txtDate.Text = Me._WorkText
            Case Keys.Up, Keys.Down
                UpDownKeyEvent(e.KeyCode)
                e.Handled = True
        End Select

    End Sub

    Private Sub zalmenex_dtp_txtDate_KeyPress(sender As Object, e As KeyPressEventArgs) Handles zalmenex_dtp_txtDate.KeyPress

    End Sub

    ''' <summary>
    ''' Handles the panel's own Validating, so it runs when focus leaves the panel, not when focus
    ''' moves between the box and the button. Empty text passes. Non-empty text is replaced by its
    ''' converted form. If conversion returns an empty string, validation is cancelled and the text
    ''' is selected.
    ''' </summary>
    Private Sub ZalmenexDateTimePicker_Validating(sender As Object, e As CancelEventArgs) Handles Me.Validating


        '空文字ならば処理なし。フォーカス遷移する
        If Me.zalmenex_dtp_txtDate.Text.Length > 0 Then
            Dim tmpText As String = Me._StrConverter.Convert(Me.zalmenex_dtp_txtDate.Text, Me.ComplementYear, Me._ComplementYearUnit)
            If tmpText.Length > 0 Then
                Me.zalmenex_dtp_txtDate.Text = tmpText
            Else
                e.Cancel = True
                Me.zalmenex_dtp_txtDate.SelectAll()
            End If
        End If

    End Sub

    ''' <summary>カレンダーボタンイベント</summary>
    Private Sub zalmenex_dtp_btnCalendar_Click(sender As Object, e As EventArgs) Handles zalmenex_dtp_btnCalendar.Click

        'コントロールの左上隅の座標を取得
        Dim location As New Point()
        'クライアント座標をスクリーン座標に変換
        location = Me.zalmenex_dtp_btnCalendar.PointToScreen(Me.zalmenex_dtp_btnCalendar.ClientRectangle.Location)

        '下1コマ分ずらす
        location.Y += Me.zalmenex_dtp_btnCalendar.Height

        'ひとまず定規で測って設置
        '右側画面外回避
        If location.X > 900 Then location.X -= 670
        '下画面外回避
        If location.Y > 600 Then location.Y -= 188


        ' location is the button's screen top-left moved down by its height, then shifted by the
        ' fixed thresholds. For example, a button at screen (950, 300) that is 20 high gives (950,
        ' 320), and X above 900 then moves it to (280, 320). The calendar form receives the inner
        ' box and is placed manually at that point.
        Dim frm As New ZalmenexMonthCalendar(Me.zalmenex_dtp_txtDate)

        frm.StartPosition = FormStartPosition.Manual
        frm.Location = location
        ' ShowDialog blocks until the calendar closes. A form shown this way is not disposed on
        ' close, so it is disposed here, and focus then returns to the inner box.
        frm.ShowDialog(Me)
        frm.Dispose()
        Me.zalmenex_dtp_txtDate.Focus()

    End Sub

    ''' <summary>
    ''' Sums the Location of this control and of every ancestor up to the top-level form, where each
    ''' Location is relative to its parent's client area. For example, this control at (10, 20) in a
    ''' panel at (5, 5) on a form at (100, 100) gives (115, 125).
    ''' </summary>
    Private Function parentLocation() As Point
        'コントロールの左上隅の座標を取得
        Dim location As New Point(Me.Location)

        '現在のコントロール
        Dim preCtrl As Control = Me

        '上位親コントロールを探索
        Do While IsNothing(preCtrl.Parent) = False

            preCtrl = preCtrl.Parent

            location.X += preCtrl.Location.X
            location.Y += preCtrl.Location.Y

        Loop

        Return location
    End Function

    ''' <summary>上下キー押下時の処理</summary>
    Private Sub UpDownKeyEvent(ByVal pressKey As Keys)
        ' Same stepping rules as ZalmenexDateTextBox. The unanchored pattern is combined with
        ' TryParse. Caret 0 to 4 steps the year, 5 to 7 the month, and 8 and up or a full
        ' selection the day.
        Dim isNeedConv As Boolean = Regex.IsMatch(Me.zalmenex_dtp_txtDate.Text, "\d{4}/\d{2}/\d{2}")
        Dim workText As String = Me.zalmenex_dtp_txtDate.Text
        Dim tmpDate As Date = Nothing
        Dim isNeedConvert As Boolean = (isNeedConv And Date.TryParse(workText, tmpDate))
        If isNeedConvert Then
            Dim increment As Integer
            If pressKey = Keys.Up Then
                increment = 1
            Else
                increment = -1
            End If

            Dim position As Integer
            ' A full selection gives position 10 for 2024/01/15, which is the day range. Empty
            ' text fails the pattern and goes to the else branch, which fills in today's date and
            ' selects all.
            If Me.zalmenex_dtp_txtDate.SelectionLength = Me.zalmenex_dtp_txtDate.Text.Length Then
                '起動時全選択表示の場合
                position = Me.zalmenex_dtp_txtDate.SelectionLength
            Else
                position = Me.zalmenex_dtp_txtDate.SelectionStart
            End If

            Dim edittedDate As Date = Date.Parse(Me.zalmenex_dtp_txtDate.Text)

            Try
                If position <= 4 Then
                    '年移動
                    edittedDate = edittedDate.AddYears(increment)
                ElseIf 4 < position And position < 8 Then
                    '月移動
                    edittedDate = edittedDate.AddMonths(increment)
                Else
                    '日移動
                    edittedDate = edittedDate.AddDays(increment)
                End If
            Catch ex As ArgumentOutOfRangeException
                ' Stepping past year 1 or 9999 leaves the date as it is.
                Return
            End Try

            ' Written straight to the inner box without the panel's converter. The caret returns
            ' to position, so the next press steps the same part.
            Me.zalmenex_dtp_txtDate.Text = edittedDate.ToString("yyyy'/'MM'/'dd")
            Me.zalmenex_dtp_txtDate.SelectionStart = position
        Else
            If Me.zalmenex_dtp_txtDate.Text.Length = 0 Then
                Me.zalmenex_dtp_txtDate.Text = Date.Today.ToString("yyyy'/'MM'/'dd")
                Me.zalmenex_dtp_txtDate.SelectAll()
            End If
        End If

    End Sub

End Class
