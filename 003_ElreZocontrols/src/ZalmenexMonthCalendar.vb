' Calendar form tied to a text box. OnLoad preselects the box's text when it parses as a date and
' otherwise keeps the calendar's default, then passes the box to the calendar as its target; the
' label closes the form.
Imports ElreZo.controls.src.usaeltextbox

Public Class ZalmenexMonthCalendar
    Private _txtDate As TextBox

    Public Sub New()
        InitializeComponent()

    End Sub

    Public Sub New(ByVal txtDate As TextBox)
        InitializeComponent()
        Me._txtDate = txtDate
    End Sub

    Protected Overrides Sub OnLoad(e As EventArgs)
        MyBase.OnLoad(e)

        If Not String.IsNullOrEmpty(_txtDate.Text) Then
            Dim dtDate As Date
            If Date.TryParse(_txtDate.Text, dtDate) Then
                calendar.SetDate(dtDate)
            End If
        End If

        calendar.Capture = True
        calendar.TargetTextBox = _txtDate
    End Sub

    Private Sub CLOSELabel_Click(sender As Object, e As EventArgs) Handles CLOSELabel.Click
        Me.Close()
    End Sub
End Class
