' Text box with two exclusive input modes chosen by ExMask. With no mask, OnKeyPress optionally
' converts case and checks each typed character against a regex built from AllowInputCharacter and
' the custom character list. OnValidating then applies the MinLength check, showing a pink
' background and a tooltip on failure. With a mask, setMaskText creates a MaskedTextProvider that
' owns the content: OnKeyPress and OnKeyDown edit it by position and redraw Text, and
' OnTextChanged pushes other Text assignments through it. Keys typed with Ctrl held skip both
' modes.
Imports ElreZo.controls.src.usaeltextbox
Imports System.Text.RegularExpressions
Imports System.ComponentModel

Public Class ZalmenexTextBox
    Implements IZalmenexTextBox

#Region "フィールド定数"
    ''' <summary>
    ''' Written lowercase and then upper- or lowercased in checkInputChar, so the letter range
    ''' follows CharacterCasing.
    ''' </summary>
    Const ALPHA As String = "[a-z]"
    Const NUMERIC As String = "[0-9]"
    Const NUMERICSYMBOL As String = "[\+|\-|\$|\%|\\|\,|\.]"
    Const KANA As String = "\p{IsKatakana}"
    Const HIRA As String = "\p{IsHiragana}"
    Const KANJI As String = "\p{IsCJKUnifiedIdeographs}"
    Const HANKANA As String = "[ｦ-ﾟ]"

#End Region

