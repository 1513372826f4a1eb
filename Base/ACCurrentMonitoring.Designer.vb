<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ACCurrentMonitoring
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Channels = New System.Windows.Forms.NumericUpDown()
        Me.Calibrate = New System.Windows.Forms.Button()
        CType(Me.Address, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Channels, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 14)
        Me.Label1.Size = New System.Drawing.Size(200, 20)
        Me.Label1.Text = "I2C Address of the Monitor (Hex):"
        '
        'Address
        '
        Me.Address.Hexadecimal = True
        Me.Address.Location = New System.Drawing.Point(216, 12)
        Me.Address.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.Address.Size = New System.Drawing.Size(72, 20)
        Me.Address.Value = New Decimal(New Integer() {42, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.Text = "Number of Channels:"
        '
        'Channels
        '
        Me.Channels.Location = New System.Drawing.Point(216, 40)
        Me.Channels.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.Channels.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Channels.Size = New System.Drawing.Size(72, 20)
        Me.Channels.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'Calibrate
        '
        Me.Calibrate.Location = New System.Drawing.Point(12, 72)
        Me.Calibrate.Size = New System.Drawing.Size(276, 30)
        Me.Calibrate.Text = "Current Calibration Settings"
        '
        'ACCurrentMonitoring
        '
        Me.ClientSize = New System.Drawing.Size(300, 114)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Channels)
        Me.Controls.Add(Me.Calibrate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "I2C Current Monitoring"
        CType(Me.Address, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Channels, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Channels As System.Windows.Forms.NumericUpDown
    Friend WithEvents Calibrate As System.Windows.Forms.Button
End Class
