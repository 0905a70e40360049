Imports ElreZo.controls
Imports ExMaskType = ElreZo.controls.src.usaeltextbox.IZalmenexTextBox.ExMaskType
Imports InputCharacter = ElreZo.controls.src.usaeltextbox.IZalmenexTextBox.InputCharacter
Imports YearRule = ElreZo.controls.src.common.ConvertToDateFormat.ComplementYear
Imports YearUnit = ElreZo.controls.src.common.ConvertToDateFormat.ComplementYearUnit

''' <summary>ZalmenexTextBox, its masks, ZalmenexDateTextBox and ZalmenexDecimalTextBox.</summary>
Public Class TextBoxTests
    Inherits UiTest

    Private ReadOnly other As New TextBox With {.Top = 40}

    <Fact>
    Public Sub TextBoxFiltersTypedCharacters()
        Dim box = Shown(New ZalmenexTextBox With {
            .AllowInputCharacter = {InputCharacter.Alpha, InputCharacter.Numeric},
            .CharacterCasing = CharacterCasing.Upper, .IsAllowInputSpace = False,
            .IsCustomAllowInputCharacter = True, .CustomAllowInputCharacter = {"-"c}})
        ' The space, "_", "!" and the character &H3000 are dropped, "-" passes as a custom
        ' character, and letters are upper-cased.
        Type(box, "ab 1-_!" & ChrW(&H3000) & "c")
        Assert.Equal("AB1-C", box.Text)
    End Sub

    <Theory>
    <InlineData(InputCharacter.Alpha, CharacterCasing.Normal, "aB1", "aB")>
    <InlineData(InputCharacter.Alpha, CharacterCasing.Lower, "aB1", "ab")>
    <InlineData(InputCharacter.NumericSymbol, CharacterCasing.Normal, "1+-$%\,.|a", "+-$%\,.|")>
    <InlineData(InputCharacter.Kana, CharacterCasing.Normal, "あア漢ｱ", "ア")>
    <InlineData(InputCharacter.Hira, CharacterCasing.Normal, "あア漢ｱ", "あ")>
    <InlineData(InputCharacter.Hankana, CharacterCasing.Normal, "あア漢ｱ", "ｱ")>
    <InlineData(InputCharacter.Japanese, CharacterCasing.Normal, "あア漢ｱa", "あア漢")>
    <InlineData(InputCharacter.All, CharacterCasing.Normal, "a1あ!", "a1あ!")>
    Public Sub TextBoxAllowsEachCharacterKind(kind As InputCharacter, casing As CharacterCasing, typed As String, expected As String)
        ' NumericSymbol admits the symbols but not the digits themselves. Japanese admits
        ' hiragana, katakana and kanji but not half-width kana or Latin letters.
        Dim box = Shown(New ZalmenexTextBox With {.AllowInputCharacter = {kind}, .CharacterCasing = casing})
        Type(box, typed)
        Assert.Equal(expected, box.Text)
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub ShortInputTurnsPinkAndHoldsFocusUnlessLeaveAllowed(leaveAllowed As Boolean)
        Dim box = Shown(New ZalmenexTextBox With {.MinLength = 4, .IsRequired = True, .OnErrorFocusLeave = leaveAllowed}, other)
        ' The AliceBlue back colour goes with IsRequired; Pink marks a value shorter than
        ' MinLength after an attempt to leave.
        Assert.Equal(Color.AliceBlue, box.BackColor)
        FocusOn(box)
        Type(box, "123")
        ' FocusOn reports whether focus actually moved, which is what OnErrorFocusLeave decides
        ' here.
        Assert.Equal(leaveAllowed, FocusOn(other))
        Assert.Equal(Color.Pink, box.BackColor)
        ' Text set directly to 4 characters clears the error at the next leave.
        box.Text = "1234"
        FocusOn(box)
        Assert.True(FocusOn(other))
        Assert.Equal(Color.AliceBlue, box.BackColor)
    End Sub

    <Theory>
    <InlineData(ExMaskType.DateYYMMDD, "240315", "24/03/15")>
    <InlineData(ExMaskType.DateYYYYMMDD, "20240315", "2024/03/15")>
    <InlineData(ExMaskType.ZipCode, "1a23 4567", "123-4567")>
    <InlineData(ExMaskType.TelNumber, "090123456789", "0901-2345-6789")>
    Public Sub MaskPlacesTypedDigits(mask As ExMaskType, typed As String, expected As String)
        Dim box = Shown(New ZalmenexTextBox With {.ExMask = mask})
        ' Only digits fill the mask's places, so in "1a23 4567" the letter and the space are
        ' dropped.
        Type(box, typed)
        Assert.Equal(expected, box.Text)
    End Sub

    <Fact>
    Public Sub MaskBackspaceStepsOverLiteralAndDeleteShiftsLeft()
        Dim box = Shown(New ZalmenexTextBox With {.ExMask = ExMaskType.DateYYMMDD})
        Type(box, "123456")
        ' The text is now "12/34/56" and caret 4 sits after the 3. Backspace blanks the 3 to "_"
        ' and the caret moves to 2, stepping over the "/".
        Caret(box, 4)
        Type(box, ChrW(8))
        Assert.Equal("12/_4/56", box.Text)
        Assert.Equal(2, box.SelectionStart)
        Caret(box, 3)
        ' Delete at 3 removes the "_" and shifts the following digits left across the literals,
        ' leaving "_" in the last place.
        Press(box, Keys.Delete)
        Assert.Equal("12/45/6_", box.Text)
    End Sub

    <Fact>
    Public Sub MaskReformatsTextSetFromOutside()
        Dim box = Shown(New ZalmenexTextBox With {.ExMask = ExMaskType.ZipCode})
        box.Text = "9876543"
        Assert.Equal("987-6543", box.Text)
    End Sub

    <Fact>
    Public Sub DateBoxCompletesTypedDateOnLeaveAndEscapeRestores()
        Dim box = Shown(New ZalmenexDateTextBox, other)
        FocusOn(box)
        Type(box, "12a/31")
        ' The letter is dropped but "/" is kept while typing; the year is added only on leave.
        Assert.Equal("12/31", box.Text)
        FocusOn(other)
        Assert.Equal(Date.Today.Year & "/12/31", box.Text)
        FocusOn(box)
        Type(box, "0101")
        ' Escape brings back the text held when focus arrived, discarding the typed "0101".
        Press(box, Keys.Escape)
        Assert.Equal(Date.Today.Year & "/12/31", box.Text)
    End Sub

    <Theory>
    <InlineData("240229", "2024/02/29")>
    <InlineData("20240315", "2024/03/15")>
    <InlineData("2024/3/5", "2024/03/05")>
    <InlineData("15MAR2024", "2024/03/15")>
    <InlineData("March 5, 2024", "2024/03/05")>
    <InlineData("20241301", "")>
    <InlineData("12345", "")>
    <InlineData("1/2/3/4", "")>
    Public Sub DateBoxConvertsOrEmpties(text As String, expected As String)
        Dim box = Shown(New ZalmenexDateTextBox)
        box.Text = text
        ' An impossible month ("20241301"), an unrecognised digit count ("12345") or four parts
        ' ("1/2/3/4") leave the box empty.
        Assert.Equal(expected, box.Text)
    End Sub

    <Theory>
    <InlineData("1231", YearRule.Backward, YearUnit.Day, -1)>
    <InlineData("0101", YearRule.Foward, YearUnit.Day, 1)>
    <InlineData("0101", YearRule.Foward, YearUnit.Month, 1)>
    Public Sub DateBoxMovesOmittedYearByRule(text As String, rule As YearRule,
                                             unit As YearUnit, shift As Integer)
        Dim box = Shown(New ZalmenexDateTextBox With {.ComplementYear = rule, .ComplementYearUnit = unit})
        box.Text = text
        ' On the day (or in the month) itself the date is today's and stays in this year.
        Dim isToday = Date.Today.ToString("MMdd").StartsWith(text.Substring(0, If(unit = YearUnit.Day, 4, 2)))
        ' text.Insert(2, "/") turns "0101" into "01/01". For example, with the Foward rule and the
        ' Month unit in March, month 01 is not the current month, so the year becomes next year.
        Assert.Equal((Date.Today.Year + If(isToday, 0, shift)) & "/" & text.Insert(2, "/"), box.Text)
    End Sub

    <Theory>
    <InlineData(2, Keys.Up, "2025/01/31")>
    <InlineData(6, Keys.Up, "2024/02/29")>
    <InlineData(9, Keys.Down, "2024/01/30")>
    <InlineData(-1, Keys.Up, "2024/02/01")>
    <InlineData(2, Keys.Up, "9999/12/31", "9999/12/31")>
    Public Sub DateBoxStepsThePartUnderTheCaret(position As Integer, key As Keys, expected As String, Optional text As String = "2024/01/31")
        Dim box = Shown(New ZalmenexDateTextBox With {.Text = text})
        ' Caret 2 is in the year, 6 in the month and 9 in the day; -1 puts the caret at the end,
        ' which steps the day.
        Caret(box, position)
        Press(box, key)
        Assert.Equal(expected, box.Text)
        ' The caret stays where it was, and the end of "yyyy/MM/dd" is position 10.
        Assert.Equal(If(position < 0, 10, position), box.SelectionStart)
    End Sub

    <Fact>
    Public Sub DateBoxUpOnEmptyShowsTodaySelected()
        Dim box = Shown(New ZalmenexDateTextBox)
        ' Down on an empty box fills in today's date and selects all of it.
        Press(box, Keys.Down)
        Assert.Equal(Date.Today.ToString("yyyy/MM/dd"), box.SelectedText)
    End Sub

    <Fact>
    Public Sub DateBoxHoldsFocusOnImpossibleDate()
        Dim box = Shown(New ZalmenexDateTextBox, other)
        FocusOn(box)
        Type(box, "1332")
        Assert.False(FocusOn(other))
        ' The impossible date is kept and selected, so typing replaces it.
        Assert.Equal("1332", box.SelectedText)
    End Sub

    <Fact>
    Public Sub DecimalBoxKeepsDigitLimits()
        Dim box = Shown(New ZalmenexDecimalTextBox With {.IntegralMaxLength = 3, .DecimallMaxLength = 2})
        ' The integral part stops at 3 digits, the fraction at 2, and the letter is dropped. With
        ' no limits set, "12.5" passes as typed.
        Type(box, "12345.6789a")
        Assert.Equal("123.67", box.Text)
        Dim unlimited = Shown(New ZalmenexDecimalTextBox)
        Type(unlimited, "12.5")
        Assert.Equal("12.5", unlimited.Text)
    End Sub

    ''' <summary>"~" stands for the Delete key, ChrW(8) for Backspace.</summary>
    <Theory>
    <InlineData("12", -1, ".", "0.")>
    <InlineData("1.2", 0, ".3", "1.32")>
    <InlineData("12", 0, "0", "12")>
    <InlineData("0.5", 1, "3", "3.5")>
    <InlineData("1.2", 3, ChrW(8), "1")>
    <InlineData("5.25", 1, ChrW(8), "0.25")>
    <InlineData("5.25", 0, ChrW(8), "5.25")>
    <InlineData("0.5", 1, "0", "0.5")>
    <InlineData("12.", 3, "~", "12")>
    <InlineData("1.25", 1, "~", "1.5")>
    <InlineData("5.25", 0, "~", "0.25")>
    Public Sub DecimalBoxKeyRules(text As String, position As Integer, keys As String, expected As String)
        Dim box = Shown(New ZalmenexDecimalTextBox With {.IntegralMaxLength = 3, .DecimallMaxLength = 2, .Text = text})
        Caret(box, position)
        For Each c As Char In keys
            ' The characters are replayed one at a time. "~" becomes a Delete press, because
            ' Delete sends no character. The parameter named keys hides the Keys enum, so the enum
            ' is written out in full.
            If c = "~"c Then Press(box, Windows.Forms.Keys.Delete) Else Type(box, c)
        Next
        ' Typing "." where a point already exists moves the caret past it, so "1.2" becomes
        ' "1.32". A leading "0" is refused. Backspacing the only integral digit leaves 0, so
        ' "5.25" becomes "0.25". Delete just before the point removes the digit after it, so
        ' "1.25" becomes "1.5".
        Assert.Equal(expected, box.Text)
    End Sub

    <Theory>
    <InlineData("007.50", "7.5")>
    <InlineData("12345678901234567890.5", "12345678901234567890.5")>
    <InlineData(".", "")>
    Public Sub DecimalBoxNormalisesOnLeave(text As String, expected As String)
        Dim box = Shown(New ZalmenexDecimalTextBox With {.Text = text}, other)
        FocusOn(box)
        ' Moving focus in and then out triggers the leave normalisation: leading zeros are
        ' trimmed, a lone "." becomes empty, and a long integral part is kept exactly.
        FocusOn(other)
        Assert.Equal(expected, box.Text)
    End Sub
End Class
