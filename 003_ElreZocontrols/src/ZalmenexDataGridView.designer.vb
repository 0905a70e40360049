<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalmenexDataGridView
    Inherits System.Windows.Forms.DataGridView

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ctxMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ctxMenuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctxMenuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctxMenuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.ctxMenu.SuspendLayout()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ctxMenu
        '
        Me.ctxMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ctxMenuCopy, Me.ctxMenuPaste, Me.ctxMenuDelete})
        Me.ctxMenu.Name = "ctxMenu"
        Me.ctxMenu.Size = New System.Drawing.Size(163, 70)
        '
        'ctxMenuCopy
        '
        Me.ctxMenuCopy.Name = "ctxMenuCopy"
        Me.ctxMenuCopy.Size = New System.Drawing.Size(162, 22)
        Me.ctxMenuCopy.Text = "コピー (Copy)"
        '
        'ctxMenuPaste
        '
        Me.ctxMenuPaste.Enabled = False
        Me.ctxMenuPaste.Name = "ctxMenuPaste"
        Me.ctxMenuPaste.Size = New System.Drawing.Size(162, 22)
        Me.ctxMenuPaste.Text = "貼り付け (Paste)"
        '
        'ctxMenuDelete
        '
        Me.ctxMenuDelete.Name = "ctxMenuDelete"
        Me.ctxMenuDelete.Size = New System.Drawing.Size(162, 22)
        Me.ctxMenuDelete.Text = "削除 (Delete)"
        '
        'ZalmenexDataGridView
        '
        Me.RowTemplate.Height = 21
        Me.ctxMenu.ResumeLayout(False)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ctxMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ctxMenuCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctxMenuPaste As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ctxMenuDelete As System.Windows.Forms.ToolStripMenuItem

End Class
