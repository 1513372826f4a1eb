Partial Public Class frmRelayStatusMap

    Public NCDComponent1 As NCD.NCDComponent

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frmRelayStatusMap
        '
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Name = "frmRelayStatusMap"
        Me.Text = "Relay Status and Usage Map"
        Me.ResumeLayout(False)
    End Sub
End Class
