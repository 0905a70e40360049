' A date entry box built on ZalmenexTextBox that fixes the base input settings: numeric characters
' plus '/', upper case, no spaces, auto-convert on and at most 10 characters. Text goes through
' ConvertToDateFormat with ComplementYear and ComplementYearUnit on every Text assignment, so the
' Escape restore and the Up/Down writes are converted too. Entering focus saves the text for
' Escape. Up and Down step one part of a yyyy/MM/dd date, chosen by the caret. Validation replaces
' the text with its converted form, or keeps focus when conversion yields an empty string.
Imports System.ComponentModel
Imports System.Text.RegularExpressions
Imports ElreZo.controls.src.common
Imports ElreZo.controls.src.usaeltextbox
Imports System.Windows.Forms

''' <summary>ZalmenexTextBoxの日付入力特化型</summary>
Public Class ZalmenexDateTextBox
    Inherits ZalmenexTextBox

    Private _WorkText As String                                   'エスケープキー押下検知用作業バッファ
    Private _StrConverter As ConvertToDateFormat                  '文字列変換クラス 
    Private _ComplementYear As ConvertToDateFormat.ComplementYear '西暦比較用クラス       
    ''' <summary>
    ''' Passed together with _ComplementYear to every Convert call; the constructor sets it to Day.
    ''' </summary>
    Private _ComplementYearUnit As ConvertToDateFormat.ComplementYearUnit

#Region " コンストラクタ "

    ''' <summary>コンストラクタ(Windows フォーム デザイナで必要なコンストラクタ)</summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._StrConverter = New ConvertToDateFormat
        ' _StrConverter must exist before any Text assignment, because the Text setter calls it.
        ' The assignments below go through this class's Shadows setters, which write their fixed
        ' value to the base whatever is passed. MinLength and OnErrorFocusLeave are not shadowed,
        ' so they stay settable later.
        Me.AllowInputCharacter = New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        Me.CharacterCasing = CharacterCasing.Upper
        Me.CustomAllowInputCharacter = New Char() {"/"c}
        Me.ExMask = IZalmenexTextBox.ExMaskType.None
        Me.ImeMode = ImeMode.Disable
        Me.IsAllowInputSpace = False
        Me.IsAutoConvert = True
        Me.IsCustomAllowInputCharacter = True
        Me.IsRequired = False
        Me.MaxLength = 10
        Me.MinLength = 0
        Me.OnErrorFocusLeave = True
        Me.ComplementYear = ConvertToDateFormat.ComplementYear.Current
        Me.ComplementYearUnit = ConvertToDateFormat.ComplementYearUnit.Day

    End Sub

#End Region

#Region " プロパティ設定 "

    ''' <summary>テキストボックス内に表示文字列へアクセス</summary>
    Public Overloads Overrides Property Text() As String
        Get
            Return MyBase.Text
        End Get
        Set(ByVal value As String)
            ' Every assignment is converted with the current year settings before it reaches the
            ' base, including assignments made inside this class. Text can therefore read back
            ' differently from what was set.
            MyBase.Text = Me._StrConverter.Convert(value, Me._ComplementYear, Me._ComplementYearUnit)
        End Set
    End Property

    ''' <summary>年補完設定</summary>
    Public Overridable Property ComplementYear() As ConvertToDateFormat.ComplementYear
        Get
            Return MyClass._ComplementYear
        End Get
        Set(ByVal value As ConvertToDateFormat.ComplementYear)
            MyClass._ComplementYear = value
        End Set
    End Property

    ''' <summary>西暦の桁設定判定単位</summary>
    Public Overridable Property ComplementYearUnit() As ConvertToDateFormat.ComplementYearUnit
        Get
            Return MyClass._ComplementYearUnit
        End Get
        Set(ByVal value As ConvertToDateFormat.ComplementYearUnit)
            MyClass._ComplementYearUnit = value
        End Set
    End Property

    ''' <summary>IMEモードプロパティ</summary>
    Public Shadows Property ImeMode() As ImeMode
        Get
            ' These Shadows properties pin the value: the getter returns a constant and the setter
            ' discards its argument. They apply only through a ZalmenexDateTextBox reference;
            ' through a ZalmenexTextBox reference the base property is reached directly.
            Return ImeMode.Disable
        End Get
        Set(ByVal value As ImeMode)
            MyBase.ImeMode = ImeMode.Disable
        End Set
    End Property

    ''' <summary>入力文字プロパティ</summary>
    Public Shadows Property AllowInputCharacter As IZalmenexTextBox.InputCharacter()
        Get
            Return New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        End Get
        Set(ByVal value As IZalmenexTextBox.InputCharacter())
            MyBase.AllowInputCharacter = New IZalmenexTextBox.InputCharacter() {IZalmenexTextBox.InputCharacter.Numeric}
        End Set
    End Property

    ''' <summary>英字入力モードプロパティ</summary>
    Public Shadows Property CharacterCasing() As CharacterCasing
        Get
            Return CharacterCasing.Upper
        End Get
        Set(ByVal value As CharacterCasing)
            MyBase.CharacterCasing = CharacterCasing.Upper
        End Set
    End Property

    ''' <summary>スペース入力の可否</summary>
    Public Shadows Property IsAllowInputSpace() As Boolean
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            MyBase.IsAllowInputSpace = False
        End Set
    End Property

    ''' <summary>入力可能文字以外の入力文字を含んだまま画面から離れた際の自動変換可否</summary>
    Public Shadows Property IsAutoConvert() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            MyBase.IsAutoConvert = True
        End Set
    End Property

    ''' <summary>拡張マスクプロパティ</summary>
    Public Shadows Property ExMask() As IZalmenexTextBox.ExMaskType
        Get
            Return IZalmenexTextBox.ExMaskType.None
        End Get
        Set(ByVal value As IZalmenexTextBox.ExMaskType)
            MyBase.ExMask = IZalmenexTextBox.ExMaskType.None
        End Set
    End Property

    ''' <summary>必須項目か否か</summary>
    Public Shadows Property IsRequired() As Boolean
        Get
            Return False
        End Get
        Set(ByVal value As Boolean)
            MyBase.IsRequired = False
        End Set
    End Property

    ''' <summary>入力最大長プロパティ</summary>
    Public Shadows Property MaxLength() As Integer
        Get
            Return 10
        End Get
        Set(ByVal value As Integer)
            MyBase.MaxLength = 10
        End Set
    End Property

    ''' <summary>CustomAllowInputCharacter内設定文字のみ入力を許可する場合True/ 追加する場合、False</summary>
    Public Shadows Property IsCustomAllowInputCharacter As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            MyBase.IsCustomAllowInputCharacter = True
        End Set
    End Property

    ''' <summary>入力文字のみ許可するプロパティ </summary>
    Public Shadows Property CustomAllowInputCharacter() As Char()
        Get
            Return New Char() {"/"c}
        End Get
        Set(ByVal value As Char())
            MyBase.CustomAllowInputCharacter = New Char() {"/"c}
        End Set
    End Property

