<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalmenexDateTimePicker
    Inherits System.Windows.Forms.Panel

    'Form は Dispose をオーバーライドして、コンポーネントリストをクリーンアップします。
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
        Me.zalmenex_dtp_txtDate = New ElreZo.controls.ZalmenexTextBox()
        Me.zalmenex_dtp_btnCalendar = New ElreZo.controls.ZalmenexImageButton()
        Me.SuspendLayout()
        '
        'zalmenex_dtp_txtDate
        '
        Me.zalmenex_dtp_txtDate.AllowInputCharacter = New ElreZo.controls.src.usaeltextbox.IZalmenexTextBox.InputCharacter() {ElreZo.controls.src.usaeltextbox.IZalmenexTextBox.InputCharacter.Numeric}
        Me.zalmenex_dtp_txtDate.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.zalmenex_dtp_txtDate.CustomAllowInputCharacter = New Char() {Global.Microsoft.VisualBasic.ChrW(47)}
        Me.zalmenex_dtp_txtDate.Dock = System.Windows.Forms.DockStyle.Left
        Me.zalmenex_dtp_txtDate.ExMask = ElreZo.controls.src.usaeltextbox.IZalmenexTextBox.ExMaskType.None
        Me.zalmenex_dtp_txtDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.zalmenex_dtp_txtDate.IsAllowInputSpace = False
        Me.zalmenex_dtp_txtDate.IsAutoConvert = True
        Me.zalmenex_dtp_txtDate.IsCustomAllowInputCharacter = True
        Me.zalmenex_dtp_txtDate.IsRequired = False
        Me.zalmenex_dtp_txtDate.Location = New System.Drawing.Point(0, 0)
        Me.zalmenex_dtp_txtDate.MaxLength = 10
        Me.zalmenex_dtp_txtDate.MinLength = 0
        Me.zalmenex_dtp_txtDate.Name = "zalmenex_dtp_txtDate"
        Me.zalmenex_dtp_txtDate.OnErrorFocusLeave = True
        Me.zalmenex_dtp_txtDate.Size = New System.Drawing.Size(80, 19)
        Me.zalmenex_dtp_txtDate.TabIndex = 0
        '
        'zalmenex_dtp_btnCalendar
        '
        Me.zalmenex_dtp_btnCalendar.BackgroundImage = Global.ElreZo.controls.My.Resources.Resources.iconCalendar
        Me.zalmenex_dtp_btnCalendar.Dock = System.Windows.Forms.DockStyle.Right
        Me.zalmenex_dtp_btnCalendar.FlatAppearance.BorderSize = 0
        Me.zalmenex_dtp_btnCalendar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.zalmenex_dtp_btnCalendar.IsFixedImageSize = True
        Me.zalmenex_dtp_btnCalendar.Location = New System.Drawing.Point(124, 0)
        Me.zalmenex_dtp_btnCalendar.Name = "zalmenex_dtp_btnCalendar"
        Me.zalmenex_dtp_btnCalendar.OnImage = Global.ElreZo.controls.My.Resources.Resources.iconCalender2
        Me.zalmenex_dtp_btnCalendar.OutImage = Global.ElreZo.controls.My.Resources.Resources.iconCalendar
        Me.zalmenex_dtp_btnCalendar.Size = New System.Drawing.Size(15, 19)
        Me.zalmenex_dtp_btnCalendar.TabIndex = 0
        Me.zalmenex_dtp_btnCalendar.TabStop = False
        Me.zalmenex_dtp_btnCalendar.UseVisualStyleBackColor = True
        '
        'ZalmenexDateTimePicker
        '
        Me.Controls.Add(Me.zalmenex_dtp_txtDate)
        Me.Controls.Add(Me.zalmenex_dtp_btnCalendar)
        Me.Size = New System.Drawing.Size(139, 19)
        Me.TabStop = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents zalmenex_dtp_txtDate As ElreZo.controls.ZalmenexTextBox
    Friend WithEvents zalmenex_dtp_btnCalendar As ElreZo.controls.ZalmenexImageButton

End Class
