' Decimal number entry built on ZalmenexTextBox. The constructor limits the base key filter to
' digits plus the period, so the base OnKeyPress rejects every other printable character before
' this class sees the key. Accepted period, Backspace and digit keys, and Delete from OnKeyDown,
' then go to the push functions. These may rewrite Text and the caret themselves, and they return
' False to suppress the control's own edit. IntegralMaxLength and DecimallMaxLength bound the two
' parts through checkMaxLength and pushPeriodKey, and OnValidating finally rewrites the text as a
' normalized number.
Imports ElreZo.controls.src.usaeltextbox
Imports ElreZo.controls.src.common
Imports System.ComponentModel

''' <summary>
''' Numeric box that allows at most one period. The fixed properties shadow the base ones and ignore
''' assigned values. Code holding a ZalmenexTextBox reference still reaches the base properties.
''' </summary>
Public Class ZalmenexDecimalTextBox
    Inherits ZalmenexTextBox

#Region "フィールド定数"
    ''' <summary>
    ''' Serves both as the only extra character the base filter admits and as the separator that the
    ''' push functions and checkMaxLength search for.
    ''' </summary>
    Const PERIOD As Char = "."c
#End Region

#Region "フィールド変数"
    Private _WorkText As String
    Private _StrConverter As ConvertToDateFormat
    ''' <summary>
    ''' Part limits read by checkMaxLength and pushPeriodKey; each defaults to 0, and any value of 0
    ''' or below disables that part's check.
    ''' </summary>
    Private _IntegralMaxLength As Integer
    Private _DecimallMaxLength As Integer
#End Region

#Region "プロパティ"
    '''<summary>
    ''' 小数点以外の整数部最大文字数
    '''</summary>
    Public Overloads Property IntegralMaxLength As Integer
        Set(value As Integer)
            _IntegralMaxLength = value
        End Set
        Get
            Return _IntegralMaxLength
        End Get
    End Property

    '''<summary>
    ''' 小数点以降の少数部最大文字数
    '''</summary>
    Public Overloads Property DecimallMaxLength As Integer
        Set(value As Integer)
            _DecimallMaxLength = value
        End Set
        Get
            Return _DecimallMaxLength
        End Get
    End Property

    '''<summary>
    ''' 全配置可能文字数(readonly, 変更不可)
    '''</summary>
    Public Overloads Property MaxLength As Integer
        Get
            ' Derived size: both part limits plus one for the period, so 5 and 2 report 8, and
            ' with neither limit set it reports 1. The setter discards the value and sets the base
            ' limit to 0, the TextBox setting for no fixed limit.
            Return _IntegralMaxLength + _DecimallMaxLength + 1
        End Get
        Set(value As Integer)
            MyBase.MaxLength = 0
        End Set
    End Property

    ''' <summary>
    ''' 右寄せ(readonly, 変更不可)
    ''' </summary>
    ''' <returns></returns>
    Public Overloads Property TextAlign As HorizontalAlignment
        Get
            Return HorizontalAlignment.Right
        End Get
        Set(value As HorizontalAlignment)
            MyBase.TextAlign = HorizontalAlignment.Right
        End Set
    End Property

    ''' <summary>
    ''' 日本語入力無効
    ''' </summary>
    ''' <returns></returns>
    Public Overloads Property ImeMode As ImeMode
        Get
            Return ImeMode.Disable
        End Get
        Set(value As ImeMode)
            MyBase.ImeMode = ImeMode.Disable
        End Set
    End Property

    Public Overloads Property AllowInputCharacter As IZalmenexTextBox.InputCharacter()
        Get
            ' A new array is built on every read, so changing the returned array does not alter
            ' the filter.
            Return New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        End Get
        Set(value As IZalmenexTextBox.InputCharacter())
            MyBase.AllowInputCharacter = New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        End Set
    End Property

    Public Overloads Property CustomAllowInputCharacter As Char()
        Get
            ' Together with IsCustomAllowInputCharacter being True, this makes the base regex
            ' accept the period as its only non-digit character.
            Return New Char() {PERIOD}
        End Get
        Set(value As Char())
            MyBase.CustomAllowInputCharacter = New Char() {PERIOD}
        End Set
    End Property

    Public Overloads Property ExMask As IZalmenexTextBox.ExMaskType
        Get
            Return IZalmenexTextBox.ExMaskType.None
        End Get
        Set(value As IZalmenexTextBox.ExMaskType)
            ' With any other mask, the base OnKeyPress suppresses every key and feeds it to the
            ' mask provider, so none of the push functions here would run.
            MyBase.ExMask = IZalmenexTextBox.ExMaskType.None
        End Set
    End Property

    Public Overloads Property IsAllowInputSpace As Boolean
        Get
            Return False
        End Get
        Set(value As Boolean)
            MyBase.IsAllowInputSpace = False
        End Set
    End Property

    Public Overloads Property IsCustomAllowInputCharacter As Boolean
        Get
            Return True
        End Get
        Set(value As Boolean)
            MyBase.IsCustomAllowInputCharacter = True
        End Set
    End Property

#End Region

    '''<summary>
    ''' コンストラクタ
    '''</summary>
    Public Sub New()
        '呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '初期化処理を追加します。
        _StrConverter = New ConvertToDateFormat
        ' Each assignment resolves to this class's shadowing property where one exists, so the
        ' fixed values reach the base fields that the key filter reads; CharacterCasing,
        ' IsAutoConvert, IsRequired and OnErrorFocusLeave go straight to the base.
        AllowInputCharacter = New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        CharacterCasing = CharacterCasing.Upper
        CustomAllowInputCharacter = New Char() {PERIOD}
        ExMask = IZalmenexTextBox.ExMaskType.None
        ImeMode = ImeMode.Disable
        IsAllowInputSpace = False
        IsAutoConvert = True
        IsCustomAllowInputCharacter = True
        ' False leaves the background untouched, since the base only recolors when IsRequired is
        ' True.
        IsRequired = False
        ' With this True, a base minimum-length failure never cancels leaving the box.
        OnErrorFocusLeave = True
        TextAlign = HorizontalAlignment.Right

    End Sub

