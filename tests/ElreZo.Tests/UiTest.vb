Imports System.Globalization
Imports System.Reflection
Imports System.Threading

' Windows Forms under Mono is not used from several threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the tests: runs under en-US (the controls format and parse with the current culture),
''' owns one Form, and sends keys and mouse messages through the controls' own WndProc.
''' </summary>
Public MustInherit Class UiTest
    Implements IDisposable

    Private Const AnyInstance As BindingFlags = BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance
    Private Shared ReadOnly wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", AnyInstance)
    Private ReadOnly oldCulture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Protected ReadOnly Form As New Form

    Protected Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
    End Sub

    ''' <summary>Adds the controls to the form, shows it and returns the first control.</summary>
    Protected Function Shown(Of T As Control)(ctl As T, ParamArray others As Control()) As T
        Form.Controls.Add(ctl)
        Form.Controls.AddRange(others)
        Form.Show()
        Application.DoEvents()
        Return ctl
    End Function

    Protected Shared Sub Send(ctl As Control, msg As Integer, Optional wParam As Integer = 0)
        wndProc.Invoke(ctl, New Object() {Message.Create(ctl.Handle, msg, New IntPtr(wParam), IntPtr.Zero)})
    End Sub

    ''' <summary>Types the text one WM_CHAR at a time; ChrW(8) is Backspace.</summary>
    Protected Shared Sub Type(ctl As Control, text As String)
        For Each c As Char In text
            Send(ctl, &H102, AscW(c))
        Next
    End Sub

    ''' <summary>Presses a key (WM_KEYDOWN).</summary>
    Protected Shared Sub Press(ctl As Control, key As Keys)
        Send(ctl, &H100, key)
    End Sub

    ''' <summary>Puts the caret at the position, or selects all when it is -1.</summary>
    Protected Shared Sub Caret(box As TextBoxBase, position As Integer)
        If position < 0 Then box.SelectAll() Else box.Select(position, 0)
    End Sub

    ''' <summary>Focuses the control and lets the messages run; returns whether it got focus.</summary>
    Protected Shared Function FocusOn(ctl As Control) As Boolean
        ctl.Focus()
        Application.DoEvents()
        Return ctl.Focused
    End Function

    ''' <summary>Presses Up, then Escape, and returns the box's text after each.</summary>
    Protected Shared Function UpThenEscape(box As TextBoxBase) As String()
        Press(box, Keys.Up)
        Dim stepped = box.Text
        Press(box, Keys.Escape)
        Return {stepped, box.Text}
    End Function

    ''' <summary>Calls a protected or private method of the part that has no other way in.</summary>
    Protected Shared Sub Run(target As Object, method As String, ParamArray args As Object())
        target.GetType().GetMethod(method, AnyInstance).Invoke(target, args)
    End Sub

    ''' <summary>Reads a Friend member (a designer field) of the part.</summary>
    Protected Shared Function Member(target As Object, name As String) As Object
        Return target.GetType().GetProperty(name, AnyInstance).GetValue(target)
    End Function

    ''' <summary>
    ''' Runs open, which shows a modal form of type T, and act on that form once it is up. The form
    ''' is closed afterwards if act left it open, so a failing act cannot leave the test waiting.
    ''' </summary>
    Protected Shared Sub WithModal(Of T As Form)(open As Action, act As Action(Of T))
        Dim popup As T = Nothing, failure As Exception = Nothing
        Using timer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    popup = Application.OpenForms.OfType(Of T).FirstOrDefault()
                    If popup Is Nothing Then Return
                    timer.Stop()
                    Try
                        act(popup)
                    Catch ex As Exception
                        failure = ex
                    End Try
                    If Not popup.IsDisposed AndAlso popup.Visible Then popup.Close()
                End Sub
            timer.Start()
            open()
        End Using
        popup?.Dispose()
        If failure IsNot Nothing Then Throw New Exception("in the modal form", failure)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
        Thread.CurrentThread.CurrentCulture = oldCulture
    End Sub
End Class
