' A button that swaps its background to OnMouseBackColor while the mouse rests on it and puts the
' earlier color back when the mouse leaves. OnMouseHover saves BackColor into _BackColor before it
' replaces the color. OnMouseLeave restores the color only when the hover flag is set, so a leave
' with no hover before it keeps the current color.
Imports System.Drawing

Public Class ZalmenexButton
    Inherits System.Windows.Forms.Button

    Private _OnMouseBackColor As Color          'マウスオンの背景色
    Private _BackColor As Color                 'コントロールのBackColor
    Private _IsMouseHover As Boolean            'マウスオン中か否か

    ''' <summary>コンストラクタ</summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

#Region " プロパティ "

    ''' <summary>マウスオンの背景色プロパティ</summary>
    Public Property OnMouseBackColor As Color
        Get
            Return Me._OnMouseBackColor
        End Get
        Set(ByVal value As Color)
            Me._OnMouseBackColor = value
        End Set
    End Property

#End Region

#Region " イベント定義 "

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnMouseHover(e As EventArgs)
        MyBase.OnMouseHover(e)

        Me._BackColor = Me.BackColor
        Me.BackColor = Me._OnMouseBackColor
        Me._IsMouseHover = True
    End Sub

    Protected Overrides Sub OnMouseLeave(e As EventArgs)
        MyBase.OnMouseLeave(e)

        If Me._IsMouseHover Then
            Me.BackColor = Me._BackColor
            Me._IsMouseHover = False
        End If
    End Sub

#End Region

End Class
