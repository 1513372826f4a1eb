' Reads and configures an eight-channel A/D input through NCDLib. Each read sends a two-byte
' request with WriteBytesAPI and decodes the reply from ReadBytesAPI or ReadByteAPI into the AD1
' to AD8 controls, either one channel at a time or all eight in one reply, at 8-bit (0 to 255) or
' 10-bit (0 to 1023) resolution. RefreshText turns those control values into count and volt text
' and pumps messages, which is what lets a user uncheck chkLoop to end a read loop. At load the
' per-channel limit controls are gathered into three ArrayLists, ReadMemory fills them from device
' memory, and Timer1 starts polling. StoreSettings writes the limits back in the same three
' blocks, and LimitRules keeps each channel's lower and upper limits consistent once loading has
' finished.
Imports ConfigurationUtility

Public Class frmAD8_Basic_Limits
    ''' <summary>
    ''' Passed to every NCDLib call in this form and handed on to frmDeviceMode; it is not assigned
    ''' anywhere in this class.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Captured from frmBASE.APISupport when the form is created. It is passed with every NCDLib
    ''' call, adds " (API Mode)" to the caption at load, and changes the description CMD_Data shows.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Index 0 to 7 holds the controls for channels 1 to 8, filled by BuildArrays. ArrayList
    ''' returns Object, so members such as SelectedIndex and Value are reached late-bound.
    ''' </summary>
    Dim LimitType As New ArrayList
    Dim LowerLimit As New ArrayList
    Dim UpperLimit As New ArrayList
    ''' <summary>
    ''' Stays True until frmAD8_Load finishes, so LimitRules ignores the value changes that
    ''' ReadMemory causes while it fills the controls.
    ''' </summary>
    Dim FormLoading As Boolean = True
    '************************************************************************************************
    ' Control Events
    '************************************************************************************************

    ' This procedure is used to read the next analog input and dispaly it
    ' on the screen.
    Private Sub btnReadOneInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadOneInput.Click
        ' Only the two read buttons are disabled; chkLoop stays usable so the loop below can be
        ' ended.
        DisableInterface()
        ' Each pass sends eight single-channel requests and reads one reply byte after each. Do
        ' ... Loop Until always makes at least one pass, and the DoEvents inside RefreshText is
        ' what lets a click on chkLoop be seen between passes.
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H96})
                AD1.Value = GetByte()
                ' After each exchange CMD_Data shows the bytes sent and received for that one
                ' channel.
                CMD_Data("Read 8-Bit Channel 1:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H97})
                AD2.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 2:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H98})
                AD3.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 3:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H99})
                AD4.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 4:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9A})
                AD5.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 5:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9B})
                AD6.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 6:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9C})
                AD7.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 7:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9D})
                AD8.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 8:", "", False)
                ' The display is redrawn once per pass, after all eight channels have been read.
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            ' 10-bit mode uses a second set of eight requests. Each is answered by two bytes,
            ' which GetWord joins high byte first.
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9E})
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9F})
                AD2.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 2:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA0})
                AD3.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 3:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA1})
                AD4.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 4:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA2})
                AD5.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 5:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA3})
                AD6.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 6:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA4})
                AD7.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 7:", "", False)
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA5})
                AD8.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 8:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        ' Runs once the loop ends, whichever resolution was used.
        EnableInterface()
    End Sub
    'Display data over the form
    Sub RefreshText()
        ' Divider is the full-scale count of the selected resolution, so count × 5 / Divider gives
        ' volts on a 5 V scale.
        Dim Divider As Integer
        Dim I As Integer
        For I = 0 To 7
            ' A channel whose limit type index is 0 hides its upper limit box. Any other index,
            ' including -1 for no selection, shows it.
            If LimitType(I).selectedindex = 0 Then
                UpperLimit(I).visible = False
            Else
                UpperLimit(I).visible = True
            End If
        Next

        If BIT8.Checked Then Divider = 255
        If BIT10.Checked Then Divider = 1023

        ' Str puts a leading space before a non-negative number, and Mid keeps the first 7
        ' characters of the volt string. For example, 512 in 10-bit mode gives 512 × 5 / 1023 =
        ' 2.50244…, shown as " 512  2.5024V"; 128 in 8-bit mode gives " 128  2.5098V".
        ADT1.Text = Str(AD1.Value) & " " & Mid(Str(AD1.Value * (5 / Divider)), 1, 7) & "V"
        ADT2.Text = Str(AD2.Value) & " " & Mid(Str(AD2.Value * (5 / Divider)), 1, 7) & "V"
        ADT3.Text = Str(AD3.Value) & " " & Mid(Str(AD3.Value * (5 / Divider)), 1, 7) & "V"
        ADT4.Text = Str(AD4.Value) & " " & Mid(Str(AD4.Value * (5 / Divider)), 1, 7) & "V"

        ADT5.Text = Str(AD5.Value) & " " & Mid(Str(AD5.Value * (5 / Divider)), 1, 7) & "V"
        ADT6.Text = Str(AD6.Value) & " " & Mid(Str(AD6.Value * (5 / Divider)), 1, 7) & "V"
        ADT7.Text = Str(AD7.Value) & " " & Mid(Str(AD7.Value * (5 / Divider)), 1, 7) & "V"
        ADT8.Text = Str(AD8.Value) & " " & Mid(Str(AD8.Value * (5 / Divider)), 1, 7) & "V"

        ' Refresh repaints at once, and DoEvents processes pending clicks and timer ticks. The
        ' read loops rely on this to notice chkLoop being unchecked.
        Refresh()
        Application.DoEvents()
    End Sub
    ' This procedure is used to read the 8 analog inputs and dispaly it
    ' on the screen.
    Private Sub btnRead8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead8.Click
        ' TB receives the 8-byte reply to the 8-bit request, and TW the 16-byte reply to the
        ' 10-bit request.
        Dim TB() As Byte
        Dim TW() As Byte
        DisableInterface()
        If BIT8.Checked Then
            ' Bar maxima are set here as well as in the BIT8 and BIT10 handlers, so a full-scale
            ' reading fits whichever resolution is active.
            AD1.Maximum = 255
            AD2.Maximum = 255
            AD3.Maximum = 255
            AD4.Maximum = 255
            AD5.Maximum = 255
            AD6.Maximum = 255
            AD7.Maximum = 255
            AD8.Maximum = 255
            Do
                ' One request returns all eight channels as eight consecutive bytes, channel 1
                ' first.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA6})
                TB = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
                CMD_Data("Read 8-Bit 8-Channels at a Time:", "", False)
                ' When no reply arrives, the bars keep their previous values but the text is still
                ' redrawn.
                If TB Is Nothing = False Then
                    AD1.Value = CInt(TB(0))
                    AD2.Value = CInt(TB(1))
                    AD3.Value = CInt(TB(2))
                    AD4.Value = CInt(TB(3))
                    AD5.Value = CInt(TB(4))
                    AD6.Value = CInt(TB(5))
                    AD7.Value = CInt(TB(6))
                    AD8.Value = CInt(TB(7))
                End If
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            AD1.Maximum = 1023
            AD2.Maximum = 1023
            AD3.Maximum = 1023
            AD4.Maximum = 1023
            AD5.Maximum = 1023
            AD6.Maximum = 1023
            AD7.Maximum = 1023
            AD8.Maximum = 1023
            Do
                ' The 10-bit reply holds two bytes per channel and is passed whole to ShowWords.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA7})
                TW = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
                CMD_Data("Read 10-Bit 8-Channels at a Time:", "", False)
                If TW Is Nothing = False Then ShowWords(TW)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    ' Read the value of a single A/D input in byte (256) mode
    Function GetByte()
        ' The function has no declared type, so it returns Object; callers assign it straight to a
        ' control's Value.
        GetByte = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If GetByte < 0 Then GetByte = 0     'Response returned -1 Meaning Error.
    End Function

    ' Read the value of a single A/D input in word (1024) mode
    Function GetWord()
        Dim RW() As Byte
        Dim Val1, Val2 As Integer

        ' Reads the two reply bytes that follow the caller's single-channel request. Like GetByte,
        ' the result is an untyped Object.
        RW = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)
        GetWord = 0
        ' Without a reply the result stays 0. For example, bytes 3 and 255 give 3 × 256 + 255 =
        ' 1023, the 10-bit maximum.
        If RW Is Nothing = False Then
            Val2 = CInt(RW(0))  ' most significant byte
            Val1 = CInt(RW(1))  ' least significant byte
            GetWord = (Val2 * 256) + Val1 ' combine values for 10-bit value
        End If
        If GetWord < 0 Then GetWord = 0     'Response returned -1 Meaning Error.
    End Function

    ' Read the A/D converter in the 256 mode (1 byte 8-bits)
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H96})
                AD1.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 1:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9E})
                AD1.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 1:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H97})
                AD2.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 2:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9F})
                AD2.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 2:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H98})
                AD3.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 3:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA0})
                AD3.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 3:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H99})
                AD4.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 4:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA1})
                AD4.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 4:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9A})
                AD5.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 5:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA2})
                AD5.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 5:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9B})
                AD6.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 6:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA3})
                AD6.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 6:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9C})
                AD7.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 7:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA4})
                AD7.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 7:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisableInterface()
        If BIT8.Checked Then
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H9D})
                AD8.Value = GetByte()
                CMD_Data("Read 8-Bit Channel 8:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        Else
            Do
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA5})
                AD8.Value = GetWord()
                CMD_Data("Read 10-Bit Channel 8:", "", False)
                RefreshText()
            Loop Until chkLoop.Checked = False
        End If
        EnableInterface()
    End Sub

    Private Sub BIT10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT10.CheckedChanged
        ' Gives every bar the 10-bit maximum of 1023 so full-scale 10-bit counts fit.
        AD1.Maximum = 1023
        AD2.Maximum = 1023
        AD3.Maximum = 1023
        AD4.Maximum = 1023
        AD5.Maximum = 1023
        AD6.Maximum = 1023
        AD7.Maximum = 1023
        AD8.Maximum = 1023
    End Sub

    Private Sub BIT8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BIT8.CheckedChanged
        ' Gives every bar the 8-bit maximum of 255.
        AD1.Maximum = 255
        AD2.Maximum = 255
        AD3.Maximum = 255
        AD4.Maximum = 255
        AD5.Maximum = 255
        AD6.Maximum = 255
        AD7.Maximum = 255
        AD8.Maximum = 255
    End Sub

    Private Sub chkLoop_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
        ' The resolution buttons are locked while looping because a running loop picks its
        ' requests from BIT8 once at the start, while RefreshText reads the buttons on every pass
        ' to choose Divider. Unchecking unlocks them and re-enables the read buttons.
        If chkLoop.Checked Then
            BIT8.Enabled = False
            BIT10.Enabled = False
        Else
            BIT8.Enabled = True
            BIT10.Enabled = True
            EnableInterface()
        End If
    End Sub

    'Disable all buttons except stop during A/D loop
    Sub DisableInterface()
        ' Covers only the two read buttons; the resolution buttons are handled by
        ' chkLoop_CheckedChanged.
        btnReadOneInput.Enabled = False
        btnRead8.Enabled = False
    End Sub
    Sub EnableInterface()
        btnReadOneInput.Enabled = True
        btnRead8.Enabled = True
    End Sub

    'Convert Word 2 14-bit Values to  Single word
    Function ConvertWord(ByVal MSB, ByVal LSB)
        ' With untyped parameters the arithmetic is late-bound. For example, MSB 2 and LSB 16 give
        ' 2 × 256 + 16 = 528.
        ConvertWord = (MSB * 256) + LSB
    End Function

    ' Shows a 16-byte all-channel 10-bit reply, two bytes per channel in channel order.
    Sub ShowWords(ByVal Reply() As Byte)
        ' Reply must hold at least 16 bytes. Each pair is high byte then low byte, so Reply(2) and
        ' Reply(3) belong to channel 2.
        AD1.Value = CInt(ConvertWord(Reply(0), Reply(1)))
        AD2.Value = CInt(ConvertWord(Reply(2), Reply(3)))
        AD3.Value = CInt(ConvertWord(Reply(4), Reply(5)))
        AD4.Value = CInt(ConvertWord(Reply(6), Reply(7)))
        AD5.Value = CInt(ConvertWord(Reply(8), Reply(9)))
        AD6.Value = CInt(ConvertWord(Reply(10), Reply(11)))
        AD7.Value = CInt(ConvertWord(Reply(12), Reply(13)))
        AD8.Value = CInt(ConvertWord(Reply(14), Reply(15)))
    End Sub

