' Reads and writes a block of configuration memory on a controller through NCDLib, and mirrors
' that block in this form's controls. ReadMemory fetches sixteen ten-byte output-group records and
' one fourteen-byte settings record, then fills the count spinners, channel grids, mode radios,
' LEDs and Ref boxes. WriteMemory packs the same controls back in the same byte layout, so any
' change to one side must be made on the other too. Every device call passes NCDComponent1 and
' UsingAPI, which this form shares across all of them. The remaining handlers keep the display
' consistent: mode radios rebuild the transmit-type list, the TX spinners show channel indicators,
' and MORE resizes the form.
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO
Imports NCD
Imports ConfigurationUtility

Partial Public Class frmMirWSetup
    Inherits System.Windows.Forms.Form

    Public Sub btnReadMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMemory.Click
        ReadMemory()
    End Sub


    ''' <summary>
    ''' Nothing is sent unless ValidateMemoryCheck passes. On success the lock sequence and a mode
    ''' refresh run first, and the memory write comes last.
    ''' </summary>
    Private Sub btnStoreMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreMemory.Click
        If ValidateMemoryCheck() = False Then
            MsgBox("Incorrect Data Entry")
        Else
            LockConfigurationMode()
            CheckMode()
            WriteMemory()
        End If
    End Sub

    ''' <summary>
    ''' Returns one byte read from the device, which the code treats as -1 when no reply arrives.
    ''' DoEvents then lets the form repaint between device calls. With no declared type, the result
    ''' is an Object.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Each record is requested with a fixed command whose third byte selects the record, and the
    ''' reply's bytes are copied into controls by position. A missing reply leaves that record's
    ''' controls as they were.
    ''' </summary>
    Public Sub ReadMemory()
        ' The array is replaced by whatever ReadBytesAPI returns, so its declared size does not
        ' limit the reply length.
        Dim ControllerResp(12) As Byte                          'Receiving Data
        Dim OutputGroup As Integer

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 53, 16, 9})
        ControllerResp = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 10)
        ' Counter takes sixteen values, 16, 26 and so on up to 166, one per output group.
        For Counter As Integer = 16 To 166 Step 10
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Counter, 9})
            ControllerResp = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 10)
            If ControllerResp Is Nothing Then
            Else
                ' The offset is always a multiple of ten, so the division is exact. For example,
                ' Counter 46 gives group 3, and 166 gives group 15.
                OutputGroup = (Counter - 16) / 10

                ' Each group's grid holds nine entries, so a stored count above 9 is shown as 9.
                If ControllerResp(0) > 9 Then ControllerResp(0) = 9
                BytesToTransmit(OutputGroup).value = ControllerResp(0)

                ' Reply bytes 1 through 9 go into grid cells 0 through 8.
                For Addr As Integer = 1 To 9
                    OutputChannelGrid(OutputGroup)(Addr - 1).text = ControllerResp(Addr)
                Next
            End If
        Next

        ' The settings record sits after the last group record and is read as fourteen bytes in
        ' one call.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 53, 176, 13})
        ControllerResp = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 14)

        If ControllerResp Is Nothing Then
        Else
            ' Setting a radio raises its CheckedChanged handler unless FormLoading is set. That
            ' handler rebuilds TXType1 and resets BankMonitor, so the stored values written on the
            ' following lines take precedence over those defaults.
            If ControllerResp(0) = 0 Then RAW.Checked = True : BankMonitor.Value = 0 : GroupBox9.Enabled = False
            If ControllerResp(0) = 1 Then API.Checked = True
            If ControllerResp(0) = 2 Then RA.Checked = True
            ' Stored indexes of 6 or more leave the current selection unchanged.
            If ControllerResp(1) < 6 Then TXType1.SelectedIndex = ControllerResp(1)
            TimeSlotInterval.Value = ControllerResp(2)
            ' This overwrites the BankMonitor value of 0 forced above for mode 0, so the stored
            ' byte wins.
            BankMonitor.Value = ControllerResp(3)
            LED1.Value = ControllerResp(4)
            LED2.Value = ControllerResp(5)
            LED3.Value = ControllerResp(6)
            LED4.Value = ControllerResp(7)
            LED5.Value = ControllerResp(8)
            LED6.Value = ControllerResp(9)
            LED7.Value = ControllerResp(10)
            LED8.Value = ControllerResp(11)
            ADValues.Value = ControllerResp(12)
            ' Bit 0 maps to Ref1 through bit 7 to Ref8. A stored 5 (1 + 4) checks Ref1 and Ref3.
            Ref1.Checked = ((ControllerResp(13) And 1) = 1)
            Ref2.Checked = ((ControllerResp(13) And 2) = 2)
            Ref3.Checked = ((ControllerResp(13) And 4) = 4)
            Ref4.Checked = ((ControllerResp(13) And 8) = 8)
            Ref5.Checked = ((ControllerResp(13) And 16) = 16)
            Ref6.Checked = ((ControllerResp(13) And 32) = 32)
            Ref7.Checked = ((ControllerResp(13) And 64) = 64)
            Ref8.Checked = ((ControllerResp(13) And 128) = 128)
        End If
    End Sub

    ''' <summary>
    ''' The write reverses ReadMemory exactly. Sixteen group commands use the same Counter values,
    ''' followed by one settings command, and each byte's position must match the position
    ''' ReadMemory decodes.
    ''' </summary>
    Public Sub WriteMemory()
        Dim DataToProcess(14) As Byte
        Dim Param1 As Byte
        Dim OutputGroup As Integer

        For Counter As Integer = 16 To 166 Step 10
            OutputGroup = ((Counter - 16) / 10)

            DataToProcess(0) = BytesToTransmit(OutputGroup).value
            For i As Integer = 1 To 9
                ' The cell text is converted through Int, so "12.7" is stored as 12. Text that is
                ' not numeric, or a value above 255, fails on conversion to Byte.
                DataToProcess(i) = Int(OutputChannelGrid(OutputGroup)(i - 1).text)
            Next
            ' Each group command carries ten data bytes: the channel count followed by the nine
            ' grid values.
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 54, Counter, DataToProcess(0), DataToProcess(1), DataToProcess(2), DataToProcess(3), DataToProcess(4), DataToProcess(5), DataToProcess(6), DataToProcess(7), DataToProcess(8), DataToProcess(9)})
        Next

        ' Byte 0 of the settings record is rewritten here with the mode number, in place of the
        ' last group's count.
        If RAW.Checked = True Then DataToProcess(0) = 0
        If API.Checked = True Then DataToProcess(0) = 1
        If RA.Checked = True Then DataToProcess(0) = 2

        ' SelectedIndex is -1 when nothing is selected, and CByte(-1) would overflow, so 0 is
        ' stored instead.
        If TXType1.SelectedIndex < 0 Then
            Param1 = 0
        Else
            Param1 = CByte(TXType1.SelectedIndex)
        End If

        DataToProcess(1) = Param1
        DataToProcess(2) = TimeSlotInterval.Value
        DataToProcess(3) = BankMonitor.Value
        DataToProcess(4) = LED1.Value
        DataToProcess(5) = LED2.Value
        DataToProcess(6) = LED3.Value
        DataToProcess(7) = LED4.Value
        DataToProcess(8) = LED5.Value
        DataToProcess(9) = LED6.Value
        DataToProcess(10) = LED7.Value
        DataToProcess(11) = LED8.Value
        DataToProcess(12) = ADValues.Value
        ' Bits are built in the reverse order of the decode in ReadMemory. For example, Ref2 and
        ' Ref8 checked gives 2 + 128 = 130.
        DataToProcess(13) = 0
        If Ref1.Checked = True Then DataToProcess(13) = DataToProcess(13) + 1
        If Ref2.Checked = True Then DataToProcess(13) = DataToProcess(13) + 2
        If Ref3.Checked = True Then DataToProcess(13) = DataToProcess(13) + 4
        If Ref4.Checked = True Then DataToProcess(13) = DataToProcess(13) + 8
        If Ref5.Checked = True Then DataToProcess(13) = DataToProcess(13) + 16
        If Ref6.Checked = True Then DataToProcess(13) = DataToProcess(13) + 32
        If Ref7.Checked = True Then DataToProcess(13) = DataToProcess(13) + 64
        If Ref8.Checked = True Then DataToProcess(13) = DataToProcess(13) + 128
        ' The settings command carries fourteen data bytes, matching the fourteen that ReadMemory
        ' requests for this record.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 54, 176, DataToProcess(0), DataToProcess(1), DataToProcess(2), DataToProcess(3), DataToProcess(4), DataToProcess(5), DataToProcess(6), DataToProcess(7), DataToProcess(8), DataToProcess(9), DataToProcess(10), DataToProcess(11), DataToProcess(12), DataToProcess(13)})
    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim fChangeMode As New frmDeviceMode()
        fChangeMode.NCDComponent1 = NCDComponent1
        fChangeMode.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Sends a fixed command sequence and then reads the status back, so the mode button reflects
    ''' the result.
    ''' </summary>
    Public Sub LockConfigurationMode()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33, 140, 86, 120, &H1})
        CheckMode()
    End Sub

    ''' <summary>
    ''' Sends a two-byte status request and reads a single byte in reply.
    ''' </summary>
    Public Sub CheckMode()
        Dim StatusValue As Integer                              'Holds the Value from the Status Register


        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, {254, 33})
        ' A value of -1 is taken to mean the controller did not answer.
        StatusValue = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        'Based on the Setting, Change the Buttons BackColor and Text
        If StatusValue = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        Else
            ' Only 85 and 86 change the button, turning it green for run mode or pink for
            ' configuration mode. Any other value leaves the button as it was.
            If StatusValue = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            End If
            If StatusValue = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    'This function reads one value from the device's memory at the given address.
    Public Function GetEE(ByVal Addr As Integer)
        ' Addr is converted to a Byte inside the array, so a value outside 0 to 255 fails here.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {254, 53, Addr})
        GetEE = Confirm()
        ' A failed read is reported as 0, so callers cannot tell it apart from a stored zero.
        If GetEE = -1 Then GetEE = 0
    End Function

    ''' <summary>
    ''' The mode dialog shares this form's NCDComponent1. After the dialog closes, the status is
    ''' read again so the button shows any change made there.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim fChangeMode As New frmDeviceMode()
        fChangeMode.NCDComponent1 = NCDComponent1
        fChangeMode.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Fills the command-display labels from NCDLib's record of the last bytes sent and received.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        ' When OneWay is True, the transmit box shows a fixed notice in place of the transmitted
        ' bytes. The receive box is filled in either case.
        If OneWay = False Then
            If UsingAPI = True Then
                CMD_Transmit.Text = NCDLib.GetLastTransmitString & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = NCDLib.GetLastTransmitString
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        ' Any exception from starting the process is caught and discarded, so the form keeps
        ' running.
        Try
            System.Diagnostics.Process.Start(Address)
        Catch TheException As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor.example/QSG/Scratchpad_Memory_Quick_Start_Guide.pdf")
    End Sub
    ''' <summary>
    ''' The button's own text serves as the expanded or collapsed state.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            ' Expanded height reaches the bottom of GroupBox23, plus frmBASE.OSOffset and 40 more.
            ' Collapsed height, set below, ends at the bottom of the read button.
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 40
        Else
            MORE.Text = "MORE"
            Me.Height = btnReadMemory.Top + btnReadMemory.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Shows the first N of nine indicators, where N is the spinner value. For example, a value of
    ''' 3 makes indexes 0 to 2 visible and hides 3 to 8. All sixteen TX handlers below follow this
    ''' pattern, one for each group's closed and open indicator sets.
    ''' </summary>
    Private Sub TX1C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX1C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX1C.Value Then
                OutputChannel_1_Closed(i).visible = True
            Else
                OutputChannel_1_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX1O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX1O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX1O.Value Then
                OutputChannel_1_Open(i).visible = True
            Else
                OutputChannel_1_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX2C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX2C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX2C.Value Then
                OutputChannel_2_Closed(i).visible = True
            Else
                OutputChannel_2_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX2O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX2O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX2O.Value Then
                OutputChannel_2_Open(i).visible = True
            Else
                OutputChannel_2_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX3C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX3C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX3C.Value Then
                OutputChannel_3_Closed(i).visible = True
            Else
                OutputChannel_3_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX3O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX3O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX3O.Value Then
                OutputChannel_3_Open(i).visible = True
            Else
                OutputChannel_3_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX4C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX4C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX4C.Value Then
                OutputChannel_4_Closed(i).visible = True
            Else
                OutputChannel_4_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX4O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX4O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX4O.Value Then
                OutputChannel_4_Open(i).visible = True
            Else
                OutputChannel_4_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX5C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX5C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX5C.Value Then
                OutputChannel_5_Closed(i).visible = True
            Else
                OutputChannel_5_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX5O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX5O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX5O.Value Then
                OutputChannel_5_Open(i).visible = True
            Else
                OutputChannel_5_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX6C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX6C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX6C.Value Then
                OutputChannel_6_Closed(i).visible = True
            Else
                OutputChannel_6_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX6O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX6O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX6O.Value Then
                OutputChannel_6_Open(i).visible = True
            Else
                OutputChannel_6_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX7C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX7C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX7C.Value Then
                OutputChannel_7_Closed(i).visible = True
            Else
                OutputChannel_7_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX7O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX7O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX7O.Value Then
                OutputChannel_7_Open(i).visible = True
            Else
                OutputChannel_7_Open(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX8C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX8C.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX8C.Value Then
                OutputChannel_8_Closed(i).visible = True
            Else
                OutputChannel_8_Closed(i).visible = False
            End If
        Next
    End Sub

    Private Sub TX8O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX8O.ValueChanged
        For i As Integer = 0 To 8
            If (i + 1) <= TX8O.Value Then
                OutputChannel_8_Open(i).visible = True
            Else
                OutputChannel_8_Open(i).visible = False
            End If
        Next
    End Sub

    ''' <summary>
    ''' All three mode handlers do nothing while FormLoading is set. Otherwise each one resets
    ''' BankMonitor, enables or disables GroupBox9, and rebuilds TXType1 with a default selection.
    ''' </summary>
    Private Sub RA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RA.CheckedChanged
        If FormLoading Then Exit Sub

        BankMonitor.Value = 1
        GroupBox9.Enabled = True
        TXType1.Items.Clear()
        TXType1.Items.Add("State Change")
        TXType1.Items.Add("Time Slot")
        TXType1.Items.Add("Smart Mode")
        ' RA is the only mode that offers a third item, and index 2 selects it.
        TXType1.SelectedIndex = 2
    End Sub

    ''' <summary>
    ''' RAW is the only mode that sets BankMonitor to 0 and disables GroupBox9, matching what
    ''' ReadMemory does for a stored mode 0.
    ''' </summary>
    Private Sub RAW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAW.CheckedChanged
        If FormLoading Then Exit Sub

        BankMonitor.Value = 0
        GroupBox9.Enabled = False
        TXType1.Items.Clear()
        TXType1.Items.Add("State Change")
        TXType1.Items.Add("Time Slot")
        TXType1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' API mode uses the same two-item list as RAW but keeps BankMonitor at 1 and GroupBox9
    ''' enabled.
    ''' </summary>
    Private Sub API_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles API.CheckedChanged
        If FormLoading Then Exit Sub

        BankMonitor.Value = 1
        GroupBox9.Enabled = True
        TXType1.Items.Clear()
        TXType1.Items.Add("State Change")
        TXType1.Items.Add("Time Slot")
        TXType1.SelectedIndex = 0
    End Sub

    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click

    End Sub
End Class
