''' <summary>
''' Drives two I/O-expander chips over an I2C bridge, each with two 8-bit ports, and shows each port
''' as a group of eight checkboxes, so 32 outputs appear in four groups. Each button handler and
''' checkbox Click handler goes through I2C_TXRX, which puts the register number and data into a
''' packet, sends it through NCDComponent1, logs it to logWin and returns the reply or Nothing.
''' Groups 1 and 2 address the chip at the Address control doubled, groups 3 and 4 the chip two
''' above that, and registers &amp;H12 and &amp;H13 select the first and second port. UpdateGroupN
''' spreads a byte over its eight boxes and GetValuesFromGroupN rebuilds the byte from them, which
''' keeps the screen in step with the last byte written. Setup writes zero to registers 0, 1,
''' &amp;H12 and &amp;H13 of both chips and clears all four groups.
''' </summary>
Public Class frmMCP23017_I2CR32X

    ''' <summary>
    ''' Connection passed to each NCDLib write and read in I2C_TXRX.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport once, when the form is constructed, so a later change to that
    ''' setting does not reach an open form; it is passed along with every write and read.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Shared by the log helpers below; I2C_TXRX logs every outgoing packet through it without a
    ''' null check, so it has to be assigned before the first transfer.
    ''' </summary>
    Public logWin As frmI2CDeviceTester


    Private Sub btnRead1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead1.Click

        ' Asks for one byte back (RXBytes = 1) from register &H12 of the first chip; the register
        ' value is taken from index 1 of the reply. With Address 32 the address byte is 64.
        Dim Response As Byte() = I2C_TXRX(Port.Value, &H1, Address.Value * 2, &H12) 'READ GPIOA

        ' Nothing means a timeout or an I2C error packet, and in that case the checkboxes keep
        ' their old state.
        If Response IsNot Nothing Then

            UpdateGroup1(Response(1))
            'I2C PACKET RETURNED, PROCESS DATA
            'READ WAS SUCCESSFUL, PACKET RETURNED

        End If

    End Sub


    Private Sub btnRead2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead2.Click

        ' Same read as group 1 but on register &H13, the first chip's second port.
        Dim Response As Byte() = I2C_TXRX(Port.Value, &H1, Address.Value * 2, &H13) 'READ GPIOB

        If Response IsNot Nothing Then

            UpdateGroup2(Response(1))
            'I2C PACKET RETURNED, PROCESS DATA
            'READ WAS SUCCESSFUL, PACKET RETURNED

        End If
    End Sub

    Private Sub btnRead3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead3.Click

        ' (Address * 2) + 2 equals (Address + 1) * 2, so this chip answers one address above the
        ' first: Address 32 gives 64 for groups 1 and 2 and 66 here.
        Dim Response As Byte() = I2C_TXRX(Port.Value, &H1, (Address.Value * 2) + 2, &H12) 'READ GPIOA

        If Response IsNot Nothing Then

            UpdateGroup3(Response(1))
            'I2C PACKET RETURNED, PROCESS DATA
            'READ WAS SUCCESSFUL, PACKET RETURNED

        End If
    End Sub

    Private Sub btnRead4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRead4.Click

        ' Second chip, register &H13, shown in group 4.
        Dim Response As Byte() = I2C_TXRX(Port.Value, &H1, (Address.Value * 2) + 2, &H13) 'READ GPIOB

        If Response IsNot Nothing Then

            UpdateGroup4(Response(1))
            'I2C PACKET RETURNED, PROCESS DATA
            'READ WAS SUCCESSFUL, PACKET RETURNED

        End If
    End Sub

    Private Sub btnAllOn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOn1.Click
        ' Writes pass RXBytes = 0 and their reply is not examined here. The group is redrawn with
        ' the intended value even when the device did not acknowledge, and only the _ERROR label
        ' reports that.
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H12, &HFF) 'WRITE GPIOA
        UpdateGroup1(&HFF)
    End Sub

    Private Sub btnAllOff1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOff1.Click
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H12, &H0) 'WRITE GPIOA
        UpdateGroup1(&H0)
    End Sub

    Private Sub btnAllOn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOn2.Click
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H13, &HFF) 'WRITE GPIOB
        UpdateGroup2(&HFF)
    End Sub

    Private Sub btnAllOff2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOff2.Click
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H13, &H0) 'WRITE GPIOB
        UpdateGroup2(&H0)
    End Sub

    Private Sub btnAllOn3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOn3.Click
        ' Second chip at (Address * 2) + 2, first port register &H12.
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H12, &HFF) 'WRITE GPIOA
        UpdateGroup3(&HFF)
    End Sub

    Private Sub btnAllOff3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOff3.Click
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H12, &H0) 'WRITE GPIOA
        UpdateGroup3(&H0)
    End Sub

    Private Sub btnAllOn4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOn4.Click
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H13, &HFF) 'WRITE GPIOB
        UpdateGroup4(&HFF)
    End Sub

    Private Sub btnAllOff4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllOff4.Click
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H13, &H0) 'WRITE GPIOB
        UpdateGroup4(&H0)
    End Sub

    Private Sub btnSetup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetup.Click

        Dim Response As Byte()
        ' Registers 0 and 1 are zeroed before the port registers, on the first chip and then the
        ' second; each write is a separate packet, and a failed one does not stop the ones after
        ' it.
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H0, &H0) 'SET MODE
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H1, &H0) 'SET MODE 
        Response = I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H12, &H0) 'WRITE GPIO
        Response = I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H13, &H0) 'WRITE GPIO

        ' Same four writes on the chip one address above.
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H0, &H0) 'SET MODE
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H1, &H0) 'SET MODE
        Response = I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H12, &H0) 'WRITE GPIO
        Response = I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H13, &H0) 'WRITE GPIO
        ' The screen is cleared to match the zeros just written, without reading the chips back.
        UpdateGroup1(0)
        UpdateGroup2(0)
        UpdateGroup3(0)
        UpdateGroup4(0)

    End Sub


    ''' <summary>
    ''' Sends one framed I2C request and returns the reply packet, or Nothing when no reply arrives.
    ''' TXDAT holds the register number followed by any data bytes. An I2C error packet shows in the
    ''' _ERROR label and returns Nothing too, so no caller takes it for register data.
    ''' </summary>
    Public Function I2C_TXRX(ByVal I2C_Port As Integer, ByVal RXBytes As Integer, ByVal Address As Integer, ByVal ParamArray TXDAT() As Byte) As Byte()

        ' Hiding the label first keeps an error from an earlier call from lingering when this call
        ' succeeds.
        _ERROR.Visible = False
        'MAKES CODE MORE READABLE

        'AUTOMATICALLY ASSUMMING THAT THE DEVICE MUST BE AT LEAST CONNECTED (lowest port is 50 -50)
        Dim ErrorPort As Integer = Port.Value + 50

        Dim I2CAddress As Integer

        I2CAddress = Address

        ' TXSize counts the register byte plus data bytes, so a read passes one byte and a write
        ' passes two.
        Dim TXSize As Integer = TXDAT.Length
        Dim RXSize As Integer = RXBytes

        'BUILD DATA PACKET
        Dim outData(TXSize + 4) As Byte
        ' Packet layout is 188, port byte, TXSize + 1, address, the TXDAT bytes, then the read
        ' count, TXSize + 5 bytes in all. Reading register &H12 at Address 32 on Port 0 gives 188,
        ' 50, 2, 64, &H12, 1; writing &HFF there gives 188, 50, 3, 64, &H12, &HFF, 0.
        outData(0) = 188
        outData(1) = ErrorPort
        outData(2) = TXSize + 1
        outData(3) = I2CAddress

        'ADD DATA TO BE TRANSMITED
        outData(TXSize + 4) = RXSize 'MUST ADD NUMBER OF BYTES TO BE READ AS LAST DAT

        'FILL PACKET DATA (ABOVE)
        Dim I As Integer
        ' Fills indices 4 through TXSize + 3, between the address byte and the read count already
        ' placed in the last slot.
        For I = 0 To TXSize - 1
            outData(I + 4) = TXDAT(I)
        Next I

        'SEND PACKET
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, outData)

        'ADD TO LOG
        AddDataToLog(outData)


        'I2C PACKET HAS TO BE SENT, NOW CHECK RETURN DATA
        Dim X As Byte

        For Each X In outData
        Next


        _ERROR.Visible = False


        ' The reply length is not fixed in advance, so NCDLib reads whatever arrives; a Nothing
        ' result is handled below as a timeout.
        Dim Response As Byte() = ConfigurationUtility.NCDLib.ReadUnknownNumberOfBytesAPI(NCDComponent1, UsingAPI)

        ' An error reply is recognised by byte 0 = 4, byte 1 = &HBC (the same 188 that opens
        ' outgoing packets) and byte 4 = &H43; bytes 2 and 3 then select the message.
        If Response IsNot Nothing Then

            'I2C RESPONSE RECEIVED
            'ERROR PACKET RETURNED
            If Response(0) = 4 AndAlso Response(1) = &HBC Then
                'LETS SEE IF THIS IS AN I2C ERROR PACKET
                If Response(4) = &H43 Then
                    'THIS IS AN I2C ERROR PACKET
                    'MAKE ERROR PACKET VISIBLE
                    _ERROR.Visible = True
                    'I2C ERROR PACKET RECEIVED
                    If Response(2) = &H5A AndAlso Response(3) = &HA5 Then
                        ' If bytes 2 and 3 match none of the three pairs, the label still becomes
                        ' visible but keeps whatever text it held before.
                        _ERROR.Text = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                    End If
                    'I2C ERROR PACKET RECEIVED
                    If Response(2) = &H5B AndAlso Response(3) = &HA4 Then
                        _ERROR.Text = "ERROR: Device took Tool Long to Respond."
                    End If
                    If Response(2) = &H5C AndAlso Response(3) = &HA3 Then
                        _ERROR.Text = "ERROR: Count Not Set the Address of the Device."
                    End If
                    ' Every error packet ends here, so read handlers see Nothing and leave their
                    ' checkboxes untouched.
                    Return Nothing
                End If
            End If

            'I2C PACKET RETURNED, PROCESS DATA
            'READ WAS SUCCESSFUL, PACKET RETURNED
            Return Response
        Else
            'TIMEOUT NO RESPONSE RECEIVED
            Return Nothing
            'NO RESPONSE RECEIVED (IF TIME OUT HAPPENS OR WRITE IS USED (NO DATA RETURNED AFTER WRITE)
        End If

    End Function

    '-----------------------------------------------------------------------------------------------
    ' CONVIENIENCE FUNCTIONS
    '-----------------------------------------------------------------------------------------------
    'USE THESE TO AVOID HAVING TO ENTER STRAIGHT CODE (ERROR PRONE) FOR ADDING THINGS TO THE
    'COMMUNICATION LOG - THEY MAST KEEP THE INTERCAL VARIABLE "logWin" GLOBAL TO FORM SO
    'OTHER FUNCTIONS CAN SEE IT ALSO.
    Private Sub AddTextLineToLog(ByVal str As String)
        logWin.AddTextLineToLog(str)
    End Sub
    ''' <summary>
    ''' Called by I2C_TXRX with each outgoing packet, before the reply is read.
    ''' </summary>
    Private Sub AddDataToLog(ByVal data As Byte())
        logWin.AddDataToLog(data)
    End Sub
    '-----------------------------------------------------------------------------------------------

    Private Sub CheckBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.Click, CheckBox2.Click, CheckBox3.Click, CheckBox4.Click, CheckBox5.Click, CheckBox6.Click, CheckBox7.Click, CheckBox8.Click
        ' A WinForms CheckBox toggles Checked before raising Click, so the byte built here already
        ' includes the box just clicked: with only box 1 on, clicking box 3 gives 5.
        Dim v As Byte = GetValuesFromGroup1()
        ' The whole port byte is written, not just the changed bit, because one write to &H12 sets
        ' all eight outputs of that port.
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H12, v)
        ' Refreshes the On/Off text. Setting Checked from code raises CheckedChanged, not Click,
        ' so this does not call the handler again.
        UpdateGroup1(v)

    End Sub

    Private Sub CheckBox9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.Click, CheckBox10.Click, CheckBox11.Click, CheckBox12.Click, CheckBox13.Click, CheckBox14.Click, CheckBox15.Click, CheckBox16.Click
        ' Same as group 1, for register &H13 of the first chip.
        Dim v As Byte = GetValuesFromGroup2()
        I2C_TXRX(Port.Value, &H0, Address.Value * 2, &H13, v)
        UpdateGroup2(v)

    End Sub

    Private Sub CheckBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.Click, CheckBox18.Click, CheckBox19.Click, CheckBox20.Click, CheckBox21.Click, CheckBox22.Click, CheckBox23.Click, CheckBox24.Click
        ' Group 3 drives register &H12 of the second chip at (Address * 2) + 2.
        Dim v As Byte = GetValuesFromGroup3()
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H12, v)
        UpdateGroup3(v)
    End Sub

    Private Sub CheckBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.Click, CheckBox26.Click, CheckBox27.Click, CheckBox28.Click, CheckBox29.Click, CheckBox30.Click, CheckBox31.Click, CheckBox32.Click
        ' Group 4 drives register &H13 of the second chip.
        Dim v As Byte = GetValuesFromGroup4()
        I2C_TXRX(Port.Value, &H0, (Address.Value * 2) + 2, &H13, v)
        UpdateGroup4(v)
    End Sub

    ''' <summary>
    ''' Bit 0 drives CheckBox1 and bit 7 drives CheckBox8; a nonzero And result counts as True, so v
    ''' = &amp;H05 turns boxes 1 and 3 On and the rest Off. Every box is set on each call, so no
    ''' earlier state survives.
    ''' </summary>
    Private Sub UpdateGroup1(ByVal v As Byte)
        If v And &H1 Then
            CheckBox1.Checked = True
            CheckBox1.Text = "On"
        Else
            CheckBox1.Checked = False
            CheckBox1.Text = "Off"
        End If
        If v And &H2 Then
            CheckBox2.Checked = True
            CheckBox2.Text = "On"
        Else
            CheckBox2.Checked = False
            CheckBox2.Text = "Off"
        End If
        If v And &H4 Then
            CheckBox3.Checked = True
            CheckBox3.Text = "On"
        Else
            CheckBox3.Checked = False
            CheckBox3.Text = "Off"
        End If
        If v And &H8 Then
            CheckBox4.Checked = True
            CheckBox4.Text = "On"
        Else
            CheckBox4.Checked = False
            CheckBox4.Text = "Off"
        End If
        If v And &H10 Then
            CheckBox5.Checked = True
            CheckBox5.Text = "On"
        Else
            CheckBox5.Checked = False
            CheckBox5.Text = "Off"
        End If
        If v And &H20 Then
            CheckBox6.Checked = True
            CheckBox6.Text = "On"
        Else
            CheckBox6.Checked = False
            CheckBox6.Text = "Off"
        End If
        If v And &H40 Then
            CheckBox7.Checked = True
            CheckBox7.Text = "On"
        Else
            CheckBox7.Checked = False
            CheckBox7.Text = "Off"
        End If
        If v And &H80 Then
            CheckBox8.Checked = True
            CheckBox8.Text = "On"
        Else
            CheckBox8.Checked = False
            CheckBox8.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Same bit mapping as UpdateGroup1, onto CheckBox9 to CheckBox16.
    ''' </summary>
    Private Sub UpdateGroup2(ByVal v As Byte)
        If v And &H1 Then
            CheckBox9.Checked = True
            CheckBox9.Text = "On"
        Else
            CheckBox9.Checked = False
            CheckBox9.Text = "Off"
        End If
        If v And &H2 Then
            CheckBox10.Checked = True
            CheckBox10.Text = "On"
        Else
            CheckBox10.Checked = False
            CheckBox10.Text = "Off"
        End If
        If v And &H4 Then
            CheckBox11.Checked = True
            CheckBox11.Text = "On"
        Else
            CheckBox11.Checked = False
            CheckBox11.Text = "Off"
        End If
        If v And &H8 Then
            CheckBox12.Checked = True
            CheckBox12.Text = "On"
        Else
            CheckBox12.Checked = False
            CheckBox12.Text = "Off"
        End If
        If v And &H10 Then
            CheckBox13.Checked = True
            CheckBox13.Text = "On"
        Else
            CheckBox13.Checked = False
            CheckBox13.Text = "Off"
        End If
        If v And &H20 Then
            CheckBox14.Checked = True
            CheckBox14.Text = "On"
        Else
            CheckBox14.Checked = False
            CheckBox14.Text = "Off"
        End If
        If v And &H40 Then
            CheckBox15.Checked = True
            CheckBox15.Text = "On"
        Else
            CheckBox15.Checked = False
            CheckBox15.Text = "Off"
        End If
        If v And &H80 Then
            CheckBox16.Checked = True
            CheckBox16.Text = "On"
        Else
            CheckBox16.Checked = False
            CheckBox16.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Same bit mapping, onto CheckBox17 to CheckBox24.
    ''' </summary>
    Private Sub UpdateGroup3(ByVal v As Byte)
        If v And &H1 Then
            CheckBox17.Checked = True
            CheckBox17.Text = "On"
        Else
            CheckBox17.Checked = False
            CheckBox17.Text = "Off"
        End If
        If v And &H2 Then
            CheckBox18.Checked = True
            CheckBox18.Text = "On"
        Else
            CheckBox18.Checked = False
            CheckBox18.Text = "Off"
        End If
        If v And &H4 Then
            CheckBox19.Checked = True
            CheckBox19.Text = "On"
        Else
            CheckBox19.Checked = False
            CheckBox19.Text = "Off"
        End If
        If v And &H8 Then
            CheckBox20.Checked = True
            CheckBox20.Text = "On"
        Else
            CheckBox20.Checked = False
            CheckBox20.Text = "Off"
        End If
        If v And &H10 Then
            CheckBox21.Checked = True
            CheckBox21.Text = "On"
        Else
            CheckBox21.Checked = False
            CheckBox21.Text = "Off"
        End If
        If v And &H20 Then
            CheckBox22.Checked = True
            CheckBox22.Text = "On"
        Else
            CheckBox22.Checked = False
            CheckBox22.Text = "Off"
        End If
        If v And &H40 Then
            CheckBox23.Checked = True
            CheckBox23.Text = "On"
        Else
            CheckBox23.Checked = False
            CheckBox23.Text = "Off"
        End If
        If v And &H80 Then
            CheckBox24.Checked = True
            CheckBox24.Text = "On"
        Else
            CheckBox24.Checked = False
            CheckBox24.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Same bit mapping, onto CheckBox25 to CheckBox32.
    ''' </summary>
    Private Sub UpdateGroup4(ByVal v As Byte)
        If v And &H1 Then
            CheckBox25.Checked = True
            CheckBox25.Text = "On"
        Else
            CheckBox25.Checked = False
            CheckBox25.Text = "Off"
        End If
        If v And &H2 Then
            CheckBox26.Checked = True
            CheckBox26.Text = "On"
        Else
            CheckBox26.Checked = False
            CheckBox26.Text = "Off"
        End If
        If v And &H4 Then
            CheckBox27.Checked = True
            CheckBox27.Text = "On"
        Else
            CheckBox27.Checked = False
            CheckBox27.Text = "Off"
        End If
        If v And &H8 Then
            CheckBox28.Checked = True
            CheckBox28.Text = "On"
        Else
            CheckBox28.Checked = False
            CheckBox28.Text = "Off"
        End If
        If v And &H10 Then
            CheckBox29.Checked = True
            CheckBox29.Text = "On"
        Else
            CheckBox29.Checked = False
            CheckBox29.Text = "Off"
        End If
        If v And &H20 Then
            CheckBox30.Checked = True
            CheckBox30.Text = "On"
        Else
            CheckBox30.Checked = False
            CheckBox30.Text = "Off"
        End If
        If v And &H40 Then
            CheckBox31.Checked = True
            CheckBox31.Text = "On"
        Else
            CheckBox31.Checked = False
            CheckBox31.Text = "Off"
        End If
        If v And &H80 Then
            CheckBox32.Checked = True
            CheckBox32.Text = "On"
        Else
            CheckBox32.Checked = False
            CheckBox32.Text = "Off"
        End If
    End Sub

    ''' <summary>
    ''' Reverses UpdateGroup1. Each checked box adds its bit weight once, so the sum stays within 0
    ''' to 255 and fits the Byte; boxes 1, 3 and 8 checked give 1 + 4 + 128 = 133.
    ''' </summary>
    Private Function GetValuesFromGroup1() As Byte
        Dim v As Byte = 0
        If CheckBox1.Checked Then v += 1
        If CheckBox2.Checked Then v += 2
        If CheckBox3.Checked Then v += 4
        If CheckBox4.Checked Then v += 8
        If CheckBox5.Checked Then v += 16
        If CheckBox6.Checked Then v += 32
        If CheckBox7.Checked Then v += 64
        If CheckBox8.Checked Then v += 128
        Return v
    End Function

    ''' <summary>
    ''' Same weights for CheckBox9 to CheckBox16, feeding register &amp;H13 of the first chip.
    ''' </summary>
    Private Function GetValuesFromGroup2() As Byte
        Dim v As Byte = 0
        If CheckBox9.Checked Then v += 1
        If CheckBox10.Checked Then v += 2
        If CheckBox11.Checked Then v += 4
        If CheckBox12.Checked Then v += 8
        If CheckBox13.Checked Then v += 16
        If CheckBox14.Checked Then v += 32
        If CheckBox15.Checked Then v += 64
        If CheckBox16.Checked Then v += 128
        Return v
    End Function

    ''' <summary>
    ''' Same weights for CheckBox17 to CheckBox24, feeding register &amp;H12 of the second chip.
    ''' </summary>
    Private Function GetValuesFromGroup3() As Byte
        Dim v As Byte = 0
        If CheckBox17.Checked Then v += 1
        If CheckBox18.Checked Then v += 2
        If CheckBox19.Checked Then v += 4
        If CheckBox20.Checked Then v += 8
        If CheckBox21.Checked Then v += 16
        If CheckBox22.Checked Then v += 32
        If CheckBox23.Checked Then v += 64
        If CheckBox24.Checked Then v += 128
        Return v
    End Function

    ''' <summary>
    ''' Same weights for CheckBox25 to CheckBox32, feeding register &amp;H13 of the second chip.
    ''' </summary>
    Private Function GetValuesFromGroup4() As Byte
        Dim v As Byte = 0
        If CheckBox25.Checked Then v += 1
        If CheckBox26.Checked Then v += 2
        If CheckBox27.Checked Then v += 4
        If CheckBox28.Checked Then v += 8
        If CheckBox29.Checked Then v += 16
        If CheckBox30.Checked Then v += 32
        If CheckBox31.Checked Then v += 64
        If CheckBox32.Checked Then v += 128
        Return v
    End Function

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

    End Sub
End Class
