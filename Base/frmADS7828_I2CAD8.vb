' Reads eight analog input channels from an I2C converter through a serial bridge and shows each
' reading on the form. Each channel button calls ReadCh with its own command byte. ReadCh passes
' it to I2C_TXRX, which frames the packet, writes it, logs it through logWin, reads the reply and
' flags error replies in _ERROR. logWin and NCDComponent1 must be set before any button is used.
Imports ConfigurationUtility

Public Class frmADS7828_I2CAD8
    Public NCDComponent1 As NCD.NCDComponent

    ''' <summary>
    ''' Copied once from frmBASE.APISupport when the form is created, so later changes there are not
    ''' seen here.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Public logWin As frmI2CDeviceTester

    ''' <summary>
    ''' Builds the packet as BC, channel, payload length plus one, address, payload, then the
    ''' receive count. For example, one payload byte with RXBytes 2 gives BC, Port.Value+50, 2,
    ''' address, payload, 2. Returns the raw reply, or Nothing when no reply is read.
    ''' </summary>
    Public Function I2C_TXRX(ByVal I2C_Port As Integer, ByVal RXBytes As Integer, ByVal Address As Integer, ByVal ParamArray TXDAT() As Byte) As Byte()
        _ERROR.Visible = False

        Dim I2C_CH As Integer = Port.Value + 50
        Dim I2C_Add As Integer = Address
        Dim TXData() As Byte
        Dim i As Integer
        Dim RXLen As Integer

        RXLen = RXBytes

        Dim PacketLen As Integer = TXDAT.Length
        ' ReDim takes an upper bound, so PacketLen+4 yields PacketLen+5 slots: four header bytes,
        ' the payload and the receive count.
        ReDim TXData(PacketLen + 4)
        TXData(0) = &HBC 'Send
        TXData(1) = I2C_CH
        TXData(2) = PacketLen + 1
        TXData(3) = I2C_Add
        TXData(PacketLen + 4) = RXLen

        For i = 0 To PacketLen - 1
            TXData(i + 4) = TXDAT(i)
        Next
        WriteBytesAPI(NCDComponent1, UsingAPI, TXData)
        AddDataToLog(TXData)

        Dim temp As Byte
        For Each temp In TXData
        Next

        _ERROR.Visible = False

        Dim RXData() As Byte

        RXData = ReadUnknownNumberOfBytesAPI(NCDComponent1, UsingAPI)

        If RXData IsNot Nothing Then
            ' A reply counts as an error only when its length byte is 4, it echoes BC and index 4
            ' holds ASCII C. The status pair at indexes 2 and 3 then selects the message.
            If RXData(0) = 4 Then
                If RXData(1) = &HBC Then
                    If RXData(4) = &H43 Then 'Return Packet from ASCII C ...Complete Return Packet is C{BCh}{Status1}{Status2}

                        _ERROR.Visible = True

                        If RXData(2) = &H5A And RXData(3) = &HA5 Then
                            _ERROR.Text = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                        End If
                        If RXData(2) = &H5B And RXData(3) = &HA4 Then
                            _ERROR.Text = "ERROR: Device took Tool Long to Respond."
                        End If
                        If RXData(2) = &H5C And RXData(3) = &HA3 Then
                            _ERROR.Text = "ERROR: Count Not Set the Address of the Device."
                        End If
                    End If
                End If
            End If

            ' The reply is returned even when an error was flagged, so callers must check its
            ' shape themselves.
            Return RXData
        End If

    End Function

    Private Sub AddTextLineToLog(ByVal str As String)
        logWin.AddTextLineToLog(str)
    End Sub

    Private Sub AddDataToLog(ByVal data() As Byte)
        logWin.AddDataToLog(data)
    End Sub

    Private Sub Setup_PCA9685_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup_PCA9685.Click

    End Sub

    ''' <summary>
    ''' Combines bytes 1 and 2 of a three-byte reply into one value; bytes 0x0F and 0xFF give
    ''' 15*256+255 = 4095. Returns -1 when there is no reply or it has any other length, which
    ''' includes an error packet.
    ''' </summary>
    Private Function ReadCh(ByVal ch As Byte) As Integer
        Dim ADSCommandReg As Byte = ch
        ' Doubles the address box value and asks for two reply bytes.
        Dim rxADC() As Byte = I2C_TXRX(Port.Value, 2, Address.Value * 2, ADSCommandReg)
        Dim ADSvalue As Integer
        If rxADC IsNot Nothing Then
            If rxADC.Length = 3 Then
                ADSvalue = rxADC(1) * 256 + rxADC(2)
                Return ADSvalue
            End If
        End If
        Return -1
    End Function

    Private Sub btnReadCh0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh0.Click
        ' Each button sends its own command byte and shows the result as text, including -1.
        lbCh0.Text = ReadCh(&H80)
    End Sub

    Private Sub btnReadCh1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh1.Click
        lbCh1.Text = ReadCh(&HC0)
    End Sub

    Private Sub btnReadCh2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh2.Click
        lbCh2.Text = ReadCh(&H90)
    End Sub

    Private Sub btnReadCh3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh3.Click
        lbCh3.Text = ReadCh(&HD0)
    End Sub

    Private Sub btnReadCh4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh4.Click
        lbCh4.Text = ReadCh(&HA0)
    End Sub

    Private Sub btnReadCh5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh5.Click
        lbCh5.Text = ReadCh(&HE0)
    End Sub

    Private Sub btnReadCh6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh6.Click
        lbCh6.Text = ReadCh(&HB0)
    End Sub

    Private Sub btnReadCh7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh7.Click
        lbCh7.Text = ReadCh(&HF0)
    End Sub

    Private Sub frmADS7828_I2CAD8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
