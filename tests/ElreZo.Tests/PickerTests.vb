Imports ElreZo.controls

''' <summary>The date picker, the three-month calendar and the two buttons.</summary>
Public Class PickerTests
    Inherits UiTest

    ''' <summary>
    ''' These Windows message numbers are sent straight to the buttons, so the tests need no real
    ''' mouse.
    ''' </summary>
    Private Const WM_MOUSEHOVER As Integer = &H2A1, WM_MOUSELEAVE As Integer = &H2A3, WM_LBUTTONUP As Integer = &H202
    ''' <summary>
    ''' The box sits below the control under test and serves as a second focus target; moving focus
    ''' to it triggers the leave checks.
    ''' </summary>
    Private ReadOnly other As New TextBox With {.Top = 40}

    Private Shared Function Calendar(popup As ZalmenexMonthCalendar) As ZalmenexCalendar
        ' Single throws unless the popup holds exactly one ZalmenexCalendar.
        Return popup.Controls.OfType(Of ZalmenexCalendar).Single()
    End Function

    Private Shared Function Opened(popup As ZalmenexMonthCalendar) As ZalmenexMonthCalendar
        popup.Show()
        ' DoEvents lets the popup finish showing before the test reads its calendar.
        Application.DoEvents()
        Return popup
    End Function

    <Fact>
    Public Sub PickerCalendarButtonBringsChosenDateBack()
        Dim picker = Shown(New ZalmenexDateTimePicker With {.Text = "20240315"})
        Dim opened As Date
        ' The image button opens the calendar as a modal popup, so the checks run in WithModal's
        ' callback while it is open. Enter confirms the date set there.
        WithModal(Of ZalmenexMonthCalendar)(
            AddressOf picker.Controls.OfType(Of ZalmenexImageButton).Single().PerformClick,
            Sub(popup)
                opened = Calendar(popup).SelectionStart
                Calendar(popup).SetDate(#4/2/2024#)
                Press(Calendar(popup), Keys.Enter)
            End Sub)
        Assert.Equal(#3/15/2024#, opened)
        Assert.Equal("2024/04/02", picker.Text)
    End Sub

    <Fact>
    Public Sub PickerBoxStepsDateAndEscapeRestores()
        Dim picker = Shown(New ZalmenexDateTimePicker With {.Text = "2024/01/31"})
        Dim box = picker.Controls.OfType(Of ZalmenexTextBox).Single()
        FocusOn(box)
        ' With no caret moved, Up steps the day, so 01/31 becomes 02/01; Escape then restores
        ' 01/31.
        Assert.Equal({"2024/02/01", "2024/01/31"}, UpThenEscape(box))
        box.Text = "0001/01/01"
        Caret(box, -1)
        ' Caret -1 puts the caret at the end, and Down at the smallest date leaves the text
        ' unchanged.
        Press(box, Keys.Down)
        Assert.Equal("0001/01/01", box.Text)
    End Sub

    <Fact>
    Public Sub PickerCompletesDateOnLeaveOrHoldsFocus()
        Dim picker = Shown(New ZalmenexDateTimePicker, other)
        Dim box = picker.Controls.OfType(Of ZalmenexTextBox).Single()
        FocusOn(box)
        Type(box, "1332")
        ' "1332" reads as month 13 and day 32, so leaving is refused. The text stays selected, so
        ' typing "315" replaces it and the date completes to this year's March 15.
        Assert.False(FocusOn(other))
        Type(box, "315")
        Assert.True(FocusOn(other))
        Assert.Equal(Date.Today.Year & "/03/15", picker.Text)
    End Sub

    <Fact>
    Public Sub MonthCalendarShowsThreeMonthsFromBoxDateAndEscapeCloses()
        Dim box = Shown(New ZalmenexTextBox With {.Text = "2024/03/15"})
        Using popup = Opened(New ZalmenexMonthCalendar(box))
            Dim cal = Calendar(popup)
            ' The calendar shows three months side by side in one row.
            Assert.Equal(New Size(3, 1), cal.CalendarDimensions)
            Assert.Equal(#3/15/2024#, cal.SelectionStart)
            cal.SetDate(#3/20/2024#)
            ' Escape closes and disposes the popup without taking 3/20, so the box keeps its 3/15.
            Press(cal, Keys.Escape)
            Assert.True(popup.IsDisposed)
        End Using
        Assert.Equal("2024/03/15", box.Text)

        ' An ordinary text box takes the chosen date as well.
        Dim plain = Shown(New TextBox With {.Text = "2024/03/15"})
        Using popup = Opened(New ZalmenexMonthCalendar(plain))
            Calendar(popup).SetDate(#3/20/2024#)
            Press(Calendar(popup), Keys.Enter)
        End Using
        Assert.Equal("2024/03/20", plain.Text)
    End Sub

    <Theory>
    <InlineData(True, "2024/03/20")>
    <InlineData(False, "2024/03/15")>
    Public Sub CalendarTakesClickedDateOnlyInside(inside As Boolean, expected As String)
        Dim box = Shown(New ZalmenexTextBox With {.Text = "2024/03/15"})
        Using popup = Opened(New ZalmenexMonthCalendar(box))
            Dim cal = Calendar(popup)
            cal.SetDate(#3/20/2024#)
            ' The cursor position decides inside or outside; 20 pixels past the calendar's right
            ' edge counts as outside.
            Cursor.Position = cal.PointToScreen(If(inside, New Point(5, 5), New Point(cal.Width + 20, 5)))
            ' DateSelected is raised directly. The popup closes in both cases, but the box takes
            ' the date only when the cursor is inside.
            Run(cal, "OnDateSelected", New DateRangeEventArgs(cal.SelectionStart, cal.SelectionEnd))
            Assert.True(popup.IsDisposed)
        End Using
        Assert.Equal(expected, box.Text)
    End Sub

    <Fact>
    Public Sub ButtonTakesHoverColourAndGivesItBack()
        Dim button = Shown(New ZalmenexButton With {.BackColor = Color.White, .OnMouseBackColor = Color.Gold})
        ' A leave with no hover before it keeps the button's own colour.
        Send(button, WM_MOUSELEAVE)
        Assert.Equal(Color.White, button.BackColor)
        Send(button, WM_MOUSEHOVER)
        Assert.Equal(Color.Gold, button.BackColor)
        Send(button, WM_MOUSELEAVE)
        Assert.Equal(Color.White, button.BackColor)
    End Sub

    <Fact>
    Public Sub ImageButtonSwapsImagesAndTakesOnImageSize()
        Dim onImage As New Bitmap(10, 12), outImage As New Bitmap(15, 19)
        Dim button = Shown(New ZalmenexImageButton With {.OnImage = onImage, .OutImage = outImage}, other)
        ' The button takes its size from OnImage (10 by 12), not from OutImage.
        Assert.Equal(New Size(10, 12), button.Size)
        FocusOn(other)
        Send(button, WM_MOUSEHOVER)
        Assert.Same(onImage, button.BackgroundImage)
        Send(button, WM_MOUSELEAVE)
        Assert.Same(outImage, button.BackgroundImage)
        ' While the button has focus, a leave keeps the on image, and a left-button-up puts the
        ' out image back.
        FocusOn(button)
        Send(button, WM_MOUSELEAVE)
        Assert.Same(onImage, button.BackgroundImage)
        Send(button, WM_LBUTTONUP)
        Assert.Same(outImage, button.BackgroundImage)
        Send(button, WM_MOUSEHOVER)
        FocusOn(other)
        ' A hover while focused and then a loss of focus end on the out image.
        Assert.Same(outImage, button.BackgroundImage)
    End Sub
End Class