#Region "  Form Load and Initialization Controls"
    Private Sub frmAD8_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Order matters here. BuildArrays must fill the ArrayLists before ReadMemory indexes them,
        ' and FormLoading is cleared last so LimitRules only starts enforcing after the stored
        ' limits are shown.
        If UsingAPI Then Me.Text = Me.Text & " (API Mode)"
        BuildArrays()
        ReadMemory()
        Timer1.Enabled = True
        FormLoading = False
    End Sub


    Sub CheckMode()
        Dim Mode As Integer
        ' The reply byte selects the button's look. A -1 reply shows the communication error, &H55
        ' the run-mode label and &H56 the configuration-mode label; any other value leaves the
        ' button as it was.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21})
        Mode = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Mode = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        ElseIf Mode = &H55 Then
            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        ElseIf Mode = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub


    Sub WriteMemory()
        ' Array has 13 elements, but only indexes 0 to 7 are sent, and they are reused for all
        ' three blocks.
        Dim Array(12) As Byte, I, Temp As Integer
        For I = 0 To 7
            ' A channel with no limit type selected (-1), as ReadMemory leaves one whose stored
            ' type is 2 or more, is stored as 0, a single limit.
            If LimitType(I).SelectedIndex >= 0 Then Array(I) = CByte(LimitType(I).SelectedIndex)
        Next
        ' Three writes follow, for the limit types, the lower limits and the upper limits. They
        ' use the same &HC0, &HC8 and &HD0 values that ReadMemory reads from, and each carries
        ' eight bytes, one per channel in order.
        Temp = &HC0
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, CByte(Temp), Array(0), Array(1), Array(2), Array(3), Array(4), Array(5), Array(6), Array(7)})
        For I = 0 To 7
            ' Each control's Value is converted to Byte on assignment, so it must lie within 0 to
            ' 255 or the conversion fails.
            Array(I) = LowerLimit(I).value
        Next
        Temp = &HC8
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, CByte(Temp), Array(0), Array(1), Array(2), Array(3), Array(4), Array(5), Array(6), Array(7)})
        For I = 0 To 7
            Array(I) = UpperLimit(I).value
        Next
        Temp = &HD0
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H36, CByte(Temp), Array(0), Array(1), Array(2), Array(3), Array(4), Array(5), Array(6), Array(7)})
    End Sub
    Sub BuildArrays()
        ' The order of Add sets the index in all three lists: element 0 is channel 1 through
        ' element 7 for channel 8. Every other method relies on that match.
        LimitType.Add(LimitType1)
        LimitType.Add(LimitType2)
        LimitType.Add(LimitType3)
        LimitType.Add(LimitType4)
        LimitType.Add(LimitType5)
        LimitType.Add(LimitType6)
        LimitType.Add(LimitType7)
        LimitType.Add(LimitType8)

        LowerLimit.Add(LL1)
        LowerLimit.Add(LL2)
        LowerLimit.Add(LL3)
        LowerLimit.Add(LL4)
        LowerLimit.Add(LL5)
        LowerLimit.Add(LL6)
        LowerLimit.Add(LL7)
        LowerLimit.Add(LL8)

        UpperLimit.Add(UL1)
        UpperLimit.Add(UL2)
        UpperLimit.Add(UL3)
        UpperLimit.Add(UL4)
        UpperLimit.Add(UL5)
        UpperLimit.Add(UL6)
        UpperLimit.Add(UL7)
        UpperLimit.Add(UL8)
    End Sub

    Sub ReadMemory()
        Dim Array(12) As Byte, I, Temp As Integer
        Temp = &HC0
        ' Each block is requested with &H35 and its Temp value, and the reply is read as 8 bytes.
        ' A Nothing reply leaves that block's controls unchanged.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, CByte(Temp), 7})
        Array = nCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        If Array Is Nothing = False Then
            For I = 0 To 7
                If Array(I) < 2 Then LimitType(I).SelectedIndex = Array(I)
            Next
        End If

        Temp = &HC8
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, CByte(Temp), 7})
        Array = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        If Array Is Nothing = False Then
            For I = 0 To 7
                LowerLimit(I).text = Array(I)
            Next
        End If

        Temp = &HD0
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H35, CByte(Temp), 7})
        Array = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        If Array Is Nothing = False Then
            For I = 0 To 7
                UpperLimit(I).text = Array(I)
            Next
        End If
    End Sub

