' A settings object carrying the IZalmenexTextBox input, mask, length, IME and validation options
' for a text box. It is filled either through the eleven-argument constructor, which stores each
' argument unchanged, or one property at a time through overridable accessors that derived classes
' may change. ExMask is the only property whose stored form differs from its exposed type.
Imports ElreZo.controls.src.common

Namespace src.usaeltextbox
''' <summary>ZalmenexTextBoxのプロパティを定義する</summary>
Public Class ZalmenexTextBoxProperty
    Implements IZalmenexTextBox

    ''' <summary>
    ''' Plain settings holder for IZalmenexTextBox. Every property only reads or writes its backing
    ''' field. Nothing here checks or relates the values, so a MinLength above MaxLength is stored
    ''' as given. The parameterless constructor leaves each field at its type default: Nothing, 0,
    ''' False or the enum's zero value.
    ''' </summary>
    Private _AllowInputCharacter As IZalmenexTextBox.InputCharacter() '入力可能文字
    Private _CharacterCasing As CharacterCasing                    '英字入力モード
    Private _IsAllowInputSpace As Boolean                          'スペース入力の可否
    Private _IsAutoConvert As Boolean                              '入力可能文字以外の入力文字を含んだまま画面から離れた際の変換可否 
    ''' <summary>
    ''' Free-form mask text that nothing in this class interprets.
    ''' </summary>
    Private _Mask As String                                        'マスク
    Private _ExMask As String                                      '拡張マスク
    Private _MaxLength As Integer                                  '入力最大長
    Private _MinLength As Integer                                  '入力最小長
    Private _ImeMode As ImeMode                                    'IMEモード
    Private _OnErrorFocusLeave As Boolean                          'エラーの場合、フォーカス移動不可とする
    Private _IsValidateCheck As Boolean                            'ロストフォーカス時にバリデーションをチェックするか、しないか

    ''' <summary>コンストラクタ</summary>
    Public Sub New()
    End Sub

    ''' <summary>コンストラクタ</summary>
    ''' <param name="allowChar">入力可能文字</param>
    ''' <param name="charCase">英字入力モード</param>
    ''' <param name="isAllowSpace">スペース入力の可否</param>
    ''' <param name="isConvert">入力可能文字以外の入力文字を含んだまま画面から離れた際の変換可否</param>
    ''' <param name="maskStr">マスク</param>
    ''' <param name="maskType">拡張マスク</param>
    ''' <param name="maxLen">入力最大長</param>
    ''' <param name="minLen">入力最小長</param>
    ''' <param name="ime">IMEモード</param>
    ''' <param name="onErrFocusLeave">エラーの場合、フォーカス移動不可とする</param>
    ''' <param name="isValidateCheck">ロストフォーカス時にバリデーションをチェックするか、しないか</param>
    Public Sub New(ByVal allowChar As IZalmenexTextBox.InputCharacter(),
                    ByVal charCase As CharacterCasing,
                    ByVal isAllowSpace As Boolean,
                    ByVal isConvert As Boolean,
                    ByVal maskStr As String,
                    ByVal maskType As String,
                    ByVal maxLen As Integer,
                    ByVal minLen As Integer,
                    ByVal ime As ImeMode,
                    ByVal onErrFocusLeave As Boolean,
                    ByVal isValidateCheck As Boolean)
        ' The array is stored by reference, so later changes to the caller's array show up in
        ' AllowInputCharacter. maskType goes into _ExMask as given, so it must be numeric text for
        ' the ExMask getter to convert it.
        _AllowInputCharacter = allowChar
        _CharacterCasing = charCase
        _IsAllowInputSpace = isAllowSpace
        _IsAutoConvert = isConvert
        _Mask = maskStr
        _ExMask = maskType
        _MaxLength = maxLen
        _MinLength = minLen
        _ImeMode = ime
        _OnErrorFocusLeave = onErrFocusLeave
        _IsValidateCheck = isValidateCheck
    End Sub

#Region " IZalmenexTextBoxプロパティ定義 "

    ''' <summary>入力文字プロパティ</summary>
    Public Overridable Property AllowInputCharacter As IZalmenexTextBox.InputCharacter()
        Get
            ' Hands out the stored array itself, so a caller that edits it changes this object's
            ' setting.
            Return _AllowInputCharacter
        End Get
        Set(ByVal value As IZalmenexTextBox.InputCharacter())
            _AllowInputCharacter = value
        End Set
    End Property

    ''' <summary>英字入力モードプロパティ</summary>
    Public Overridable Property CharacterCasing As CharacterCasing
        Get
            Return _CharacterCasing
        End Get
        Set(ByVal value As CharacterCasing)
            _CharacterCasing = value
        End Set
    End Property

    ''' <summary>スペース入力の可否</summary>
    Public Overridable Property IsAllowInputSpace As Boolean
        Get
            Return _IsAllowInputSpace
        End Get
        Set(ByVal value As Boolean)
            _IsAllowInputSpace = value
        End Set
    End Property

    ''' <summary>入力可能文字以外の入力文字を含んだまま画面から離れた際の自動変換可否</summary>
    Public Overridable Property IsAutoConvert As Boolean
        Get
            Return _IsAutoConvert
        End Get
        Set(ByVal value As Boolean)
            _IsAutoConvert = value
        End Set
    End Property

    ''' <summary>マスクプロパティ</summary>
    Public Overridable Property Mask As String
        Get
            Return _Mask
        End Get
        Set(ByVal value As String)
            _Mask = value
        End Set
    End Property

    ''' <summary>拡張マスクプロパティ</summary>
    Public Overridable Property ExMask As IZalmenexTextBox.ExMaskType
        Get
            ' Stored as text. The setter writes the enum's numeric value with CStr, and the getter
            ' turns it back with CInt, so a value of 2 round-trips through "2". A Nothing field,
            ' as left by the parameterless constructor, reads as 0; non-numeric text throws
            ' InvalidCastException.
            Return CInt(_ExMask)
        End Get
        Set(ByVal value As IZalmenexTextBox.ExMaskType)
            _ExMask = CStr(value)
        End Set
    End Property

    ''' <summary>入力最大長プロパティ</summary>
    Public Overridable Property MaxLength As Integer
        Get
            Return _MaxLength
        End Get
        Set(ByVal value As Integer)
            _MaxLength = value
        End Set
    End Property

    ''' <summary>入力最小長プロパティ</summary>
    Public Overridable Property MinLength As Integer Implements IZalmenexTextBox.MinLength
        Get
            Return _MinLength
        End Get
        Set(ByVal value As Integer)
            _MinLength = value
        End Set
    End Property

    ''' <summary>IMEモードプロパティ</summary>
    Public Overridable Property ImeMode As ImeMode
        Get
            Return _ImeMode
        End Get
        Set(ByVal value As ImeMode)
            _ImeMode = value
        End Set
    End Property

    ''' <summary>エラーの場合、フォーカス移動不可とする</summary>
    Public Overridable Property OnErrorFocusLeave As Boolean Implements IZalmenexTextBox.OnErrorFocusLeave
        Get
            Return _OnErrorFocusLeave
        End Get
        Set(ByVal value As Boolean)
            _OnErrorFocusLeave = value
        End Set
    End Property

    ''' <summary>ロストフォーカス時にバリデーションをチェックするか、しないか</summary>
    Public Overridable Property IsValidateCheck As Boolean Implements IZalmenexTextBox.IsValidateCheck
        Get
            Return _IsValidateCheck
        End Get
        Set(ByVal value As Boolean)
            _IsValidateCheck = value
        End Set
    End Property
#End Region

End Class
End Namespace
