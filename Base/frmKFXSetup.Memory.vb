' Copies a block of controller memory between the device and this form. ReadMemory requests
' 10-byte blocks at addresses 16 to 166 and one settings block at &HB0, and loads the bytes into
' the channel grid, counters, mode radio buttons, LED values and Ref check boxes. WriteMemory
' packs the same controls into matching write commands and expects an &H55 reply to each one. The
' store button first validates the entries, then sends the lock command, then refreshes the mode
' display, then writes, with Timer1 paused around the exchange. The TX handlers show as many
' channel indicators as their counter value and flag unsaved changes.
Imports ConfigurationUtility.NCDLib
Imports System.IO.Ports

Partial Public Class frmKFXSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Timer1 stays off while ReadMemory talks to the device and is switched back on afterwards.
    ''' </summary>
    Public Sub btnReadMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMemory.Click
        Timer1.Enabled = False
        ReadMemory()
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Store sequence: validate, lock, show the mode, write all blocks, then clear the
    ''' unsaved-changes state. Timer1 is turned back on on both the failure path and the success
    ''' path.
    ''' </summary>
    Private Sub btnStoreMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreMemory.Click
        Timer1.Enabled = False
        StoreProgress.Visible = True

        ' On invalid input nothing is sent to the device, and the form goes back to its idle
        ' state.
        If ValidateMemoryCheck() = False Then
            MsgBox("Incorrect Data Entry")
            Timer1.Enabled = True
            StoreProgress.Visible = False
            Exit Sub
        Else
            ValidateMemoryCheckClear()
        End If

        ' LockConfigurationMode runs CheckMode as well, so the mode display is refreshed twice
        ' before WriteMemory starts.
        LockConfigurationMode()
        CheckMode()
        WriteMemory()
        Changes_Not_Stored_Timer.Enabled = False

        Timer1.Enabled = True
        Label34.Visible = False
        StoreProgress.Visible = False
        ' The bar is hidden before its value is reset, so the reset to 9 is not visible until the
        ' next store shows it again.
        StoreProgress.Value = 9
    End Sub

    ''' <summary>
    ''' Reads one reply byte through the API layer and returns it untyped. DoEvents lets the form
    ''' repaint between device exchanges. GetEE uses this after sending its address.
    ''' </summary>
    Public Function Confirm()
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
        Return Confirm
    End Function

    ''' <summary>
    ''' Each request has the form &amp;HFE, &amp;H35, address, length. The reply fills the controls
    ''' in the same layout that WriteMemory sends back.
    ''' </summary>
    Public Sub ReadMemory()
        Dim BytesIn(12) As Byte
        Dim Count1 As Integer
        Dim Count2 As Integer
        Dim Count3 As Integer

        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, &H10, 9})
        BytesIn = ReadBytesAPI(NCDComponent1, UsingAPI, 10)
        ' The loop runs 16 times, at Count1 = 16, 26, … 166. The block index is (Count1 - 16) /
        ' 10, so Count1 = 46 gives Count2 = 3. Each reply has a count byte followed by nine
        ' channel values.
        For Count1 = 16 To 166 Step 10
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Count1, 9})
            BytesIn = ReadBytesAPI(NCDComponent1, UsingAPI, 10)
            ' If a block gets no reply it is skipped, and its controls keep their current values.
            If BytesIn Is Nothing Then Continue For
            Count2 = ((Count1 - 16) / 10)
            ' The count is capped at 9 because each block has nine grid cells. A stored 12 is
            ' shown as 9.
            If BytesIn(0) > 9 Then BytesIn(0) = 9
            BytesToTransmit(Count2).value = BytesIn(0)
            For Count3 = 1 To 9
                OutputChannelGrid(Count2)(Count3 - 1).text = BytesIn(Count3)
            Next
        Next
        ' The settings block sits at &HB0. Its 14 bytes are mode, key fob selection,
        ' multiple-commands value, time slot, eight LED values, AD value and a Ref bit mask.
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H35, &HB0, &HD})
        BytesIn = ReadBytesAPI(NCDComponent1, UsingAPI, 14)
        ' With no reply, all of the settings controls keep their current values.
        If BytesIn Is Nothing Then Exit Sub

        ' Mode byte: 0 checks RAW, 1 checks API and 2 checks RA. Any other value leaves the radio
        ' buttons as they are.
        If BytesIn(0) = 0 Then
            RAW.Checked = True
            TimeSlotInterval.Value = 0
            GroupBox9.Enabled = False
        End If
        If BytesIn(0) = 1 Then API.Checked = True
        If BytesIn(0) = 2 Then RA.Checked = True


        ' Indexes of 6 and above are ignored, so the current key fob selection stays.
        If BytesIn(1) < &H6 Then KeyFobButtons.SelectedIndex = BytesIn(1)


        AllowMultipleCommands.Value = BytesIn(2)
        ' This comes after the radio assignments, so the stored interval replaces the 0 or 1 that
        ' the CheckedChanged handlers set.
        TimeSlotInterval.Value = BytesIn(3)
        LED1.Value = BytesIn(4)
        LED2.Value = BytesIn(5)
        LED3.Value = BytesIn(6)
        LED4.Value = BytesIn(7)
        LED5.Value = BytesIn(8)
        LED6.Value = BytesIn(9)
        LED7.Value = BytesIn(10)
        LED8.Value = BytesIn(11)
        ADValues.Value = BytesIn(12)
        ' Each bit of byte 13 drives one Ref box, from bit 0 for Ref1 up to bit 7 for Ref8. A
        ' value of &H05 checks Ref1 and Ref3 and clears the others.
        Ref1.Checked = ((BytesIn(13) And 1) = 1)
        Ref2.Checked = ((BytesIn(13) And 2) = 2)
        Ref3.Checked = ((BytesIn(13) And 4) = 4)
        Ref4.Checked = ((BytesIn(13) And 8) = 8)
        Ref5.Checked = ((BytesIn(13) And 16) = 16)
        Ref6.Checked = ((BytesIn(13) And 32) = 32)
        Ref7.Checked = ((BytesIn(13) And 64) = 64)
        Ref8.Checked = ((BytesIn(13) And 128) = 128)

    End Sub

    ''' <summary>
    ''' Writes use &amp;HFE, &amp;H36, address, data. Each write waits 50 ms, reads one confirmation
    ''' byte and shows a numbered error if it is not &amp;H55. An error does not stop the remaining
    ''' writes.
    ''' </summary>
    Public Sub WriteMemory()
        Dim BytesOut(14) As Byte
        Dim Confirm As Integer
        Dim Count1 As Integer, Count2 As Integer, Count3 As Integer
        Dim ConfigSelect As Byte

        For Count1 = 16 To 166 Step 10
            ' The progress bar follows the address, from 16 to 166, and is later set to 200 for
            ' the settings block.
            StoreProgress.Value = Count1
            Count2 = ((Count1 - 16) / 10)
            BytesOut(0) = BytesToTransmit(Count2).value
            For Count3 = 1 To 9
                ' Grid text goes through Int and then into a Byte, so each cell must hold a number
                ' from 0 to 255. If it does not, the assignment throws.
                BytesOut(Count3) = Int(OutputChannelGrid(Count2)(Count3 - 1).text)
            Next
            NCDComponent1.Sleep(50)
            WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, Count1, BytesOut(0), BytesOut(1), BytesOut(2), BytesOut(3), BytesOut(4), BytesOut(5), BytesOut(6), BytesOut(7), BytesOut(8), BytesOut(9)})
            NCDComponent1.Sleep(50)
            Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
            ' 85 is the same acknowledgement value as &H55 in the settings write.
            If Confirm <> 85 Then MsgBox("<1> Save Error, Please Try Saving Again.")
            NCDComponent1.Sleep(20)
        Next

        ' The radio buttons are mapped back to the same 0/1/2 mode codes that ReadMemory decodes.
        If RAW.Checked = True Then BytesOut(0) = &H0
        If API.Checked = True Then BytesOut(0) = &H1
        If RA.Checked = True Then BytesOut(0) = &H2

        ' SelectedIndex is -1 when nothing is selected, and that case is sent as 0.
        If KeyFobButtons.SelectedIndex < &H0 Then
            ConfigSelect = &H0
        Else
            ConfigSelect = KeyFobButtons.SelectedIndex
        End If
        BytesOut(1) = ConfigSelect
        BytesOut(2) = AllowMultipleCommands.Value
        BytesOut(3) = TimeSlotInterval.Value
        BytesOut(4) = LED1.Value
        BytesOut(5) = LED2.Value
        BytesOut(6) = LED3.Value
        BytesOut(7) = LED4.Value
        BytesOut(8) = LED5.Value
        BytesOut(9) = LED6.Value
        BytesOut(10) = LED7.Value
        BytesOut(11) = LED8.Value
        BytesOut(12) = ADValues.Value
        ' The Ref mask is built by adding one bit per checked box, so Ref1 and Ref4 give 1 + 8 =
        ' 9. This mirrors the bit tests in ReadMemory.
        BytesOut(13) = &H0
        If Ref1.Checked = True Then BytesOut(13) = BytesOut(13) + &H1
        If Ref2.Checked = True Then BytesOut(13) = BytesOut(13) + &H2
        If Ref3.Checked = True Then BytesOut(13) = BytesOut(13) + &H4
        If Ref4.Checked = True Then BytesOut(13) = BytesOut(13) + &H8
        If Ref5.Checked = True Then BytesOut(13) = BytesOut(13) + &H10
        If Ref6.Checked = True Then BytesOut(13) = BytesOut(13) + &H20
        If Ref7.Checked = True Then BytesOut(13) = BytesOut(13) + &H40
        If Ref8.Checked = True Then BytesOut(13) = BytesOut(13) + &H80

        StoreProgress.Value = 200

        NCDComponent1.Sleep(50)
        ' The settings block is sent as 14 data bytes after the &HB0 address. It uses the same
        ' byte order that ReadMemory reads.
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H36, &HB0, BytesOut(0), BytesOut(1), BytesOut(2), BytesOut(3), BytesOut(4), BytesOut(5), BytesOut(6), BytesOut(7), BytesOut(8), BytesOut(9), BytesOut(10), BytesOut(11), BytesOut(12), BytesOut(13)})
        NCDComponent1.Sleep(50)
        Confirm = ReadByteAPI(NCDComponent1, UsingAPI)
        If Confirm <> &H55 Then MsgBox("<2> Save Error, Please Try Saving Again.")
    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Device As New frmDeviceMode
        Device.NCDComponent1 = Me.NCDComponent1
        Device.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Sends a fixed command sequence to the controller and then reads the mode back, so the button
    ''' reflects the result.
    ''' </summary>
    Public Sub LockConfigurationMode()
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21, &H8C, &H56, &H78, &H1})
        CheckMode()
    End Sub


    ''' <summary>
    ''' Reads one mode byte. -1 means no reply, &amp;H55 shows the locked run state in green and
    ''' &amp;H56 shows the editable configuration state in pink. Any other value leaves the button
    ''' unchanged.
    ''' </summary>
    Public Sub CheckMode()
        Dim Mode As Integer
        WriteBytesAPI(NCDComponent1, UsingAPI, {&HFE, &H21})
        Mode = ReadByteAPI(NCDComponent1, UsingAPI)
        If Mode = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Exit Sub
        End If
        If Mode = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If
        If Mode = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    ''' <summary>
    ''' Reads one byte at Addr using a three-byte request.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, Addr})
        GetEE = Confirm()
        ' The literal &HFFFFFFFF is the Integer -1, so a failed read comes back as 0.
        If GetEE = &HFFFFFFFF Then GetEE = 0
    End Function

    ''' <summary>
    ''' The mode dialog is given this form's NCDComponent1 so it uses the same connection. After the
    ''' dialog closes, CheckMode updates the button to the resulting mode.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click


        Timer1.Enabled = False
        Dim Device As New frmDeviceMode
        Device.NCDComponent1 = Me.NCDComponent1
        Device.ShowDialog()
        CheckMode()
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Fills the command info labels from the last exchange recorded by the API layer. For one-way
    ''' commands the transmit box shows a fixed notice instead of the bytes sent.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        CMD_Description.Text = Description
        If OneWay = False Then
            If UsingAPI Then
                CMD_Transmit.Text = GetLastTransmitString() & Space(8) & "NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = GetLastTransmitString()
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    ''' <summary>
    ''' Opens the target with the shell's default handler. Any failure is caught and ignored, so the
    ''' form keeps running.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            System.Diagnostics.Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Scratchpad_Memory_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between an expanded height, which reaches GroupBox23's bottom plus the OS offset and
    ''' 40 pixels, and a compact height that ends at btnReadMemory.
    ''' </summary>
    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = GroupBox23.Top + GroupBox23.Height + frmBASE.OSOffset + 40
        Else
            MORE.Text = "MORE"
            Me.Height = btnReadMemory.Top + btnReadMemory.Height + frmBASE.OSOffset
        End If
    End Sub

    ''' <summary>
    ''' Shows the first TX1C.Value of the nine indicators and hides the rest. A value of 3 shows
    ''' indexes 0 to 2 and hides 3 to 8. Every change starts the unsaved-changes timer.
    ''' </summary>
    Private Sub TX1C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX1C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX1C.Value Then
                OutputChannel_1_Closed(Count1).visible = True
            Else
                OutputChannel_1_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Same visibility rule as TX1C, applied to channel 1's open indicators.
    ''' </summary>
    Private Sub TX1O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX1O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX1O.Value Then
                OutputChannel_1_Open(Count1).visible = True
            Else
                OutputChannel_1_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Channel 2 closed indicators, showing the first TX2C.Value of nine.
    ''' </summary>
    Private Sub TX2C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX2C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX2C.Value Then
                OutputChannel_2_Closed(Count1).visible = True
            Else
                OutputChannel_2_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Channel 2 open indicators, showing the first TX2O.Value of nine.
    ''' </summary>
    Private Sub TX2O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX2O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX2O.Value Then
                OutputChannel_2_Open(Count1).visible = True
            Else
                OutputChannel_2_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Channel 3 closed indicators, using the same count-based visibility.
    ''' </summary>
    Private Sub TX3C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX3C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX3C.Value Then
                OutputChannel_3_Closed(Count1).visible = True
            Else
                OutputChannel_3_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Channel 3 open indicators, using the same count-based visibility.
    ''' </summary>
    Private Sub TX3O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX3O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX3O.Value Then
                OutputChannel_3_Open(Count1).visible = True
            Else
                OutputChannel_3_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 4 closed indicators, showing the first TX4C.Value of nine.
    ''' </summary>
    Private Sub TX4C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX4C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX4C.Value Then
                OutputChannel_4_Closed(Count1).visible = True
            Else
                OutputChannel_4_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 4 open indicators, showing the first TX4O.Value of nine.
    ''' </summary>
    Private Sub TX4O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX4O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX4O.Value Then
                OutputChannel_4_Open(Count1).visible = True
            Else
                OutputChannel_4_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 5 closed indicators, showing the first TX5C.Value of nine.
    ''' </summary>
    Private Sub TX5C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX5C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX5C.Value Then
                OutputChannel_5_Closed(Count1).visible = True
            Else
                OutputChannel_5_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 5 open indicators, showing the first TX5O.Value of nine.
    ''' </summary>
    Private Sub TX5O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX5O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX5O.Value Then
                OutputChannel_5_Open(Count1).visible = True
            Else
                OutputChannel_5_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 6 closed indicators, showing the first TX6C.Value of nine.
    ''' </summary>
    Private Sub TX6C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX6C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX6C.Value Then
                OutputChannel_6_Closed(Count1).visible = True
            Else
                OutputChannel_6_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 6 open indicators, showing the first TX6O.Value of nine.
    ''' </summary>
    Private Sub TX6O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX6O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX6O.Value Then
                OutputChannel_6_Open(Count1).visible = True
            Else
                OutputChannel_6_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 7 closed indicators, showing the first TX7C.Value of nine.
    ''' </summary>
    Private Sub TX7C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX7C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX7C.Value Then
                OutputChannel_7_Closed(Count1).visible = True
            Else
                OutputChannel_7_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 7 open indicators, showing the first TX7O.Value of nine.
    ''' </summary>
    Private Sub TX7O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX7O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX7O.Value Then
                OutputChannel_7_Open(Count1).visible = True
            Else
                OutputChannel_7_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 8 closed indicators, showing the first TX8C.Value of nine.
    ''' </summary>
    Private Sub TX8C_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX8C.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX8C.Value Then
                OutputChannel_8_Closed(Count1).visible = True
            Else
                OutputChannel_8_Closed(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' Channel 8 open indicators, showing the first TX8O.Value of nine.
    ''' </summary>
    Private Sub TX8O_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TX8O.ValueChanged
        Dim Count1 As Integer
        For Count1 = 0 To 8
            If Count1 + 1 <= TX8O.Value Then
                OutputChannel_8_Open(Count1).visible = True
            Else
                OutputChannel_8_Open(Count1).visible = False
            End If
        Next
        Changes_Not_Stored_Timer.Enabled = True

    End Sub

    ''' <summary>
    ''' While the form is loading, nothing changes. Otherwise RA sets the interval to 1 and enables
    ''' GroupBox9. The handler runs on both check and uncheck.
    ''' </summary>
    Private Sub RA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RA.CheckedChanged
        If FormLoading Then Exit Sub
        TimeSlotInterval.Value = 1
        GroupBox9.Enabled = True
    End Sub

    ''' <summary>
    ''' RAW sets the interval to 0 and disables GroupBox9, which is the same state ReadMemory sets
    ''' for mode 0.
    ''' </summary>
    Private Sub RAW_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RAW.CheckedChanged
        If FormLoading Then Exit Sub
        TimeSlotInterval.Value = 0
        GroupBox9.Enabled = False
    End Sub

    ''' <summary>
    ''' Behaves like RA, and also starts the unsaved-changes timer.
    ''' </summary>
    Private Sub API_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles API.CheckedChanged
        If FormLoading Then Exit Sub
        TimeSlotInterval.Value = 1
        GroupBox9.Enabled = True
        Changes_Not_Stored_Timer.Enabled = True
    End Sub

    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Both the key fob selection and the multiple-commands value refresh the same dependent
    ''' display through RefreshMultipleCommands.
    ''' </summary>
    Private Sub KeyFobButtons_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KeyFobButtons.SelectedIndexChanged
        RefreshMultipleCommands()
    End Sub

    Private Sub AllowMultipleCommands_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AllowMultipleCommands.ValueChanged
        RefreshMultipleCommands()
    End Sub
End Class
