' Declares the contract a text box control implements: a minimum input length, focus and
' validation flags, and nested enumerations for half/full-width input, input masks and allowed
' character classes.
Namespace src.usaeltextbox
'********************************************************************************
''' <summary>
''' ZalmenexTextBox制御インターフェース
''' </summary>
'''********************************************************************************/
Public Interface IZalmenexTextBox
	''' <summary>
	''' 最小入力文字数
	''' </summary>
	Property MinLength() As Integer

#Region "区分を表す列挙型"
	Enum inputHalfOrFullType
		Half = 1
		Full = 2
		Both = 4
	End Enum
#End Region

#Region "列挙型"
	''' <summary>
	''' None is 0, so an uninitialized field of this type means no mask.
	''' </summary>
	Enum ExMaskType
		None = 0
		DateYYYYMMDD = 1
		DateYYMMDD = 2
		ZipCode = 3
		TelNumber = 4
	End Enum
#End Region


#Region "列挙型"
	''' <summary>
	''' All is 0, so an uninitialized field of this type allows every character class.
	''' </summary>
	Enum InputCharacter
		All = 0
		Alpha = 1
		Numeric = 2
		NumericSymbol = 3
		Kana = 4
		Hira = 5
		Hankana = 6
		Japanese = 7
		DateString = 8
	End Enum
#End Region

	''' <summary>
	''' フォーカス喪失不能
	''' </summary>
    Property OnErrorFocusLeave() As Boolean

	''' <summary>
	''' IsValidateCheck
	''' </summary>
    Property IsValidateCheck() As Boolean
End Interface
End Namespace
