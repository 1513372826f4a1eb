<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSelectConnection
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rbSerialPort = New System.Windows.Forms.RadioButton()
        Me.rbNetwork = New System.Windows.Forms.RadioButton()
        Me.GroupSerial = New System.Windows.Forms.GroupBox()
        Me.cmbPortName = New System.Windows.Forms.ComboBox()
        Me.cmbBaudrate = New System.Windows.Forms.ComboBox()
        Me.GroupNetwork = New System.Windows.Forms.GroupBox()
        Me.txtIPAddress = New System.Windows.Forms.TextBox()
        Me.txtPortNumber = New System.Windows.Forms.TextBox()
        Me.HighSpeed = New System.Windows.Forms.CheckBox()
        Me.SparkCore = New System.Windows.Forms.CheckBox()
        Me.OK = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.GroupSerial.SuspendLayout()
        Me.GroupNetwork.SuspendLayout()
        Me.SuspendLayout()
        '
        'rbSerialPort
        '
        Me.rbSerialPort.Location = New System.Drawing.Point(12, 12)
        Me.rbSerialPort.Size = New System.Drawing.Size(160, 20)
        Me.rbSerialPort.Text = "Serial Port"
        '
        'rbNetwork
        '
        Me.rbNetwork.Location = New System.Drawing.Point(200, 12)
        Me.rbNetwork.Size = New System.Drawing.Size(160, 20)
        Me.rbNetwork.Text = "Network (TCP/IP)"
        '
        'GroupSerial
        '
        Me.GroupSerial.Controls.Add(Me.cmbPortName)
        Me.GroupSerial.Controls.Add(Me.cmbBaudrate)
        Me.GroupSerial.Location = New System.Drawing.Point(12, 38)
        Me.GroupSerial.Size = New System.Drawing.Size(180, 80)
        Me.GroupSerial.Text = "Port Name and Baud Rate"
        Me.cmbPortName.Location = New System.Drawing.Point(8, 20)
        Me.cmbPortName.Size = New System.Drawing.Size(160, 21)
        Me.cmbBaudrate.Items.AddRange(New Object() {"9600", "19200", "38400", "57600", "115200", "230400"})
        Me.cmbBaudrate.Location = New System.Drawing.Point(8, 48)
        Me.cmbBaudrate.Size = New System.Drawing.Size(160, 21)
        '
        'GroupNetwork
        '
        Me.GroupNetwork.Controls.Add(Me.txtIPAddress)
        Me.GroupNetwork.Controls.Add(Me.txtPortNumber)
        Me.GroupNetwork.Controls.Add(Me.HighSpeed)
        Me.GroupNetwork.Location = New System.Drawing.Point(200, 38)
        Me.GroupNetwork.Size = New System.Drawing.Size(200, 104)
        Me.GroupNetwork.Text = "IP Address and Port Number"
        Me.txtIPAddress.Location = New System.Drawing.Point(8, 20)
        Me.txtIPAddress.Size = New System.Drawing.Size(180, 20)
        Me.txtPortNumber.Location = New System.Drawing.Point(8, 48)
        Me.txtPortNumber.Size = New System.Drawing.Size(180, 20)
        Me.HighSpeed.Location = New System.Drawing.Point(8, 74)
        Me.HighSpeed.Size = New System.Drawing.Size(190, 20)
        Me.HighSpeed.Text = "High-Speed Network Profile"
        '
        'SparkCore
        '
        Me.SparkCore.Location = New System.Drawing.Point(12, 150)
        Me.SparkCore.Size = New System.Drawing.Size(180, 20)
        Me.SparkCore.Text = "Spark Core"
        '
        'OK
        '
        Me.OK.Location = New System.Drawing.Point(244, 176)
        Me.OK.Size = New System.Drawing.Size(75, 23)
        Me.OK.Text = "OK"
        '
        'Cancel
        '
        Me.Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel.Location = New System.Drawing.Point(325, 176)
        Me.Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Cancel.Text = "Cancel"
        '
        'frmSelectConnection
        '
        Me.AcceptButton = Me.OK
        Me.CancelButton = Me.Cancel
        Me.ClientSize = New System.Drawing.Size(412, 211)
        Me.Controls.Add(Me.rbSerialPort)
        Me.Controls.Add(Me.rbNetwork)
        Me.Controls.Add(Me.GroupSerial)
        Me.Controls.Add(Me.GroupNetwork)
        Me.Controls.Add(Me.SparkCore)
        Me.Controls.Add(Me.OK)
        Me.Controls.Add(Me.Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Connection"
        Me.GroupSerial.ResumeLayout(False)
        Me.GroupNetwork.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents rbSerialPort As System.Windows.Forms.RadioButton
    Friend WithEvents rbNetwork As System.Windows.Forms.RadioButton
    Friend WithEvents GroupSerial As System.Windows.Forms.GroupBox
    Friend WithEvents cmbPortName As System.Windows.Forms.ComboBox
    Friend WithEvents cmbBaudrate As System.Windows.Forms.ComboBox
    Friend WithEvents GroupNetwork As System.Windows.Forms.GroupBox
    Friend WithEvents txtIPAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtPortNumber As System.Windows.Forms.TextBox
    Friend WithEvents HighSpeed As System.Windows.Forms.CheckBox
    Friend WithEvents SparkCore As System.Windows.Forms.CheckBox
    Friend WithEvents OK As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
End Class
