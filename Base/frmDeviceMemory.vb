' Reads and writes eight scratchpad memory bytes on a controller through NCDLib, showing each in a
' text box as decimal or hex. On load the form validates the boxes, reads all eight locations with
' command 254,51,n and asks for the device mode with 254,33. Every text change re-runs validation,
' which colors each box and enables storing only when all eight hold 0–255. Storing checks the
' mode and bit 1 of configuration byte 0, then writes each location with 254,52,n,value and reads
' one reply byte. After each exchange, CMD_Data copies the last sent and received bytes into
' diagnostic labels.
Imports NCD
Imports ConfigurationUtility

Public Class frmDeviceMemory

    ''' <summary>
    ''' Connection passed to every NCDLib call. Load uses it at once, so it needs to be set before
    ''' the form is shown.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Read from frmBASE.APISupport when the form is constructed. It is passed to every NCDLib call
    ''' and also marks the window title.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    ''' <summary>
    ''' Validation runs first, filling blank boxes with "0" and setting the store button. ReadMemory
    ''' then overwrites the boxes with device values, and each assignment revalidates through
    ''' TextChanged. CheckMode then colors the mode button.
    ''' </summary>
    Private Sub frmDeviceMemory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        If UsingAPI Then
            Me.Text = Me.Text & " (API Mode)"
        End If

        ValidateMemoryCheck()
        ReadMemory()

        CheckMode()

        ' Checking rdHex fires rdHex_CheckedChanged, which rewrites the values just read as
        ' two-digit hex.
        If frmBASE.MirW Then
            Me.Text = "Set Destination Address"
            rdHex.Checked = True
            Label1.Text = "Enter the Serial Number of the Destination Relay Controller as Printed on the Bottom of the Communication Module"

        End If
    End Sub

    ''' <summary>
    ''' Chooses the validator from the radio buttons, so the same box text is judged as decimal or
    ''' hex depending on the current mode.
    ''' </summary>
    Public Sub ValidateMemoryCheck()

        If rdDecimal.Checked Then
            ValidateDecMemoryCheck()
            Return
        End If
        ValidateHexMemoryCheck()

    End Sub

    ''' <summary>
    ''' Returns True only for a decimal integer from 0 to 255, coloring the box green or pink as a
    ''' side effect. For example, "255" passes, while "256" and "-1" fail the range test and "abc"
    ''' throws and fails.
    ''' </summary>
    Public Function ValidDecValue(ByRef mem As TextBox) As Boolean

        Dim goodstr As Boolean = True

        If mem.Text = vbNullString Then
            PubMem1.Text = "0"
        End If

        Try

            Dim temp As Integer
            temp = Integer.Parse(mem.Text)

            If temp >= 0 And temp <= 255 Then
                mem.BackColor = Color.LightGreen
            Else
                mem.BackColor = Color.HotPink
                goodstr = False
            End If
        Catch ex As Exception
            mem.BackColor = Color.HotPink
            goodstr = False
        End Try

        Return goodstr
    End Function

    ''' <summary>
    ''' Blank boxes become "0" before parsing. Each replacement fires TextChanged and a nested
    ''' validation pass, which ends because the box is no longer empty.
    ''' </summary>
    Public Sub ValidateDecMemoryCheck()
        Dim goodstr As Boolean = True

        If PubMem1.Text = vbNullString Then
            PubMem1.Text = "0"
        End If
        If PubMem2.Text = vbNullString Then
            PubMem2.Text = "0"
        End If
        If PubMem3.Text = vbNullString Then
            PubMem3.Text = "0"
        End If
        If PubMem4.Text = vbNullString Then
            PubMem4.Text = "0"
        End If
        If PubMem5.Text = vbNullString Then
            PubMem5.Text = "0"
        End If
        If PubMem6.Text = vbNullString Then
            PubMem6.Text = "0"
        End If
        If PubMem7.Text = vbNullString Then
            PubMem7.Text = "0"
        End If
        If PubMem8.Text = vbNullString Then
            PubMem8.Text = "0"
        End If
        ' And, not AndAlso, is used so every box is parsed and colored even after an earlier box
        ' has failed.
        goodstr = goodstr And ValidDecValue(PubMem1)
        goodstr = goodstr And ValidDecValue(PubMem2)
        goodstr = goodstr And ValidDecValue(PubMem3)
        goodstr = goodstr And ValidDecValue(PubMem4)
        goodstr = goodstr And ValidDecValue(PubMem5)
        goodstr = goodstr And ValidDecValue(PubMem6)
        goodstr = goodstr And ValidDecValue(PubMem7)
        goodstr = goodstr And ValidDecValue(PubMem8)

        ' The store button is the only gate on writing, so btnStoreMemory_Click relies on this
        ' having accepted all eight boxes.
        If goodstr Then
            btnStoreMemory.Enabled = True
        Else
            btnStoreMemory.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same as ValidDecValue but parses hex digits without any prefix. "FF" gives 255 and passes,
    ''' "100" gives 256 and fails, and "FFFFFFFF" parses to -1 and fails the lower bound.
    ''' </summary>
    Public Function ValidHexValue(ByRef mem As TextBox) As Boolean

        Dim goodstr As Boolean = True

        If mem.Text = vbNullString Then
            PubMem1.Text = "0"
        End If

        Try

            Dim temp As Integer
            temp = Integer.Parse(mem.Text, Globalization.NumberStyles.HexNumber)

            If temp >= 0 And temp <= 255 Then
                mem.BackColor = Color.LightGreen
            Else
                mem.BackColor = Color.HotPink
                goodstr = False
            End If
        Catch ex As Exception
            mem.BackColor = Color.HotPink
            goodstr = False
        End Try

        Return goodstr
    End Function

    ''' <summary>
    ''' Hex counterpart of ValidateDecMemoryCheck: it fills blanks, checks all eight boxes and
    ''' enables storing only if every one passes.
    ''' </summary>
    Public Sub ValidateHexMemoryCheck()
        Dim goodstr As Boolean = True

        If PubMem1.Text = vbNullString Then
            PubMem1.Text = "0"
        End If
        If PubMem2.Text = vbNullString Then
            PubMem2.Text = "0"
        End If
        If PubMem3.Text = vbNullString Then
            PubMem3.Text = "0"
        End If
        If PubMem4.Text = vbNullString Then
            PubMem4.Text = "0"
        End If
        If PubMem5.Text = vbNullString Then
            PubMem5.Text = "0"
        End If
        If PubMem6.Text = vbNullString Then
            PubMem6.Text = "0"
        End If
        If PubMem7.Text = vbNullString Then
            PubMem7.Text = "0"
        End If
        If PubMem8.Text = vbNullString Then
            PubMem8.Text = "0"
        End If
        goodstr = goodstr And ValidHexValue(PubMem1)
        goodstr = goodstr And ValidHexValue(PubMem2)
        goodstr = goodstr And ValidHexValue(PubMem3)
        goodstr = goodstr And ValidHexValue(PubMem4)
        goodstr = goodstr And ValidHexValue(PubMem5)
        goodstr = goodstr And ValidHexValue(PubMem6)
        goodstr = goodstr And ValidHexValue(PubMem7)
        goodstr = goodstr And ValidHexValue(PubMem8)

        If goodstr Then
            btnStoreMemory.Enabled = True
        Else
            btnStoreMemory.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Any single box change revalidates all eight, so the store button always reflects the whole
    ''' set.
    ''' </summary>
    Private Sub PubMem1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem1.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem2.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem3.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem4.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem5.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem6.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem7.TextChanged
        ValidateMemoryCheck()
    End Sub

    Private Sub PubMem8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PubMem8.TextChanged
        ValidateMemoryCheck()
    End Sub

    ''' <summary>
    ''' Re-reads all eight locations, replacing whatever is typed in the boxes.
    ''' </summary>
    Public Sub btnReadMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadMemory.Click
        ReadMemory()
    End Sub

    ''' <summary>
    ''' Writes locations 1 to 8 in order, parsing each box in the current display mode.
    ''' </summary>
    Private Sub btnStoreMemory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStoreMemory.Click

        Dim bval As Integer
        Dim Param As Integer

        ' The mode button's color is refreshed here because the write-protect test below reads
        ' that color.
        CheckMode()
        ' Bit 1 of configuration byte 0 enables write protection, which applies only when
        ' CheckMode found run mode. For example, a byte of 0x03 gives 0x03 And 0x02 = 0x02, so the
        ' write is refused if the button is lime.
        If (GetEE(0) And &H2) = &H2 Then
            If btnChangeMode.BackColor = Color.Lime Then
                MsgBox("Scratchpad Memory is Write Protected in Run Mode, Change Modes or Change the first Device Configuration Setting.")
                Return
            End If

        End If


        If rdDecimal.Checked Then

            For i = 1 To 8
                If i = 1 Then

                    ' Int converts the validated decimal text to a whole number. Validation has
                    ' already limited it to 0–255.
                    Param = CInt(Int(PubMem1.Text))
                End If

                If i = 2 Then
                    Param = CInt(Int(PubMem2.Text))
                End If


                If i = 3 Then
                    Param = CInt(Int(PubMem3.Text))
                End If


                If i = 4 Then
                    Param = CInt(Int(PubMem4.Text))
                End If


                If i = 5 Then
                    Param = CInt(Int(PubMem5.Text))
                End If


                If i = 6 Then
                    Param = CInt(Int(PubMem6.Text))
                End If


                If i = 7 Then
                    Param = CInt(Int(PubMem7.Text))
                End If


                If i = 8 Then
                    Param = CInt(Int(PubMem8.Text))
                End If

                ' Sends 254, 52, location, value. Location numbers run from 1 to 8, matching the
                ' read command.
                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 52, i, Param)

                ' Reads the single byte the device returns after each write. Its value is not used
                ' here.
                bval = Confirm()

                CMD_Data("Write Scratchpad Memory " & i.ToString & "  :", "", False)
            Next
        Else
            ' Hex branch: box text "FF" is sent as 255.
            For i = 1 To 8
                If i = 1 Then
                    Param = Integer.Parse(PubMem1.Text, Globalization.NumberStyles.HexNumber)
                End If

                If i = 2 Then
                    Param = Integer.Parse(PubMem2.Text, Globalization.NumberStyles.HexNumber)
                End If


                If i = 3 Then
                    Param = Integer.Parse(PubMem3.Text, Globalization.NumberStyles.HexNumber)
                End If


                If i = 4 Then
                    Param = Integer.Parse(PubMem4.Text, Globalization.NumberStyles.HexNumber)
                End If


                If i = 5 Then
                    Param = Integer.Parse(PubMem5.Text, Globalization.NumberStyles.HexNumber)
                End If


                If i = 6 Then
                    Param = Integer.Parse(PubMem6.Text, Globalization.NumberStyles.HexNumber)
                End If


                If i = 7 Then
                    Param = Integer.Parse(PubMem7.Text, Globalization.NumberStyles.HexNumber)
                End If


                If i = 8 Then
                    Param = Integer.Parse(PubMem8.Text, Globalization.NumberStyles.HexNumber)
                End If

                NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 52, i, Param)

                bval = Confirm()

                CMD_Data("Write Scratchpad Memory " & i.ToString & "  :", "", False)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Reads one reply byte and then pumps the message queue so the form can repaint between device
    ''' exchanges. The return type is undeclared, so callers receive an Object.
    ''' </summary>
    Public Function Confirm()
        Confirm = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
    End Function

    ''' <summary>
    ''' Each pass sends 254, 51, location and shows the reply. Decimal shows 10 as "10", while hex
    ''' uses "X" without padding and shows "A", unlike the "0A" from ConvertToHex. Each assignment
    ''' fires TextChanged and revalidates the boxes.
    ''' </summary>
    Public Sub ReadMemory()
        Dim bval As Integer

        For i = 1 To 8
            NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 51, i)

            bval = Confirm()

            If rdDecimal.Checked Then
                If i = 1 Then
                    PubMem1.Text = bval.ToString
                End If
                If i = 2 Then
                    PubMem2.Text = bval.ToString
                End If
                If i = 3 Then
                    PubMem3.Text = bval.ToString
                End If
                If i = 4 Then
                    PubMem4.Text = bval.ToString
                End If
                If i = 5 Then
                    PubMem5.Text = bval.ToString
                End If
                If i = 6 Then
                    PubMem6.Text = bval.ToString
                End If
                If i = 7 Then
                    PubMem7.Text = bval.ToString
                End If
                If i = 8 Then
                    PubMem8.Text = bval.ToString
                End If
            Else
                If i = 1 Then
                    PubMem1.Text = bval.ToString("X")
                End If
                If i = 2 Then
                    PubMem2.Text = bval.ToString("X")
                End If
                If i = 3 Then
                    PubMem3.Text = bval.ToString("X")
                End If
                If i = 4 Then
                    PubMem4.Text = bval.ToString("X")
                End If
                If i = 5 Then
                    PubMem5.Text = bval.ToString("X")
                End If
                If i = 6 Then
                    PubMem6.Text = bval.ToString("X")
                End If
                If i = 7 Then
                    PubMem7.Text = bval.ToString("X")
                End If
                If i = 8 Then
                    PubMem8.Text = bval.ToString("X")
                End If

            End If
            CMD_Data("Read Scratchpad Memory " & i.ToString & "  :", "", False)
        Next

    End Sub

    Private Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim fcm As New frmDeviceMode
        fcm.NCDComponent1 = NCDComponent1
        fcm.ShowDialog()
        CheckMode()

    End Sub

    ''' <summary>
    ''' Sends 254, 33 and reads one byte that reports the mode. The store routine later reads the
    ''' button color this sets.
    ''' </summary>
    Public Sub CheckMode()
        Dim bval As Integer

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 33)

        bval = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' -1 means no reply. The button keeps its previous color and text.
        If bval = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            Return
        End If

        ' 0x55 marks run mode, and the lime color is what btnStoreMemory_Click tests. 0x56 marks
        ' configuration mode, and any other value leaves the button unchanged.
        If bval = &H55 Then

            btnChangeMode.BackColor = Color.Lime
            btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
        End If

        If bval = &H56 Then
            btnChangeMode.BackColor = Color.LightPink
            btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
        End If
    End Sub

    ''' <summary>
    ''' Sends 254, 53, Addr and reads one configuration byte. A missing reply (-1) becomes 0, so no
    ''' protection bits appear set.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, 254, 53, Addr)
        GetEE = Confirm()
        If GetEE = -1 Then
            GetEE = 0
        End If
    End Function

    ''' <summary>
    ''' Opens the mode dialog modally on the same connection and re-reads the mode once it closes,
    ''' so the button reflects any change made there.
    ''' </summary>
    Private Sub btnChangeMode_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeMode.Click
        Dim fcm As New frmDeviceMode
        fcm.NCDComponent1 = NCDComponent1
        fcm.ShowDialog()
        CheckMode()
    End Sub

    ''' <summary>
    ''' Fills the diagnostic labels from NCDLib's record of the last exchange. Description names the
    ''' step, and Component goes to CMD_Method unchanged.
    ''' </summary>
    Public Sub CMD_Data(ByVal Description As String, ByVal Component As String, ByVal OneWay As Boolean)

        CMD_Description.Text = Description
        ' When OneWay is True, the transmit label shows fixed text in place of the sent bytes.
        If OneWay = False Then
            If UsingAPI Then
                CMD_Transmit.Text = NCDLib.GetLastTransmitString & "        NOTE: API Mode is ON, Communication Data are Shown in API Format"
            Else
                CMD_Transmit.Text = NCDLib.GetLastTransmitString()
            End If
        Else
            CMD_Transmit.Text = "No Bytes Received from This Command"
        End If
        CMD_Receive.Text = NCDLib.GetLastReceivingString()
        CMD_Method.Text = Component
    End Sub

    'Link to function
    Public Sub LinkTo(ByVal Address As String)
        ' Process.Start hands the address to the shell. Any failure is swallowed, so nothing is
        ' reported to the user.
        Try
            Process.Start(Address)
            Return
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked_1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
    LinkTo("http://assets.vendor.example/QSG/Scratchpad_Memory_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Toggles between a tall layout that reaches the bottom of GroupBox23 plus 40 pixels and a
    ''' short one ending at btnReadMemory. Both heights add frmBASE.OSOffset.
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
    ''' Rewrites hex text as decimal, for example "FF" to "255". Text that does not parse is left
    ''' unchanged.
    ''' </summary>
    Private Sub ConverToDec(ByRef txt As TextBox)
        Try
            Dim x As Integer = Integer.Parse(txt.Text, Globalization.NumberStyles.HexNumber)
            txt.Text = x.ToString
            Return
        Catch ex As Exception

        End Try
        Return
    End Sub

    ''' <summary>
    ''' Rewrites decimal text as two-digit hex, for example "10" to "0A" and "255" to "FF". Text
    ''' that does not parse is left unchanged.
    ''' </summary>
    Private Sub ConvertToHex(ByRef txt As TextBox)
        Try
            Dim x As Integer = Integer.Parse(txt.Text)
            txt.Text = x.ToString("X2")
            Return
        Catch ex As Exception

        End Try
        Return
    End Sub

    ''' <summary>
    ''' Acts only for the button that became checked. Each rewritten box fires TextChanged, so
    ''' validation runs again during the conversion.
    ''' </summary>
    Private Sub rdDecimal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdDecimal.CheckedChanged
        If rdDecimal.Checked Then
            ConverToDec(PubMem1)
            ConverToDec(PubMem2)
            ConverToDec(PubMem3)
            ConverToDec(PubMem4)
            ConverToDec(PubMem5)
            ConverToDec(PubMem6)
            ConverToDec(PubMem7)
            ConverToDec(PubMem8)
        End If

    End Sub

    ''' <summary>
    ''' Hex counterpart: converts every box to hex only when rdHex became checked. Each rewrite
    ''' triggers validation in the new mode.
    ''' </summary>
    Private Sub rdHex_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdHex.CheckedChanged

        If rdHex.Checked Then
            ConvertToHex(PubMem1)
            ConvertToHex(PubMem2)
            ConvertToHex(PubMem3)
            ConvertToHex(PubMem4)
            ConvertToHex(PubMem5)
            ConvertToHex(PubMem6)
            ConvertToHex(PubMem7)
            ConvertToHex(PubMem8)
        End If

    End Sub


End Class
