<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeviceMode
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblMode = New System.Windows.Forms.Label()
        Me.btnConfiguration = New System.Windows.Forms.Button()
        Me.btnRun = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblMode
        '
        Me.lblMode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMode.Location = New System.Drawing.Point(12, 12)
        Me.lblMode.Size = New System.Drawing.Size(360, 30)
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnConfiguration
        '
        Me.btnConfiguration.Location = New System.Drawing.Point(12, 52)
        Me.btnConfiguration.Size = New System.Drawing.Size(176, 40)
        Me.btnConfiguration.Text = "Enter Configuration Mode"
        '
        'btnRun
        '
        Me.btnRun.Location = New System.Drawing.Point(196, 52)
        Me.btnRun.Size = New System.Drawing.Size(176, 40)
        Me.btnRun.Text = "Return to Run Mode"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Location = New System.Drawing.Point(297, 102)
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.Text = "Close"
        '
        'frmDeviceMode
        '
        Me.AcceptButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(384, 137)
        Me.Controls.Add(Me.lblMode)
        Me.Controls.Add(Me.btnConfiguration)
        Me.Controls.Add(Me.btnRun)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Device Mode"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents lblMode As System.Windows.Forms.Label
    Friend WithEvents btnConfiguration As System.Windows.Forms.Button
    Friend WithEvents btnRun As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
