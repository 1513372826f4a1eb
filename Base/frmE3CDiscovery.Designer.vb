<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmE3CDiscovery
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Devices = New System.Windows.Forms.ListBox()
        Me.Discover = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Discover2 = New System.Windows.Forms.Button()
        Me.CancelDiscovery = New System.Windows.Forms.Button()
        Me.DeviceCount = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TestRange = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.StopE3CDevice = New System.Windows.Forms.NumericUpDown()
        Me.StartE3CDevice = New System.Windows.Forms.NumericUpDown()
        Me.TestTimer = New System.Windows.Forms.Timer(Me.components)
        Me.txtFail = New System.Windows.Forms.TextBox()
        Me.ClearList = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StopE3CDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartE3CDevice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Devices
        '
        Me.Devices.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Devices.FormattingEnabled = True
        Me.Devices.ItemHeight = 26
        Me.Devices.Location = New System.Drawing.Point(12, 12)
        Me.Devices.Name = "Devices"
        Me.Devices.Size = New System.Drawing.Size(257, 394)
        Me.Devices.TabIndex = 70
        '
        'Discover
        '
        Me.Discover.Location = New System.Drawing.Point(275, 12)
        Me.Discover.Name = "Discover"
        Me.Discover.Size = New System.Drawing.Size(181, 33)
        Me.Discover.TabIndex = 71
        Me.Discover.Text = "Discover Device Numbers"
        Me.Discover.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(275, 356)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(181, 50)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Device Names and Numbers are Stored using Device Configuration"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Discover2
        '
        Me.Discover2.Location = New System.Drawing.Point(275, 51)
        Me.Discover2.Name = "Discover2"
        Me.Discover2.Size = New System.Drawing.Size(181, 42)
        Me.Discover2.TabIndex = 75
        Me.Discover2.Text = "Discover Device Numbers and Device Names"
        Me.Discover2.UseVisualStyleBackColor = True
        '
        'CancelDiscovery
        '
        Me.CancelDiscovery.Enabled = False
        Me.CancelDiscovery.Location = New System.Drawing.Point(275, 99)
        Me.CancelDiscovery.Name = "CancelDiscovery"
        Me.CancelDiscovery.Size = New System.Drawing.Size(181, 39)
        Me.CancelDiscovery.TabIndex = 76
        Me.CancelDiscovery.Text = "Cancel Discovery"
        Me.CancelDiscovery.UseVisualStyleBackColor = True
        '
        'DeviceCount
        '
        Me.DeviceCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeviceCount.Location = New System.Drawing.Point(275, 141)
        Me.DeviceCount.Name = "DeviceCount"
        Me.DeviceCount.Size = New System.Drawing.Size(181, 57)
        Me.DeviceCount.TabIndex = 77
        Me.DeviceCount.Text = "0"
        Me.DeviceCount.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(275, 198)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(181, 51)
        Me.Label2.TabIndex = 78
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TestRange
        '
        Me.TestRange.Location = New System.Drawing.Point(6, 58)
        Me.TestRange.Name = "TestRange"
        Me.TestRange.Size = New System.Drawing.Size(170, 23)
        Me.TestRange.TabIndex = 79
        Me.TestRange.Text = "Test"
        Me.TestRange.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.StopE3CDevice)
        Me.GroupBox1.Controls.Add(Me.StartE3CDevice)
        Me.GroupBox1.Controls.Add(Me.TestRange)
        Me.GroupBox1.Location = New System.Drawing.Point(275, 252)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(181, 89)
        Me.GroupBox1.TabIndex = 80
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Test a Range of Devices:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(100, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 81
        Me.Label3.Text = "Stop"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 13)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Start"
        '
        'StopE3CDevice
        '
        Me.StopE3CDevice.Location = New System.Drawing.Point(103, 32)
        Me.StopE3CDevice.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.StopE3CDevice.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.StopE3CDevice.Name = "StopE3CDevice"
        Me.StopE3CDevice.Size = New System.Drawing.Size(73, 20)
        Me.StopE3CDevice.TabIndex = 81
        Me.StopE3CDevice.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'StartE3CDevice
        '
        Me.StartE3CDevice.Location = New System.Drawing.Point(6, 32)
        Me.StartE3CDevice.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.StartE3CDevice.Name = "StartE3CDevice"
        Me.StartE3CDevice.Size = New System.Drawing.Size(71, 20)
        Me.StartE3CDevice.TabIndex = 80
        '
        'TestTimer
        '
        Me.TestTimer.Interval = 50
        '
        'txtFail
        '
        Me.txtFail.Location = New System.Drawing.Point(464, 13)
        Me.txtFail.Multiline = True
        Me.txtFail.Name = "txtFail"
        Me.txtFail.Size = New System.Drawing.Size(230, 363)
        Me.txtFail.TabIndex = 81
        '
        'ClearList
        '
        Me.ClearList.Location = New System.Drawing.Point(462, 382)
        Me.ClearList.Name = "ClearList"
        Me.ClearList.Size = New System.Drawing.Size(232, 23)
        Me.ClearList.TabIndex = 82
        Me.ClearList.Text = "Clear List"
        Me.ClearList.UseVisualStyleBackColor = True
        '
        'frmE3CDiscovery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 417)
        Me.Controls.Add(Me.ClearList)
        Me.Controls.Add(Me.txtFail)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DeviceCount)
        Me.Controls.Add(Me.CancelDiscovery)
        Me.Controls.Add(Me.Discover2)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Discover)
        Me.Controls.Add(Me.Devices)
        Me.Name = "frmE3CDiscovery"
        Me.Text = "E3C Device Discovery"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StopE3CDevice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartE3CDevice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Devices As System.Windows.Forms.ListBox
    Friend WithEvents Discover As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Discover2 As System.Windows.Forms.Button
    Friend WithEvents CancelDiscovery As System.Windows.Forms.Button
    Friend WithEvents DeviceCount As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TestRange As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents StopE3CDevice As System.Windows.Forms.NumericUpDown
    Friend WithEvents StartE3CDevice As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TestTimer As System.Windows.Forms.Timer
    Friend WithEvents txtFail As System.Windows.Forms.TextBox
    Friend WithEvents ClearList As System.Windows.Forms.Button
End Class
