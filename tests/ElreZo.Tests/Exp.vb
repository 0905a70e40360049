Imports System.Reflection
Imports ElreZo.controls
Imports ElreZo.controls.src.usaeltextbox
Imports ElreZo.controls.src.usaeldatagridview
Imports Xunit.Abstractions

Public Class Exp
    Private ReadOnly o As ITestOutputHelper
    Public Sub New(o As ITestOutputHelper)
        Me.o = o
    End Sub
    Shared ReadOnly wnd As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
    Shared Sub Send(c As Control, msg As Integer, w As Integer)
        Dim m = Message.Create(c.Handle, msg, New IntPtr(w), IntPtr.Zero)
        wnd.Invoke(c, New Object() {m})
    End Sub
    Shared Sub Typ(c As Control, s As String)
        For Each ch In s : Send(c, &H102, AscW(ch)) : Next
    End Sub
    Shared Sub Key(c As Control, k As Keys)
        Send(c, &H100, k)
    End Sub
    <Fact>
    Public Sub T1()
        o.WriteLine("culture=" & Globalization.CultureInfo.CurrentCulture.Name)
        Using f As New Form
            Dim t As New ZalmenexTextBox With {.AllowInputCharacter = {IZalmenexTextBox.InputCharacter.Numeric}}
            Dim t2 As New ZalmenexTextBox With {.MinLength = 4, .OnErrorFocusLeave = False}
            Dim d As New ZalmenexDateTextBox With {.Top = 30}
            Dim m As New ZalmenexTextBox With {.ExMask = IZalmenexTextBox.ExMaskType.ZipCode, .Top = 60}
            Dim tb As New TextBox With {.Top = 90, .MaxLength = 0}
            f.Controls.AddRange({t, t2, d, m, tb})
            f.Show()
            Application.DoEvents()
            Typ(t, "1a2 b")
            o.WriteLine("t=[" & t.Text & "]")
            Typ(tb, "abc")
            o.WriteLine("tb maxlen0=[" & tb.Text & "]")
            Typ(m, "1234567")
            o.WriteLine("m=[" & m.Text & "]")
            Key(m, Keys.Home) : m.SelectionStart = 0
            Key(m, Keys.Delete)
            o.WriteLine("m del=[" & m.Text & "]")
            d.Text = "1231"
            o.WriteLine("d=[" & d.Text & "]")
            d.Focus() : Application.DoEvents()
            o.WriteLine("d focused " & d.Focused)
            d.Text = "2024/02/28"
            d.SelectionStart = 9 : d.SelectionLength = 0
            Key(d, Keys.Up)
            o.WriteLine("d up=[" & d.Text & "]")
            Key(d, Keys.Escape)
            o.WriteLine("d esc=[" & d.Text & "]")
            t2.Focus() : Application.DoEvents()
            t2.Text = "12"
            tb.Focus() : Application.DoEvents()
            o.WriteLine("t2 focused " & t2.Focused & " color " & t2.BackColor.ToString() & " tb " & tb.Focused)
            Clipboard.SetText("a" & vbTab & "b")
            o.WriteLine("clip=[" & Clipboard.GetText() & "]")
        End Using
    End Sub
End Class