#Region "フィールド変数"
    ''' <summary>
    ''' Stays Nothing until ExMask is set to a mask, and is only used while a mask is active.
    ''' </summary>
    Private maskProvider As MaskedTextProvider
    Private ttp As ToolTip
    ''' <summary>
    ''' The last color assigned through BackColor, restored when the minimum-length error clears;
    ''' the visible color is Pink while the error shows.
    ''' </summary>
    Private _BackColor As Color
    ''' <summary>
    ''' Nothing by default, which with IsCustomAllowInputCharacter False lets checkInputChar accept
    ''' every character.
    ''' </summary>
    Private _AllowInputCharacter As IZalmenexTextBox.InputCharacter()
    Private _CharacterCasing As CharacterCasing
    Private _IsAllowInputSpace As Boolean
    Private _IsAutoConvert As Boolean
    Private _MinLength As Integer
    Private _Mask As String
    Private _ExMask As IZalmenexTextBox.ExMaskType
    Private _OnErrorFocusLeave As Boolean
    Private _IsValidateCheck As Boolean
    Private _IsRequired As Boolean
    Private _IsCustomAllowInputCharacter As Boolean
    Private _CustomAllowInputCharacter As Char()
#End Region

#Region "プロパティ"
    Public Overridable Property AllowInputCharacter As IZalmenexTextBox.InputCharacter()
        Set(value As IZalmenexTextBox.InputCharacter())
            _AllowInputCharacter = value
        End Set
        Get
            Return _AllowInputCharacter
        End Get
    End Property
    ''' <summary>
    ''' Hides TextBox.CharacterCasing and never writes the base value, so conversion happens only in
    ''' changeCharacterCase while IsAutoConvert is True.
    ''' </summary>
    Public Overridable Property CharacterCasing As CharacterCasing
        Set(value As CharacterCasing)
            _CharacterCasing = value
        End Set
        Get
            Return _CharacterCasing
        End Get
    End Property
    Public Overridable Property IsAllowInputSpace As Boolean
        Set(value As Boolean)
            _IsAllowInputSpace = value
        End Set
        Get
            Return _IsAllowInputSpace
        End Get
    End Property
    Public Overridable Property IsAutoConvert As Boolean
        Set(value As Boolean)
            _IsAutoConvert = value
        End Set
        Get
            Return _IsAutoConvert
        End Get
    End Property
    Public Overrides Property MaxLength As Integer
        Set(value As Integer)
            MyBase.MaxLength = value
        End Set
        Get
            Return MyBase.MaxLength
        End Get
    End Property
    Public Overridable Property MinLength As Integer Implements IZalmenexTextBox.MinLength
        Set(value As Integer)
            _MinLength = value
        End Set
        Get
            Return _MinLength
        End Get
    End Property
    Friend Property Mask As String
        Set(value As String)
            _Mask = value
        End Set
        Get
            Return _Mask
        End Get
    End Property
    Public Overridable Property ExMask As IZalmenexTextBox.ExMaskType
        Set(value As IZalmenexTextBox.ExMaskType)
            _ExMask = value
            ' Setting a mask replaces the current text with the empty mask display; setting None
            ' leaves both the provider and the text as they are.
            setMaskText()
        End Set
        Get
            Return _ExMask
        End Get
    End Property
    Public Overloads Property ImeMode As ImeMode
        Set(value As ImeMode)
            MyBase.ImeMode = value
        End Set
        Get
            Return MyBase.ImeMode
        End Get
    End Property
    Public Overridable Property OnErrorFocusLeave As Boolean Implements IZalmenexTextBox.OnErrorFocusLeave
        Set(value As Boolean)
            _OnErrorFocusLeave = value
        End Set
        Get
            Return _OnErrorFocusLeave
        End Get
    End Property
    <DefaultValue(True)>
    Public Overridable Property IsValidateCheck As Boolean Implements IZalmenexTextBox.IsValidateCheck
        Set(value As Boolean)
            _IsValidateCheck = value
        End Set
        Get
            Return _IsValidateCheck
        End Get
    End Property
    Public Overridable Property IsRequired As Boolean
        Set(value As Boolean)
            _IsRequired = value
            ' Going through BackColor also makes AliceBlue the stored restore color.
            setRequiredColor(value)
        End Set
        Get
            Return _IsRequired
        End Get
    End Property

    ''' <summary>
    ''' Hides the base BackColor so that each assignment is also remembered in _BackColor; the
    ''' getter reports the color actually shown.
    ''' </summary>
    Public Overloads Property BackColor As Color

        Set(value As Color)
            MyBase.BackColor = value
            _BackColor = value
        End Set
        Get
            Return MyBase.BackColor
        End Get
    End Property
    Public Overridable Property IsCustomAllowInputCharacter As Boolean
        Set(value As Boolean)
            _IsCustomAllowInputCharacter = value
        End Set
        Get
            Return _IsCustomAllowInputCharacter
        End Get
    End Property
    Public Overridable Property CustomAllowInputCharacter As Char()
        Set(value As Char())
            _CustomAllowInputCharacter = value
        End Set
        Get
            Return _CustomAllowInputCharacter
        End Get
    End Property
#End Region

    '''<summary>
    ''' コンストラクタ
    '''</summary>
    Public Sub New()
        '呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '初期化処理を追加します。
        _CharacterCasing = CharacterCasing.Normal
        _IsAllowInputSpace = True
        _IsAutoConvert = True
        _MinLength = 0
        _IsRequired = False
        _OnErrorFocusLeave = True
        _IsCustomAllowInputCharacter = False
        _IsValidateCheck = True
        ttp = New ToolTip

    End Sub

