' Lets the user select, read and disable devices on a bus through an NCD component, sending byte
' commands via ConfigurationUtility.NCDLib in API or plain mode. Each command follows the same
' path: write bytes, read back one reply byte with Confirm when a reply is expected, then show the
' exchange with CMD_Data. NCDComponent1 and UsingAPI are public so the opener can set them, and
' this form passes both on to its discovery dialog the same way.
Imports NCD

Public Class frmE3C
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created, so later changes there do not reach
    ''' an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmE3C_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        If UsingAPI = True Then Me.Text = Me.Text & " (API Mode)"

        'Need to determine what e3c device is selected
        'Display e3c@Fx If Assigned.
        TextBox3.Text = GetE3CDeviceNumber()
        ' A negative reading means no reply, so the scroll bar keeps its old value then.
        If Int(TextBox3.Text) >= 0 Then E3C.Value = Int(TextBox3.Text)

    End Sub
    Function Confirm()
        ' Returns the reply byte read after a write; callers treat a negative result as no reply.
        ' DoEvents lets the form repaint while waiting on the link.
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()

    End Function

    Private Sub chkE3CHint_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkE3CHint.CheckedChanged
        GroupBox1.Visible = True
        chkE3CHint.Visible = False
    End Sub

    Private Sub E3C_Scroll(sender As Object, e As System.Windows.Forms.ScrollEventArgs) Handles E3C.Scroll
        TextBox3.Text = E3C.Value.ToString
    End Sub

    Private Sub btnEnableSelectedOnly_Click(sender As System.Object, e As System.EventArgs) Handles btnEnableSelectedOnly.Click
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 252, CByte(E3C.Value))
        Dim Value As Integer = Confirm()
        ' Called after Confirm, so the shown strings include the reply that was just read.
        CMD_Data("Enable Selected Device ONLY:", "", False)
        ' A responding device answers with its own number, so selecting 5 and reading back
        ' anything else, such as -1, means it did not take the command.
        If Value <> E3C.Value Then MsgBox("Selected Device did Not Respond to E3C Request.  Device may be too far away.")
    End Sub

    Private Sub btnReadE3C_Click(sender As System.Object, e As System.EventArgs) Handles btnReadE3C.Click
        Dim Value As Integer = GetE3CDeviceNumber()
        ' The text box is set first and the scroll bar is set from its text, so both show the same
        ' number.
        If Value >= 0 Then TextBox3.Text = Value : E3C.Value = Int(TextBox3.Text)
    End Sub
    Function GetE3CDeviceNumber()
        'Read Device Number
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 247)
        GetE3CDeviceNumber = Confirm()
        CMD_Data("Read E3C Device Number:", "", False)
        If GetE3CDeviceNumber < 0 Then MsgBox("Device Did Not Respond to Query.  Device may be too far away.")
    End Function

    Private Sub DiscoverE3C_Click(sender As System.Object, e As System.EventArgs) Handles DiscoverE3C.Click
        Dim frmNac As New frmE3CDiscovery
        frmNac.NCDComponent1 = NCDComponent1
        frmNac.UsingAPI = UsingAPI
        frmNac.ShowDialog(Me)

    End Sub

    Private Sub DisableAll_Click(sender As System.Object, e As System.EventArgs) Handles DisableAll.Click
        'Disable All E3C Devices
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 249)
        ' True because no reply is read after this command.
        CMD_Data("Disable All Devices", "", True)
    End Sub

    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If UsingAPI = True Then
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString & " Data Shown in API Format"
        Else
            CMD_Transmit.Text = ConfigurationUtility.NCDLib.GetLastTransmitString
        End If

        ' One-way commands have no reply to show.
        If OneWay = False Then
            CMD_Receive.Text = ConfigurationUtility.NCDLib.GetLastReceivingString
        Else
            CMD_Receive.Text = "No Bytes Received from This Command"
        End If
        CMD_Method.Text = Component
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        Try
            ' Any failure to open the target is ignored silently.
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/E3C_Quick_Start_Guide.pdf")
    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            'Expand
            MORE.Text = "LESS"
            ' Expanded height runs to the bottom of GroupBox23 plus the OS border offset and a 20
            ' pixel margin. Compact height ends at GroupBox1.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 20
        Else
            'Compress
            MORE.Text = "MORE"
            Me.Height = GroupBox1.Top + GroupBox1.Height + frmBASE.OSOffset
        End If
    End Sub

End Class
