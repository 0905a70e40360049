Namespace Global.BravoFen
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.INSTALL_PATHLabel = New System.Windows.Forms.Label()
        Me.ProgressMsgLabel = New System.Windows.Forms.Label()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'INSTALL_PATHLabel
        '
        Me.INSTALL_PATHLabel.AutoSize = True
        Me.INSTALL_PATHLabel.Location = New System.Drawing.Point(12, 12)
        Me.INSTALL_PATHLabel.Name = "INSTALL_PATHLabel"
        '
        'ProgressMsgLabel
        '
        Me.ProgressMsgLabel.AutoSize = True
        Me.ProgressMsgLabel.Location = New System.Drawing.Point(12, 40)
        Me.ProgressMsgLabel.Name = "ProgressMsgLabel"
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 64)
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(376, 20)
        '
        'SplashScreen
        '
        Me.ClientSize = New System.Drawing.Size(400, 100)
        Me.Controls.Add(Me.INSTALL_PATHLabel)
        Me.Controls.Add(Me.ProgressMsgLabel)
        Me.Controls.Add(Me.ProgressBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents INSTALL_PATHLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressMsgLabel As System.Windows.Forms.Label
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
End Class
End Namespace