#Region "overrideメソッド"
    'IZalmenexTextBoxのカスタマイズ実装
    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

    End Sub

    ''' <summary>
    ''' キー押下
    ''' </summary>
    ''' <param name="e">キープレスイベント</param>
    Protected Overrides Sub OnKeyPress(e As KeyPressEventArgs)
        ' With Ctrl held the key is neither filtered nor routed to the mask.
        If ((Control.ModifierKeys And Keys.Control) = Keys.Control) Then

        ElseIf ExMask = IZalmenexTextBox.ExMaskType.None Then
            ' Backspace, Enter, Escape and the space characters bypass the character filter; only
            ' the spaces can be refused there.
            If isInputControlChar(e.KeyChar) Then
                e.Handled = checkInputSpace(e.KeyChar)
            Else
                If _IsAutoConvert Then
                    ' Conversion writes back into KeyChar before the check, so the filter sees the
                    ' converted character and the TextBox inserts it.
                    e.KeyChar = changeCharacterCase(e.KeyChar)
                End If

                e.Handled = checkInputChar(e.KeyChar)
            End If
        Else
            ' In masked mode the native insert is always suppressed, and inputCharMask writes the
            ' character through the provider instead.
            e.Handled = True
            Call inputCharMask(e.KeyChar)
        End If

        ' The base runs last so that KeyPress handlers and subclasses see the final Handled and
        ' KeyChar; ZalmenexDecimalTextBox relies on this order.
        MyBase.OnKeyPress(e)
    End Sub

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        MyBase.OnKeyDown(e)

        If ExMask <> IZalmenexTextBox.ExMaskType.None Then
            ' Only Delete is taken over in masked mode; other keys keep their default behavior.
            e.Handled = inputDelMask(e.KeyCode)
        End If
    End Sub

    Protected Overrides Sub OnValidating(e As CancelEventArgs)
        ' The length check runs only without a mask; a failure blocks leaving the box only when
        ' OnErrorFocusLeave is False.
        If _IsValidateCheck And _ExMask = IZalmenexTextBox.ExMaskType.None Then
            Dim isOk As Boolean = checkUnderLength()

            If Not isOk And Not _OnErrorFocusLeave Then
                e.Cancel = True
            End If
        End If

        MyBase.OnValidating(e)
    End Sub

    Protected Overrides Sub OnTextChanged(e As EventArgs)
        MyBase.OnTextChanged(e)

        If ExMask <> IZalmenexTextBox.ExMaskType.None Then
            ' The equality test ends the second TextChanged raised by the replacement below, and
            ' text the provider rejects stays as assigned.
            If Not MyBase.Text.Equals(maskProvider.ToDisplayString()) Then
                If maskProvider.Set(MyBase.Text) Then
                    MyBase.Text = maskProvider.ToDisplayString()
                End If
            End If
        End If
    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        ' Every focus entry selects the whole text, which the decimal subclass's whole-selection
        ' branches build on.
        Me.SelectAll()
    End Sub

#End Region

#Region "メソッド"
    Private Sub setMaskText()

        If ExMask = IZalmenexTextBox.ExMaskType.None Then
            Return
        End If

        Dim maskText As String

        ' '0' marks a required digit position in MaskedTextProvider; slashes and hyphens are
        ' literals the caret skips.
        Select Case ExMask
            Case IZalmenexTextBox.ExMaskType.DateYYMMDD
                maskText = "00/00/00"
            Case IZalmenexTextBox.ExMaskType.DateYYYYMMDD
                maskText = "0000/00/00"
            Case IZalmenexTextBox.ExMaskType.TelNumber
                maskText = "0000-0000-0000"
            Case IZalmenexTextBox.ExMaskType.ZipCode
                maskText = "000-0000"
            Case Else
                maskText = ""
        End Select

        maskProvider = New MaskedTextProvider(maskText)
        MyBase.Text = maskProvider.ToDisplayString()
    End Sub

