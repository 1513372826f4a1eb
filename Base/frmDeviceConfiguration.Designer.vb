<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceConfiguration
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btnTimerCalibration = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnTimerCalibration
        '
        Me.btnTimerCalibration.Location = New System.Drawing.Point(12, 12)
        Me.btnTimerCalibration.Size = New System.Drawing.Size(260, 40)
        Me.btnTimerCalibration.Text = "Timer Calibration"
        '
        'frmDeviceConfiguration
        '
        Me.ClientSize = New System.Drawing.Size(284, 64)
        Me.Controls.Add(Me.btnTimerCalibration)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Device Configuration"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents btnTimerCalibration As System.Windows.Forms.Button
End Class