#End Region

#Region " イベント定義 "

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

    ''' <summary>
    ''' Runs on each focus entry, so Escape restores the value the box had when focus last arrived,
    ''' not the value it had when the form opened.
    ''' </summary>
    Protected Overrides Sub OnEnter(ByVal e As System.EventArgs)
        MyBase.OnEnter(e)

        ' フォーカスが来た時点の値を保持し、エスケープ入力時に書き戻す
        Me._WorkText = Me.Text

    End Sub

    ''' <summary>日付特化イベント定義</summary>
    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        MyBase.OnKeyDown(e)

        ' The base handler runs first. Escape writes the saved value back through the Text setter,
        ' which converts it again. Only the Up/Down branch marks the key as handled.
        Select Case e.KeyCode
            Case Keys.Escape
                'フォーカス時保持で検知した入力データを書き戻し
                Me.Text = Me._WorkText
            Case Keys.Up, Keys.Down
                Me.UpDownKeyEvent(e.KeyCode)
                e.Handled = True
        End Select

    End Sub

    Protected Overrides Sub OnKeyPress(e As System.Windows.Forms.KeyPressEventArgs)
        MyBase.OnKeyPress(e)
    End Sub

    ''' <summary>
    ''' Empty text always passes. Otherwise a non-empty converted form replaces the text. An empty
    ''' result cancels validation, so focus stays here and the whole text is selected for retyping.
    ''' This code never sets Cancel back to False, so a cancel already set by the base stays in
    ''' place.
    ''' </summary>
    Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
        MyBase.OnValidating(e)

        '空文字ならば処理なし。フォーカス遷移する
        If Me.Text.Length > 0 Then
            Dim tmpText As String = Me._StrConverter.Convert(Me.Text, Me._ComplementYear, Me._ComplementYearUnit)
            If tmpText.Length > 0 Then
                Me.Text = tmpText
            Else
                e.Cancel = True
                Me.SelectAll()
            End If
        End If

    End Sub

#End Region

    ''' <summary>上下キー押下時の処理</summary>
    Private Sub UpDownKeyEvent(ByVal pressKey As Keys)
        ' The pattern is unanchored, so text with extra characters around a yyyy/MM/dd run still
        ' matches. TryParse, which uses the current culture, must also succeed. Date.Parse below
        ' reads the same text, so it cannot fail once this check passes.
        Dim isNeedConv As Boolean = Regex.IsMatch(Me.Text, "\d{4}/\d{2}/\d{2}")
        Dim workText As String = Me.Text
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
            ' A full selection, such as the one left by SelectAll, sets position to the text
            ' length. That is 10 for 2024/01/15, which falls in the day range. Empty text never
            ' reaches this point, because the pattern needs digits.
            If Me.SelectionLength = Me.Text.Length Then
                '起動時全選択表示の場合
                position = Me.SelectionLength
            Else
                position = Me.SelectionStart
            End If

            Dim edittedDate As Date = Date.Parse(Me.Text)

            ' Caret ranges on yyyy/MM/dd: 0 to 4 step the year, 5 to 7 the month, and 8 and up the
            ' day. AddMonths and AddYears clamp the day to the target month, so the 31st stepped
            ' up from January lands on the last day of February. Stepping past year 1 or 9999
            ' leaves the date as it is.
            Try
                ' For example, 2024/02/29 with the caret at 2 and Down pressed takes AddYears(-1)
                ' and gives 2023/02/28. 2024/12/15 with the caret at 6 and Up pressed takes
                ' AddMonths(1) and gives 2025/01/15.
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
                Return
            End Try

            ' The new date is written through the converting Text setter. The caret then goes back
            ' to the same position, so repeated presses keep stepping the same part. After a full
            ' selection the caret lands at the end, which still steps the day.
            Me.Text = edittedDate.ToString("yyyy'/'MM'/'dd")
            Me.SelectionStart = position
        Else
            ' Empty text is filled with today's date and fully selected, so the next Up or Down
            ' steps the day. Non-empty text that fails the check is left unchanged.
            If Me.Text.Length = 0 Then
                Me.Text = Date.Today.ToString("yyyy'/'MM'/'dd")
                Me.SelectAll()
            End If
        End If

    End Sub

End Class