#Region "カスタマイズメソッド"
    ''' <summary>
    ''' ファンクションキー入力時 文字入力マスク
    ''' </summary>
    ''' <param name="inputChar">入力文字</param>
    Private Sub inputCharMask(inputChar As Char)
        Dim nPointer As Integer = SelectionStart

        Select Case AscW(inputChar)

            Case Keys.Back
                If nPointer > 0 Then
                    ' A caret just after a literal clears the edit position before that literal.
                    If maskProvider.IsEditPosition(nPointer - 1) = False Then
                        nPointer = maskProvider.FindEditPositionFrom(nPointer - 1, False) + 1
                    End If
                    ' A space clears the position under the provider's default ResetOnSpace
                    ' setting. With "0000/00/00" and the caret at 8, just after the second slash,
                    ' position 6 is cleared.
                    Call maskProvider.Replace(" ", nPointer - 1)
                    nPointer = nPointer - 1

                    If maskProvider.IsAvailablePosition(nPointer - 1) = False Then
                        ' If the character before the new caret is a literal, the caret moves back
                        ' past it to just after the previous edit position.
                        nPointer = maskProvider.FindEditPositionFrom(nPointer - 1, False) + 1
                    End If
                End If

            ' Spaces are dropped in masked mode; the key has already been marked handled.
            Case Keys.Space
            Case Else
                If maskProvider.Replace(inputChar, nPointer) Then

                    ' The caret jumps to the next edit position after the one just filled,
                    ' skipping literals, or to the end when none is left. A rejected character,
                    ' such as a letter in a digit mask, changes nothing.
                    nPointer = maskProvider.FindEditPositionFrom(nPointer + 1, True)
                    If nPointer < 0 Then
                        nPointer = Text.Length
                    End If
                End If

        End Select

        ' Assigning the display string raises TextChanged, which finds it equal and leaves it
        ' alone; the caret is set afterwards because the assignment moves it.
        Text = maskProvider.ToDisplayString()
        Me.Select(nPointer, 0)

    End Sub

    Private Function inputDelMask(inputKey As Keys) As Boolean
        Dim bRet As Boolean = False

        If inputKey = Keys.Delete Then
            Dim nPointer As Integer = SelectionStart

            ' RemoveAt shifts the following characters left within the mask, and returning True
            ' suppresses the TextBox's own Delete.
            Call maskProvider.RemoveAt(nPointer)
            Text = maskProvider.ToDisplayString()

            Me.Select(nPointer, 0)
            bRet = True
        End If

        Return bRet
    End Function

    ''' <summary>
    ''' 制御キーかをチェック
    ''' </summary>
    ''' <param name="inputChar">入力されているキー値</param>
    ''' <returns>制御キーならTrue:そうでない場合False</returns>
    Private Function isInputControlChar(inputChar As Char) As Boolean
        ' Key codes compared as character codes: Back 8, Enter 13, Escape 27 and Space 32, plus
        ' 12288, which checkInputSpace handles like a space.
        Dim checkList As Integer() = {Keys.Back, Keys.Enter, Keys.Escape, Keys.Space, 12288}
        Dim bRet As Boolean = False

        For Each defaultChar As System.Int32 In checkList
            If AscW(inputChar) = defaultChar Then
                bRet = True
            End If
        Next

        Return bRet
    End Function

    ''' <summary>
    ''' スペースキー判定
    ''' </summary>
    ''' <param name="inputChar">入力されているキー値</param>
    ''' <returns>スペースキーで スペースを許可しない場合 True それ以外 False</returns>
    Private Function checkInputSpace(inputChar As Char) As Boolean
        Dim bRet As Boolean = False

        ' True rejects the character; only the two space characters can be rejected, and only
        ' while IsAllowInputSpace is False.
        If inputChar = " "c Or AscW(inputChar) = 12288 Then
            bRet = Not _IsAllowInputSpace
        End If

        Return bRet
    End Function

    ''' <summary>
    ''' 文字の大文字、小文字化
    ''' </summary>
    ''' <param name="inputChar">入力されているキー値</param>
    ''' <returns>変換済み文字</returns>
    Private Function changeCharacterCase(inputChar As Char) As Char
        Dim retChar As Char

        If _CharacterCasing = CharacterCasing.Lower Then
            retChar = Char.ToLower(inputChar)
        ElseIf _CharacterCasing = CharacterCasing.Upper Then
            retChar = Char.ToUpper(inputChar)
        Else
            retChar = inputChar
        End If

        Return retChar
    End Function

    ''' <summary>
    ''' 許容文字列かをチェック
    ''' </summary>
    ''' <param name="inputChar">入力されているキー値</param>
    ''' <returns>エラーからtrueを返却する</returns>
    Private Function checkInputChar(inputChar As String) As Boolean

        ' True means reject; with no allow list and no custom characters, every character is
        ' accepted.
        If _AllowInputCharacter Is Nothing AndAlso Not _IsCustomAllowInputCharacter Then
            Return False
        End If

        Dim bRet As Boolean = False
        Dim allowChar As IZalmenexTextBox.InputCharacter
        Dim regexChar As New Text.StringBuilder
        Dim regexString As Regex
        Dim checkFlag As Boolean = True

        ' Alternatives are joined by "|" between "^" and "+$", so each alternative tests the
        ' single character on its own. The decimal box yields "^[0-9]|[\.]+$", which accepts "5"
        ' and "." and rejects "a".
        regexChar.Append("^")

        ' A Nothing allow list is treated as empty, leaving only the custom characters to match.
        For Each allowChar In If(_AllowInputCharacter, New IZalmenexTextBox.InputCharacter() {})
            If regexChar.Length > 1 Then
                regexChar.Append("|")
            End If

            If allowChar = IZalmenexTextBox.InputCharacter.Alpha Then
                Dim tmpAlpha As String

                Select Case _CharacterCasing
                    Case CharacterCasing.Upper
                        tmpAlpha = ALPHA.ToUpper()
                    Case CharacterCasing.Lower
                        tmpAlpha = ALPHA.ToLower()
                    Case Else
                        ' 大文字小文字無視のパターン（ローカル変数を書き換え）
                        inputChar = inputChar.ToUpper()
                        ' With Normal casing the character is uppercased only for the match, so
                        ' either case passes while the inserted character keeps its case.
                        tmpAlpha = ALPHA.ToUpper()
                End Select

                regexChar.Append(tmpAlpha)
            End If
            If allowChar = IZalmenexTextBox.InputCharacter.Numeric Then
                regexChar.Append(NUMERIC)
            End If
            If allowChar = IZalmenexTextBox.InputCharacter.NumericSymbol Then
                regexChar.Append(NUMERICSYMBOL)
            End If
            If allowChar = IZalmenexTextBox.InputCharacter.Kana Then
                regexChar.Append(KANA)
            End If
            If allowChar = IZalmenexTextBox.InputCharacter.Hira Then
                regexChar.Append(HIRA)
            End If
            If allowChar = IZalmenexTextBox.InputCharacter.Hankana Then
                regexChar.Append(HANKANA)
            End If
            If allowChar = IZalmenexTextBox.InputCharacter.Japanese Then
                regexChar.Append(KANA)
                regexChar.Append("|")
                regexChar.Append(HIRA)
                regexChar.Append("|")
                regexChar.Append(KANJI)
            End If

            If allowChar = IZalmenexTextBox.InputCharacter.All Then
                ' All switches the check off entirely, whatever else the list or the custom
                ' characters contain.
                checkFlag = False
            End If
        Next

        If _IsCustomAllowInputCharacter Then
            Dim checkChar As Char
            Dim customChar As New Text.StringBuilder

            If regexChar.Length > 1 Then
                regexChar.Append("|")
            End If

            customChar.Append("[")
            For Each checkChar In CustomAllowInputCharacter
                ' Each custom character is escaped, so regex metacharacters such as the period
                ' match literally inside the class.
                customChar.Append(Regex.Escape(checkChar.ToString))
            Next
            customChar.Append("]")

            regexChar.Append(customChar)
        End If

        regexChar.Append("+$")

        If checkFlag Then
            regexString = New Regex(regexChar.ToString())
            bRet = Not regexString.IsMatch(inputChar)
        End If

        Return bRet
    End Function

    ''' <summary>
    ''' 規定文字数をチェック
    ''' </summary>
    ''' <returns>エラーからfalseを返却する</returns>
    Private Function checkUnderLength() As Boolean
        Dim retValue As Boolean = True

        ' 規定文字数が指定されて、ExMaskが無い場合（制御文字は除く）、に判定をする
        If _MinLength > 0 And ExMask = IZalmenexTextBox.ExMaskType.None Then
            ' An empty box is not a length error. With MinLength 4, "12" turns the box pink and
            ' shows the tooltip, while "" and "1234" restore the stored color.
            If MyBase.Text.Length < _MinLength And MyBase.Text.Length > 0 Then
                MyBase.BackColor = Color.Pink
                ttp.UseFading = False
                ttp.Show($"入力文字が規定文字数（{_MinLength}文字）に達していません", Me)
                ttp.Active = True
                retValue = False
            Else
                MyBase.BackColor = _BackColor
                ttp.Active = False
            End If
        End If

        Return retValue
    End Function

    ''' <summary>
    ''' Required項目を色分け
    ''' </summary>
    Private Sub setRequiredColor(value As Boolean)
        ' False leaves the color as it is, so clearing IsRequired does not undo AliceBlue.
        If value Then BackColor = Color.AliceBlue
    End Sub

#End Region
#End Region

End Class