#Region "overrideメソッド"
    'IZalmenexTextBoxのカスタマイズ実装
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

    ''' <summary>
    ''' キー押下（キーダウン）
    ''' </summary>
    ''' <param name="e">キープレスイベント</param>
    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)
        ' Handled may already be True from the base or from a KeyDown handler; such keys are left
        ' alone.
        If e.Handled Then
            Return
        End If
        Select Case e.KeyCode
            Case Keys.Delete
                ' False means pushDeleteKey has already rewritten Text, so the TextBox's own
                ' Delete is suppressed.
                e.Handled = Not pushDeleteKey()
        End Select
    End Sub

    ''' <summary>
    ''' キー押下（キープレス）
    ''' </summary>
    ''' <param name="e">キープレスイベント</param>
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        MyBase.OnKeyPress(e)
        ' The base filter has already run, so any character other than a digit, the period or a
        ' control character arrives here with Handled True and stays rejected.
        If e.Handled Then
            Return
        End If
        Select Case AscW(e.KeyChar)
            Case AscW(PERIOD)
                e.Handled = Not pushPeriodKey()
                Return
            ' Keys.Back has the same code as the backspace character, so this compares against the
            ' typed character.
            Case Keys.Back
                e.Handled = Not pushBackSpaceKey()
            Case Else
                ' Other control characters, such as Enter or Escape, fall through with Handled
                ' unchanged.
                If IsNumeric(e.KeyChar) Then
                    e.Handled = Not pushNumericKey(e.KeyChar)
                    Return
                End If
        End Select
    End Sub

    Protected Overrides Sub OnValidating(e As CancelEventArgs)
        ' Base validation, the minimum-length check, runs first; the rewrite below happens whether
        ' or not it cancelled.
        MyBase.OnValidating(e)
        Dim converted As Double
        Dim exact As Decimal
        ' The format drops trailing fractional zeros and a bare trailing period, so "0012.300"
        ' becomes "12.3" and "7." becomes "7"; parsing follows the current culture.
        If Decimal.TryParse(Text, exact) Then
            Text = exact.ToString("0.############################")
        ElseIf Double.TryParse(Text, converted) Then
            Text = converted.ToString
        Else
            ' Anything unparsable, including an empty box, becomes empty.
            Text = ""
        End If
    End Sub

#End Region

