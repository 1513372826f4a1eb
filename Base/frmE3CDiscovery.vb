' Finds devices through the NCD component and checks a range of device numbers. Each discovery
' handler sends a three-byte command whose last byte picks the reply format. It then reads bytes
' in a loop that keeps the window responsive until Cancel is set, either by the cancel button or
' by a reply from device 0. Replies that pass their checksum are listed with a zero-padded
' three-digit number, and selecting an entry copies that number to the owner form. A timer-driven
' test steps DeviceCounter through the chosen range and logs devices that do not answer 0x55.
Imports System.Windows.Forms
Imports ConfigurationUtility

Public Class frmE3CDiscovery

    Public NCDComponent1 As NCD.NCDComponent
    Public Cancel As Boolean
    Public UsingAPI As Boolean = False
    ''' <summary>
    ''' The next device the range test will address; TestRange_Click, TestTimer_Tick and
    ''' StartE3CDevice_ValueChanged all change it.
    ''' </summary>
    Public DeviceCounter As Integer

    Private Sub Discover_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Discover.Click
        Label2.Text = "Devices Responded"
        Devices.Items.Clear()
        Dim Temp As Integer
        Dim SumBytes As Integer
        Dim MyByte(32) As Integer
        Discover.Enabled = False
        Discover2.Enabled = False
        CancelDiscovery.Enabled = True
        ' The last command byte is 1, so each reply holds only a device number and a checksum.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HF7, 1})

        Temp = 0
        Cancel = False
        SumBytes = 0
        DeviceCount.Text = CStr(SumBytes)
        Do
            ' Any byte other than 0x55 is dropped, so reading falls back into step at the next
            ' start byte.
            If GetByte() = &H55 Then 'Start of Packet
                MyByte(1) = GetByte() 'device number
                Temp = GetByte() 'Checksum
                ' The checksum is the 8-bit sum of the start byte and the device number; for
                ' device 12, (0x55 + 12) And &HFF gives 0x61.
                If ((&H55 + MyByte(1)) And &HFF) = Temp Then
                    SumBytes = SumBytes + 1
                    DeviceCount.Text = CStr(SumBytes)
                    ' Device 0 is still listed, but it ends the loop once this pass finishes.
                    If MyByte(1) = 0 Then Cancel = True
                    ' Padding to three digits, so 7 becomes "007", lets
                    ' Devices_SelectedIndexChanged read the number from the first three
                    ' characters.
                    If MyByte(1) < 10 Then
                        Devices.Items.Add("00" & MyByte(1).ToString)
                    ElseIf MyByte(1) < 100 Then
                        Devices.Items.Add("0" & MyByte(1).ToString)
                    Else
                        Devices.Items.Add(MyByte(1).ToString)
                    End If
                End If

            End If
            ' Without this the CancelDiscovery click could never run to set Cancel while the loop
            ' spins.
            Application.DoEvents()
            Me.Refresh()
        Loop Until Cancel
        Discover.Enabled = True
        Discover2.Enabled = True
        CancelDiscovery.Enabled = False
    End Sub

    Function GetByte()
        GetByte = NCDComponent1.ReadByte()
    End Function

    Function Confirm()
        Confirm = NCDComponent1.ReadByte()
        Application.DoEvents()
    End Function

    Private Sub CancelDiscovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelDiscovery.Click
        Cancel = True
    End Sub

    Private Sub Discover2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Discover2.Click
        Label2.Text = "Devices Responded"
        Devices.Items.Clear()
        Dim Temp As Integer
        Dim Total As Integer
        Dim SumBytes As Integer
        Dim MyString As String
        Dim MyByte(32) As Integer

        Discover.Enabled = False
        Discover2.Enabled = False
        CancelDiscovery.Enabled = True
        ' WriteBytesAPI discards bytes already received, so they are not taken as the start of a
        ' packet.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &HF7, 2})

        Temp = 0
        SumBytes = 0
        DeviceCount.Text = CStr(SumBytes)
        Cancel = False
        Do
            If GetByte() = &H56 Then 'Start of Packet
                MyString = Nothing
                Total = 0
                ' Byte 1 is the device number and bytes 2 to 17 become the text shown after it;
                ' all 17 count toward Total.
                For I As Integer = 1 To 17
                    MyByte(I) = GetByte()
                    Total = Total + MyByte(I)
                    If I > 1 Then MyString = MyString & Chr(MyByte(I))
                Next
                Temp = GetByte() 'Checksum
                ' For example, if 0x56 + Total is 0x4A3, only 0xA3 is compared with the received
                ' checksum.
                If ((&H56 + Total) And &HFF) = Temp Then
                    SumBytes = SumBytes + 1
                    DeviceCount.Text = CStr(SumBytes)
                    If MyByte(1) = 0 Then Cancel = True
                    If MyByte(1) < 10 Then
                        Devices.Items.Add("00" & MyByte(1).ToString & "   " & MyString)
                    ElseIf MyByte(1) < 100 Then
                        Devices.Items.Add("0" & MyByte(1).ToString & "   " & MyString)
                    Else
                        Devices.Items.Add(MyByte(1).ToString & "   " & MyString)
                    End If
                End If
            End If
            Application.DoEvents()
            Me.Refresh()
        Loop Until Cancel
        Discover.Enabled = True
        Discover2.Enabled = True
        CancelDiscovery.Enabled = False
    End Sub

    Private Sub Devices_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Devices.SelectedIndexChanged
        If Devices.SelectedIndex < 0 Then Return
        ' "042   name" gives 42 here; both lines assume Owner is a frmE3C.
        CType(Owner, frmE3C).E3C.Value = Int(Devices.Text.Substring(0, 3))
        CType(Owner, frmE3C).TextBox3.Text = Int(Devices.Text.Substring(0, 3))
    End Sub

    Private Sub frmE3CDiscovery_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
    End Sub

    Private Sub TestRange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestRange.Click
        ' The first tick adds 1 before sending, so with Start 5 and Stop 7 the devices are tried
        ' as 6, 7, 5, 6 and so on.
        DeviceCounter = StartE3CDevice.Value
        Label2.Text = "Testing Device"
        ' The button caption records whether a test is running and decides below whether the timer
        ' runs.
        If TestRange.Text = "Test" Then
            txtFail.Clear()
            TestRange.Text = "Cancel Test"
        Else
            TestRange.Text = "Test"
        End If
        If TestRange.Text = "Cancel Test" Then
            TestTimer.Enabled = True
        Else
            TestTimer.Enabled = False
        End If

    End Sub

    Private Sub TestTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestTimer.Tick
        Dim Temp As Integer
        ' The timer stays off while waiting for the reply, so a slow answer cannot start a second
        ' tick over this one.
        TestTimer.Enabled = False
        DeviceCounter = DeviceCounter + 1
        If DeviceCounter > StopE3CDevice.Value Then
            DeviceCounter = StartE3CDevice.Value
        End If
        DeviceCount.Text = DeviceCounter.ToString
        ' DeviceCounter travels as the second byte of the frame, and CByte requires it to be 0 to
        ' 255.
        NCDLib.WriteBytes(NCDComponent1, 0, {&HAB, CByte(DeviceCounter), 3, &HFE, &H83, 0, &H2E})
        Me.Refresh()
        Temp = NCDLib.ReadByteAPI(NCDComponent1, True)
        ' Only a missing 0x55 reply counts as a failure; other bytes are logged as failures too.
        If Temp <> &H55 Then
            txtFail.AppendText(DeviceCounter & " Failed" & Chr(13) & Chr(10))
        End If
        TestTimer.Enabled = True

    End Sub

    Private Sub StartE3CDevice_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartE3CDevice.ValueChanged
        ' Keeps Stop above Start; the change this makes to Stop raises its handler, which then
        ' finds nothing to correct.
        If StopE3CDevice.Value <= StartE3CDevice.Value Then
            StopE3CDevice.Value = StartE3CDevice.Value + 1
        End If
        ' Stops the counter from being left below a newly raised start value.
        If DeviceCounter < StartE3CDevice.Value Then
            DeviceCounter = StartE3CDevice.Value
        End If
    End Sub

    Private Sub StopE3CDevice_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopE3CDevice.ValueChanged
        If StartE3CDevice.Value >= StopE3CDevice.Value Then
            StartE3CDevice.Value = StopE3CDevice.Value - 1
        End If
    End Sub

    Private Sub ClearList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearList.Click
        txtFail.Clear()
    End Sub
End Class
