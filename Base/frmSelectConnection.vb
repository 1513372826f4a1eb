''' <summary>
''' Chooses the connection: a serial port and baud rate, or an IP address and port number. frmBASE
''' fills the properties from the last settings and reads them back after OK.
''' </summary>
Public Class frmSelectConnection
    ''' <summary>
    ''' The Spark Core box as it was when OK was clicked; frmBASE reads it during identification.
    ''' </summary>
    Public Shared SparkCoreChecked As Boolean = False

    Public Property UsingSerialPort As Boolean
        Get
            Return rbSerialPort.Checked
        End Get
        Set(ByVal value As Boolean)
            rbSerialPort.Checked = value
            rbNetwork.Checked = Not value
        End Set
    End Property

    Public Property PortName As String
        Get
            Return cmbPortName.Text
        End Get
        Set(ByVal value As String)
            cmbPortName.Text = value
        End Set
    End Property

    Public Property Baudrate As Integer
        Get
            Return Val(cmbBaudrate.Text)
        End Get
        Set(ByVal value As Integer)
            cmbBaudrate.Text = value.ToString
        End Set
    End Property

    Public Property IPAddress As String
        Get
            Return txtIPAddress.Text
        End Get
        Set(ByVal value As String)
            txtIPAddress.Text = value
        End Set
    End Property

    Public Property PortNumber As Integer
        Get
            Return Val(txtPortNumber.Text)
        End Get
        Set(ByVal value As Integer)
            txtPortNumber.Text = value.ToString
        End Set
    End Property

    Public ReadOnly Property HighSpeedNetworkProfile As Boolean
        Get
            Return HighSpeed.Checked
        End Get
    End Property

    Private Sub frmSelectConnection_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmbPortName.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        SparkCore.Checked = SparkCoreChecked
        Connection_CheckedChanged(Nothing, Nothing)
    End Sub

    Private Sub Connection_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbSerialPort.CheckedChanged, rbNetwork.CheckedChanged
        GroupSerial.Enabled = rbSerialPort.Checked
        GroupNetwork.Enabled = rbNetwork.Checked
    End Sub

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        SparkCoreChecked = SparkCore.Checked
        DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
