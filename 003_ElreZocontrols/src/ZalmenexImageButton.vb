''' <summary>
''' A button whose background image is its face: OutImage normally, and OnImage while the mouse
''' hovers or the button has focus. Setting OutImage shows it at once. Mouse leave restores OutImage
''' only when the button is unfocused, but leaving focus and releasing the mouse always restore it.
''' On the first paint with IsFixedImageSize set, which is True by default, the button takes
''' OnImage's size. If a background image is set, it also becomes flat and borderless, with hover
''' and press colors taken from the parent's BackColor, so a parent is needed by then. _isPainted
''' makes this happen only once. ShowFocusCues returning False hides the focus rectangle.
''' </summary>
Public Class ZalmenexImageButton
    Inherits Button

    Private _OnImage As Image
    Private _OutImage As Image
    Private _IsFixedImageSize As Boolean '画像サイズに合わせてボタンサイズを固定するフラグ
    Private _isPainted As Boolean        '初回描画済みフラグ

    Public Property OnImage As Image
        Get
            Return Me._OnImage
        End Get
        Set(value As Image)
            Me._OnImage = value
        End Set
    End Property

    Public Property OutImage As Image
        Get
            Return Me._OutImage
        End Get
        Set(value As Image)
            Me._OutImage = value
            MyBase.BackgroundImage = value
        End Set
    End Property

    Public Property IsFixedImageSize As Boolean
        Get
            Return Me._IsFixedImageSize
        End Get
        Set(value As Boolean)
            Me._IsFixedImageSize = value
        End Set
    End Property

    Protected Overrides ReadOnly Property ShowFocusCues As Boolean
        Get
            Return False
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal pevent As System.Windows.Forms.PaintEventArgs)

        MyBase.OnPaint(pevent)

        If Me._isPainted = False And Me._IsFixedImageSize = True Then

            If IsNothing(Me._OnImage) = False Then
                Me.Width = Me._OnImage.Width
                Me.Height = Me._OnImage.Height
            End If

            If IsNothing(MyBase.BackgroundImage) = False Then
                pevent.Graphics.DrawImage(MyBase.BackgroundImage, Me.ClientRectangle)
                Me.FlatStyle = Windows.Forms.FlatStyle.Flat
                Me.FlatAppearance.BorderSize = 0
                Me.FlatAppearance.BorderColor = Color.FromArgb(0, 0, 0, 0)
                Me.FlatAppearance.MouseDownBackColor = Me.Parent.BackColor
                Me.FlatAppearance.MouseOverBackColor = Me.Parent.BackColor

            End If

            Me._isPainted = True
        End If

    End Sub

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me._IsFixedImageSize = True
        Me._isPainted = False
    End Sub

    Protected Overrides Sub OnMouseHover(e As EventArgs)

        MyBase.OnMouseHover(e)

        MyBase.BackgroundImage = Me._OnImage

    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)

        MyBase.OnMouseLeave(e)
        If Me.Focused = False Then
            MyBase.BackgroundImage = Me._OutImage
        End If

    End Sub

    Protected Overrides Sub OnEnter(e As EventArgs)
        MyBase.OnEnter(e)
        MyBase.BackgroundImage = Me._OnImage
    End Sub

    Protected Overrides Sub OnLeave(e As EventArgs)
        MyBase.OnLeave(e)
        MyBase.BackgroundImage = Me._OutImage
    End Sub

    Protected Overrides Sub OnMouseUp(mevent As MouseEventArgs)
        MyBase.OnMouseUp(mevent)

        MyBase.BackgroundImage = Me._OutImage

    End Sub

End Class