#End Region

    Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)
        ' Every call in this form passes an empty Component and OneWay False. So the transmit box
        ' always shows the last transmitted bytes, and the method box is cleared.
        If UsingAPI = False Then CMD_Description.Text = Description Else CMD_Description.Text = Description & "  Data Shown in API Format"
        If OneWay = False Then CMD_Transmit.Text = NCDLib.GetLastTransmitString Else CMD_Transmit.Text = "No Bytes Received from This Command"
        CMD_Receive.Text = NCDLib.GetLastReceivingString
        CMD_Method.Text = Component
    End Sub

    Sub LinkTo(ByVal Address As String)
        Try
            ' Any failure to open the target, such as no registered handler, is caught and
            ' ignored.
            System.Diagnostics.Process.Start(Address)
        Catch ex As System.Exception
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.vendor-docs.example/QSG/AD8_Quick_Start_Guide.pdf")

    End Sub

    Private Sub MORE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MORE.Click
        ' MORE.Text is the only record of the expanded state. Expanding sizes the form to the
        ' bottom of GroupBox23 plus 20, and collapsing sizes it to the bottom of Res; both add
        ' frmBASE.OSOffset.
        If MORE.Text = "MORE" Then
            MORE.Text = "LESS"
            Me.Height = (GroupBox23.Top + GroupBox23.Height) + frmBASE.OSOffset + 20
        Else
            MORE.Text = "MORE"
            Me.Height = Res.Top + Res.Height + frmBASE.OSOffset
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Hiding the form stops further ticks, but the current tick still sends its request.
        If Me.Visible = False Then Timer1.Enabled = False
        Dim Bytes() As Byte
        ' Polling uses the all-channel request that matches the selected resolution.
        If BIT10.Checked Then
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA7})
            Bytes = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 16)
            If Bytes Is Nothing = False Then ShowWords(Bytes)
            RefreshText()
            Exit Sub
        End If
        ' 8-bit mode takes this path: one request and eight reply bytes, one per channel.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA6})
        Bytes = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        If Bytes Is Nothing = False Then
            AD1.Value = CInt(Bytes(0))
            AD2.Value = CInt(Bytes(1))
            AD3.Value = CInt(Bytes(2))
            AD4.Value = CInt(Bytes(3))
            AD5.Value = CInt(Bytes(4))
            AD6.Value = CInt(Bytes(5))
            AD7.Value = CInt(Bytes(6))
            AD8.Value = CInt(Bytes(7))
        End If
        RefreshText()
    End Sub


    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        ' The mode dialog shares this form's NCDComponent1, and the mode button is refreshed from
        ' the device after the dialog closes.
        Dim FrmConfig As New frmDeviceMode
        FrmConfig.NCDComponent1 = NCDComponent1
        FrmConfig.ShowDialog()
        CheckMode()
    End Sub

    Sub LockConfigurationMode()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H56, &H78, &H1})
        ' Redraws the mode button from the reply to a fresh status request.
        CheckMode()
    End Sub

    Private Sub StoreSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreSettings.Click
        ' The mode command and status refresh run before WriteMemory, so the limit bytes are sent
        ' only after them. CheckMode therefore runs twice, once inside LockConfigurationMode and
        ' once here.
        LockConfigurationMode()
        CheckMode()
        WriteMemory()
    End Sub


    ''' <summary>
    ''' All eight limit-type lists share this handler, as do all eight lower and all eight upper
    ''' limit controls below. Each change re-checks every channel.
    ''' </summary>
    Private Sub LimitType1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LimitType1.SelectedIndexChanged, LimitType2.SelectedIndexChanged, LimitType3.SelectedIndexChanged, LimitType4.SelectedIndexChanged, LimitType5.SelectedIndexChanged, LimitType6.SelectedIndexChanged, LimitType7.SelectedIndexChanged, LimitType8.SelectedIndexChanged
        LimitRules()
    End Sub

    Private Sub LL1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LL1.ValueChanged, LL2.ValueChanged, LL3.ValueChanged, LL4.ValueChanged, LL5.ValueChanged, LL6.ValueChanged, LL7.ValueChanged, LL8.ValueChanged
        LimitRules()
    End Sub

    Private Sub UL1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles UL1.ValueChanged, UL2.ValueChanged, UL3.ValueChanged, UL4.ValueChanged, UL5.ValueChanged, UL6.ValueChanged, UL7.ValueChanged, UL8.ValueChanged
        LimitRules()
    End Sub

    Sub LimitRules()
        ' Skipped while loading, so the values from ReadMemory are not adjusted before all three
        ' blocks are in.
        If FormLoading Then Exit Sub
        Dim Temp As Integer
        For Temp = 0 To 7
            ' Type index 1 needs a lower limit below the upper one. Lowering the lower maximum to
            ' 254 and raising the upper minimum to 1 leaves room for a gap of one. For example,
            ' lower 200 with upper 150 sets the lower to 149, after which the upper test no longer
            ' fires. Setting Value raises ValueChanged, so LimitRules runs again nested, and the
            ' pair then passes both tests.
            If LimitType(temp).SelectedIndex = 1 Then
                LowerLimit(temp).Maximum = 254
                UpperLimit(temp).Minimum = 1
                If LowerLimit(temp).Value >= UpperLimit(temp).Value Then LowerLimit(temp).Value = UpperLimit(temp).Value - 1
                If UpperLimit(temp).Value <= LowerLimit(temp).Value Then UpperLimit(temp).Value = LowerLimit(temp).Value + 1
            Else
                ' Other types restore the lower maximum to 255; an upper minimum of 1 set earlier
                ' is left in place.
                LowerLimit(temp).Maximum = 255
            End If
        Next
    End Sub


End Class
