Partial Public Class frmoverview

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TriggerEvent = New System.Windows.Forms.ComboBox()
        Me.SuspendLayout()
        '
        'TriggerEvent
        '
        Me.TriggerEvent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.TriggerEvent.Location = New System.Drawing.Point(12, 12)
        Me.TriggerEvent.Name = "TriggerEvent"
        Me.TriggerEvent.Size = New System.Drawing.Size(300, 21)
        '
        'frmoverview
        '
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.TriggerEvent)
        Me.Name = "frmoverview"
        Me.Text = "Fusion Master Control Panel"
        Me.ResumeLayout(False)
    End Sub
End Class