#Region "キー押下処理実装メソッド"

    ''' <summary>
    ''' DELETEキー押下時
    ''' </summary>
    ''' <returns>不正な操作の場合false</returns>
    Private Function pushDeleteKey() As Boolean
        Dim intPeriod As Integer = Text.IndexOf(PERIOD)
        ' A whole-text selection, and an empty box where both lengths are 0, falls through to True
        ' so the TextBox deletes normally.
        If Me.SelectionLength = Text.Length Then
            ' 全選択するとテキストがクリアされる
        ElseIf Me.SelectionStart = 0 Then
            ' 選択位置がテキスト先頭位置
            If intPeriod = 1 Then
                ' Deleting the single integral digit would leave a leading period, so the digit is
                ' swapped for "0": "5.25" with the caret at 0 becomes "0.25". The caret is then
                ' put back at 1 because assigning Text moves it.
                Text = Text.Remove(0, 1)
                Text = "0" & Text
                Me.SelectionStart = 1
                Return False
            End If
        ElseIf Text.Length = Me.SelectionStart Then
            ' 選択位置がテキスト末尾位置
            If Text.Chars(Me.SelectionStart - 1).Equals(PERIOD) Then
                ' The caret steps back onto the trailing period, and returning True lets Delete
                ' remove it: "12." becomes "12".
                Me.SelectionStart = Me.SelectionStart - 1
            End If
        Else
            ' 選択位置がテキスト先頭及び末尾位置以外
            If Text.Chars(Me.SelectionStart).Equals(PERIOD) Then
                ' Delete never removes a period in the middle; the caret skips past it, so "1.23"
                ' with the caret at 1 loses the "2" and becomes "1.3".
                Me.SelectionStart = Me.SelectionStart + 1
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' BackSpaceキー押下時
    ''' </summary>
    ''' <returns>不正な操作の場合false</returns>
    Private Function pushBackSpaceKey() As Boolean
        Dim intPeriod As Integer = Text.IndexOf(PERIOD)
        If Me.SelectionLength = Text.Length Then
            ' 全選択するとテキストがクリアされる
        ElseIf intPeriod < 0 Or Me.SelectionStart <= intPeriod Then
            ' 小数点の有無に関わらず選択位置が小数点以前の場合
            ' 先頭に0を補完する（例："1.23"⇒".23"+BackSpace -> "0.23")
            If intPeriod = 1 And (Me.SelectionStart > 0 Or Me.SelectionLength > 0) Then
                ' Applies when the caret is at 1, or at 0 with a partial selection; putting "0" in
                ' place of the first character keeps the period from ending up first.
                Text = "0" & Text.Substring(1)
                Return False
            End If
        Else
            ' 選択位置が小数点の場合
            If Me.SelectionStart - 1 = intPeriod Then
                ' Backspace just after the period never removes it, because the caret steps back
                ' before it. With a longer integral part, the default Backspace then deletes the
                ' last integral digit: "12.3" with the caret at 3 becomes "1.3".
                Me.SelectionStart = Me.SelectionStart - 1
                If Me.SelectionStart = 1 Then
                    ' 選択位置のひとつ前がテキスト先頭
                    If Text.Chars(Me.SelectionStart - 1).Equals("0"c) Then
                        ' 先頭が0なので状態変更無し("0123"⇒"0。123"+BS -> "0123")
                    Else
                        ' 先頭が0ではないので整数部先頭に0を補完
                        '（例："0.23"⇒".23"+BackSpace -> ".23"⇒"0.23"）
                        Text = "0" & Text.Substring(1)
                    End If
                    ' With a one-digit integral part the key is suppressed either way: "5.23" with
                    ' the caret at 2 becomes "0.23", while "0.23" keeps its text and only the
                    ' caret moves.
                    Return False
                End If
            End If
            ' 選択位置が小数点ではない、かつ、
            ' 小数点を削除すると少数部がひとつに成る場合、少数を非表示にする
            ' （例："1.23" + BackSpace + BackSpace -> "1.2"⇒"1"）
            If Me.SelectionStart = Text.Length And (Me.SelectionStart - 2) = intPeriod Then
                ' Applies only with the caret at the end and exactly one fractional digit. Both
                ' that digit and the period are cut, and the caret is put back at the end because
                ' assigning Text moves it.
                Text = Text.Remove(Text.Length - 2)
                Me.SelectionStart = Text.Length
                Return False
            End If
        End If
        Return True
    End Function

    ''' <summary>
    ''' “.”キー押下時
    ''' </summary>
    ''' <returns>不正な操作の場合false</returns>
    Private Function pushPeriodKey() As Boolean
        ' A whole-text selection, or an empty box, is cleared first, so the branches below then
        ' produce "0.".
        If Me.SelectionLength = Text.Length Then
            ' 全選択するとテキストがクリアされる
            Me.Clear()
        End If
        If Text.Contains(PERIOD) Then
            ' 小数点を既に含む場合、次の文字の先頭にポインタを移動
            Me.SelectionStart = Text.IndexOf(PERIOD) + 1
            ' A second period is never inserted; pressing the key only moves the caret to just
            ' after the existing one.
            Return False
        ElseIf Me.SelectionStart = 0 Then
            ' ポインタがテキスト先頭
            If _DecimallMaxLength > 0 And _DecimallMaxLength < Text.Length Then
            Else
                ' 小数部の場合、テキストに0を補完して"0."と表示
                Text = "0" & PERIOD & Text
                ' "25" with the caret at 0 becomes "0.25" with the caret at the end; the prefix is
                ' skipped when the text is already longer than the decimal limit.
                Me.SelectionStart = Text.Length
            End If
            ' Either way the key itself is suppressed, because any period has already been
            ' inserted by code.
            Return False
        ElseIf (_IntegralMaxLength > 0 And _IntegralMaxLength < Me.SelectionStart) Or (_DecimallMaxLength > 0 And _DecimallMaxLength < Text.Length - Me.SelectionStart) Then
            ' Rejects a period that would leave more integral digits before it, or more fractional
            ' digits after it, than allowed; equal counts pass. With limits 3 and 2, "12345"
            ' accepts the period at caret 3, giving "123.45", but not at caret 4.
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' 数値キー押下時
    ''' </summary>
    ''' <returns>不正な操作の場合false</returns>
    Private Function pushNumericKey(inputChar As Char) As Boolean
        Dim intPeriod As Integer = Text.IndexOf(PERIOD)
        ' With a single leading zero before the period and the caret after it, the length check is
        ' skipped, and that zero is dropped so a nonzero digit replaces it.
        If intPeriod = 1 AndAlso Me.SelectionStart = 1 AndAlso Text.Chars(0).Equals("0"c) Then
            ' 入力値が0の場合のみ小数部が非表示
            If Not inputChar.Equals("0"c) Then
                ' 初期文字0を削除する
                Text = Text.Remove(0, 1)
            End If
        Else
            ' Otherwise the part the caret is in must still have room.
            If Not checkMaxLength() Then
                Return False
            End If
        End If
        If Text.Length > 0 And inputChar = "0"c Then
            ' テキスト先頭及び（テキスト先頭のゼロの次）では"0"を指定できない
            If Me.SelectionStart = 0 Or (Me.SelectionStart = 1 And Text.Chars(0).Equals("0"c)) Then
                ' A leading zero is refused once the box has text, and so is a zero right after a
                ' leading zero. So "0.25" with the caret at 1 and "0" typed stays unchanged, while
                ' an empty box still accepts "0".
                Return False
            End If
        End If
        ' After the leading zero is dropped, assigning Text has put the caret at the start, so the
        ' accepted digit is inserted there: "0.25" with the caret at 1 and "7" typed gives "7.25".
        Return True
    End Function

#End Region

    ''' <summary>
    ''' マスク処理(整数部と小数点部の文字長をチェック)
    ''' </summary>
    ''' <returns>boolean 文字数制限を超過する入力の場合False</returns>
    Private Function checkMaxLength() As Boolean
        Dim maxLength As Integer
        Dim actualLength As Integer
        Dim strList As String() = Text.Split(PERIOD)
        ' A caret at or before the period counts as integral input, e.g. "12.5" with the caret at
        ' 2.
        If strList.Length = 1 Or Me.SelectionStart <= strList(0).Length Then
            ' 整数部の有効文字数
            maxLength = _IntegralMaxLength
            actualLength = strList(0).Length
        Else
            ' 小数部の有効文字数
            maxLength = _DecimallMaxLength
            actualLength = strList(1).Length
        End If
        ' A part is full once its current length reaches the limit, and selected characters still
        ' count. With a fractional limit of 2, "1.25" with the caret at 4 rejects another digit.
        Return Not (maxLength > 0 And actualLength >= maxLength)
    End Function

End Class
