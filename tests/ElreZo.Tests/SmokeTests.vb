Imports ElreZo.controls

Public Class SmokeTests
    <Fact>
    Public Sub PickerShowsCalendarImage()
        Using p As New ZalmenexDateTimePicker()
            Assert.NotNull(p.Controls(1).BackgroundImage)
        End Using
    End Sub
End Class
