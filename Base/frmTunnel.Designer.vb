<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTunnel
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.Address = New System.Windows.Forms.TextBox()
        Me.lblTXData = New System.Windows.Forms.Label()
        Me.TXData = New System.Windows.Forms.TextBox()
        Me.btnSend = New System.Windows.Forms.Button()
        Me.lblRXAddress = New System.Windows.Forms.Label()
        Me.RXAddress = New System.Windows.Forms.Label()
        Me.lblRXData = New System.Windows.Forms.Label()
        Me.RXData = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblAddress
        '
        Me.lblAddress.Location = New System.Drawing.Point(12, 15)
        Me.lblAddress.Size = New System.Drawing.Size(150, 20)
        Me.lblAddress.Text = "Radio Address (8 Bytes)"
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(170, 12)
        Me.Address.Size = New System.Drawing.Size(300, 20)
        '
        'lblTXData
        '
        Me.lblTXData.Location = New System.Drawing.Point(12, 43)
        Me.lblTXData.Size = New System.Drawing.Size(150, 20)
        Me.lblTXData.Text = "Data to Send"
        '
        'TXData
        '
        Me.TXData.Location = New System.Drawing.Point(170, 40)
        Me.TXData.Size = New System.Drawing.Size(300, 20)
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(380, 68)
        Me.btnSend.Size = New System.Drawing.Size(90, 25)
        Me.btnSend.Text = "Send"
        '
        'lblRXAddress
        '
        Me.lblRXAddress.Location = New System.Drawing.Point(12, 104)
        Me.lblRXAddress.Size = New System.Drawing.Size(150, 20)
        Me.lblRXAddress.Text = "Answer From"
        '
        'RXAddress
        '
        Me.RXAddress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RXAddress.Location = New System.Drawing.Point(170, 101)
        Me.RXAddress.Size = New System.Drawing.Size(300, 20)
        '
        'lblRXData
        '
        Me.lblRXData.Location = New System.Drawing.Point(12, 132)
        Me.lblRXData.Size = New System.Drawing.Size(150, 20)
        Me.lblRXData.Text = "Data Received"
        '
        'RXData
        '
        Me.RXData.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RXData.Location = New System.Drawing.Point(170, 129)
        Me.RXData.Size = New System.Drawing.Size(300, 20)
        '
        'frmTunnel
        '
        Me.AcceptButton = Me.btnSend
        Me.ClientSize = New System.Drawing.Size(482, 164)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.Address)
        Me.Controls.Add(Me.lblTXData)
        Me.Controls.Add(Me.TXData)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.lblRXAddress)
        Me.Controls.Add(Me.RXAddress)
        Me.Controls.Add(Me.lblRXData)
        Me.Controls.Add(Me.RXData)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Remote Access (Tunneling to Nearby Wireless Devices)"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents lblTXData As System.Windows.Forms.Label
    Friend WithEvents TXData As System.Windows.Forms.TextBox
    Friend WithEvents btnSend As System.Windows.Forms.Button
    Friend WithEvents lblRXAddress As System.Windows.Forms.Label
    Friend WithEvents RXAddress As System.Windows.Forms.Label
    Friend WithEvents lblRXData As System.Windows.Forms.Label
    Friend WithEvents RXData As System.Windows.Forms.Label
End Class
