<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ZalmenexMonthCalendar
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CLOSELabel = New System.Windows.Forms.Label()
        Me.calendar = New ElreZo.controls.ZalmenexCalendar()
        Me.SuspendLayout()
        '
        'CLOSELabel
        '
        Me.CLOSELabel.AutoSize = True
        Me.CLOSELabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CLOSELabel.Font = New System.Drawing.Font("游ゴシック", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CLOSELabel.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.CLOSELabel.Location = New System.Drawing.Point(12, 168)
        Me.CLOSELabel.Name = "CLOSELabel"
        Me.CLOSELabel.Size = New System.Drawing.Size(97, 16)
        Me.CLOSELabel.TabIndex = 1
        Me.CLOSELabel.Text = "Close (Esc key)"
        '
        'calendar
        '
        Me.calendar.CalendarDimensions = New System.Drawing.Size(3, 1)
        Me.calendar.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.calendar.Location = New System.Drawing.Point(1, 1)
        Me.calendar.Name = "calendar"
        Me.calendar.TabIndex = 0
        Me.calendar.TargetTextBox = Nothing
        '
        'ZalmenexMonthCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(670, 188)
        Me.ControlBox = False
        Me.Controls.Add(Me.CLOSELabel)
        Me.Controls.Add(Me.calendar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ZalmenexMonthCalendar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "ZalmenexMonthCalendar"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents calendar As ZalmenexCalendar
    Friend WithEvents CLOSELabel As Label
End Class
