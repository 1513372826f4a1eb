' Drives an I2C analog-to-digital converter through an NCD controller and shows each channel's
' reading on the form. Each read button calls ReadCh with one of three address selectors and a
' fixed channel byte. ReadCh builds a one-byte I2C write-then-read request and passes it to
' I2C_TXRX. I2C_TXRX frames the request, sends it, logs the frame, reads the reply and shows any
' error the controller reports. It then hands the raw reply back so ReadCh can join two bytes into
' a reading.
Imports ConfigurationUtility.NCDLib

Public Class frmADS7828_I2CAD24

    ''' <summary>
    ''' Controller connection used for every write and read; it must be assigned before any button
    ''' is pressed.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Set once from frmBASE.APISupport when the form is created, so later changes to that value do
    ''' not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    ''' <summary>
    ''' Log window that receives the logging calls; it must be set before any transaction, because
    ''' the helpers below use it without a null check.
    ''' </summary>
    Public logWin As frmI2CDeviceTester
    'This addtextLine to log subroutine calls the same subroutine within
    'the main form for the project.
    Private Sub AddTextLineToLog(ByVal str As String)
        logWin.AddTextLineToLog(str)
    End Sub
    ''' <summary>
    ''' Forwards the raw frame to the log window, so the log shows exactly what was sent to the
    ''' controller.
    ''' </summary>
    Private Sub AddDataToLog(ByVal data As Byte())
        logWin.AddDataToLog(data)

    End Sub

    Public Function I2C_TXRX(ByVal I2C_Port As Integer, ByVal RXBytes As Integer, ByVal Address As Integer, ByVal ParamArray TXDAT() As Byte) As Byte()
        ' Hides any error left over from the previous transaction before a new one starts.
        _ERROR.Visible = False
        Dim TXBuff As Byte()
        Dim RXBuff As Byte()
        ' The controller port number is the form's Port selector plus 50, so selector value 0
        ' becomes 50.
        Dim portNum As Integer = Convert.ToInt32(Me.Port.Value + 50)
        Dim addr As Integer = Address
        Dim txBytes As Integer = TXDAT.Length
        Dim rxCount As Integer = RXBytes

        ' The frame holds 4 header bytes, then the data bytes, then a receive count; with one data
        ' byte the indexes run 0 to 5.
        ReDim TXBuff(txBytes + 4)
        TXBuff(0) = &HBC
        TXBuff(1) = portNum
        ' Length field counting the data bytes plus one; for a single channel byte it is 2.
        TXBuff(2) = txBytes + 1
        TXBuff(3) = addr
        ' The number of bytes to read back always sits in the last slot, right after the data
        ' bytes.
        TXBuff(txBytes + 4) = rxCount
        For i As Integer = 0 To txBytes - 1 Step 1
            TXBuff(i + 4) = TXDAT(i)
        Next

        Call ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, TXBuff)

        'Call add log entry
        AddDataToLog(TXBuff)


        Dim X As Byte
        For Each X In TXBuff

        Next

        _ERROR.Visible = False
        ' The reply length is not fixed, so the whole reply is read as it arrives instead of
        ' asking for a set count.
        RXBuff = ConfigurationUtility.NCDLib.ReadUnknownNumberOfBytesAPI(NCDComponent1, UsingAPI)

        If Not RXBuff Is Nothing Then
            ' A controller error reply starts with 4, echoes the frame's first byte, and has a
            ' fixed fifth byte; the pair in bytes 2 and 3 then selects the message.
            If RXBuff(0) = 4 AndAlso RXBuff(1) = &HBC AndAlso RXBuff(4) = &H43 Then
                _ERROR.Visible = True
                If RXBuff(2) = &H5A AndAlso RXBuff(3) = &HA5 Then
                    _ERROR.Text = "ERROR: I2C Device Did Not Acknowledge.  Make Sure the Correct I2C Port and Address are Selected.  Make Sure SDA and SCL lines are not reversed."
                End If
                If RXBuff(2) = &H5B AndAlso RXBuff(3) = &HA4 Then
                    _ERROR.Text = "ERROR: Device took Tool Long to Respond."
                End If
                If RXBuff(2) = &H5C AndAlso RXBuff(3) = &HA3 Then
                    _ERROR.Text = "ERROR: Count Not Set the Address of the Device."
                End If
            End If
            ' Error replies are returned as well; the caller tells them apart from data by the
            ' length.
            Return RXBuff
        End If
        ' Nothing means the controller sent no reply at all.
        Return Nothing
    End Function


    ''' <summary>
    ''' Returns the reading as a 16-bit value, or -1 when there is no reply or the reply is not
    ''' exactly 3 bytes long, which includes error replies.
    ''' </summary>
    Private Function ReadCh(ByVal addr As Byte, ByVal ch As Byte) As Integer
        ' The 7-bit address is shifted left one bit before framing, so address &H48 is sent as
        ' &H90. One channel byte is written and two bytes are read back.
        Dim buff As Byte() = I2C_TXRX(Convert.ToInt32(Port.Value), 2, addr * 2, ch)
        If Not buff Is Nothing Then
            If buff.Length = 3 Then
                ' The second byte is the high half and the third the low half, so a reply ending
                ' &H0F,&HFF gives 4095.
                Dim r As Integer = buff(1) * &H100 + buff(2)
                Return r
            End If
        End If
        Return -1

    End Function

    Private Sub btnReadCh0_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh0_1.Click
        ' Each label shows the returned Integer as text, so a failed read shows -1. The channel
        ' bytes repeat across all three address groups.
        lbCh0_1.Text = ReadCh(Address1.Value, &H80)
    End Sub

    Private Sub btnReadCh1_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh1_1.Click
        lbCh1_1.Text = ReadCh(Address1.Value, &HC0)
    End Sub

    Private Sub btnReadCh2_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh2_1.Click
        lbCh2_1.Text = ReadCh(Address1.Value, &H90)
    End Sub

    Private Sub btnReadCh3_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh3_1.Click
        lbCh3_1.Text = ReadCh(Address1.Value, &HD0)
    End Sub

    Private Sub btnReadCh4_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh4_1.Click
        lbCh4_1.Text = ReadCh(Address1.Value, &HA0)
    End Sub

    Private Sub btnReadCh5_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh5_1.Click
        lbCh5_1.Text = ReadCh(Address1.Value, &HE0)
    End Sub

    Private Sub btnReadCh6_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh6_1.Click
        lbCh6_1.Text = ReadCh(Address1.Value, &HB0)
    End Sub

    Private Sub btnReadCh7_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh7_1.Click
        lbCh7_1.Text = ReadCh(Address1.Value, &HF0)
    End Sub

    Private Sub btnReadCh0_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh0_2.Click
        lbCh0_2.Text = ReadCh(Address2.Value, &H80)
    End Sub

    Private Sub btnReadCh1_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh1_2.Click
        lbCh1_2.Text = ReadCh(Address2.Value, &HC0)
    End Sub

    Private Sub btnReadCh2_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh2_2.Click
        lbCh2_2.Text = ReadCh(Address2.Value, &H90)
    End Sub

    Private Sub btnReadCh3_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh3_2.Click
        lbCh3_2.Text = ReadCh(Address2.Value, &HD0)
    End Sub

    Private Sub btnReadCh4_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh4_2.Click
        lbCh4_2.Text = ReadCh(Address2.Value, &HA0)
    End Sub

    Private Sub btnReadCh5_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh5_2.Click
        lbCh5_2.Text = ReadCh(Address2.Value, &HE0)
    End Sub

    Private Sub btnReadCh6_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh6_2.Click
        lbCh6_2.Text = ReadCh(Address2.Value, &HB0)
    End Sub

    Private Sub btnReadCh7_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh7_2.Click
        lbCh7_2.Text = ReadCh(Address2.Value, &HF0)
    End Sub

    Private Sub btnReadCh0_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh0_3.Click
        lbCh0_3.Text = ReadCh(Address3.Value, &H80)
    End Sub

    Private Sub btnReadCh1_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh1_3.Click
        lbCh1_3.Text = ReadCh(Address3.Value, &HC0)
    End Sub

    Private Sub btnReadCh2_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh2_3.Click
        lbCh2_3.Text = ReadCh(Address3.Value, &H90)
    End Sub

    Private Sub btnReadCh3_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh3_3.Click
        lbCh3_3.Text = ReadCh(Address3.Value, &HD0)
    End Sub

    Private Sub btnReadCh4_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh4_3.Click
        lbCh4_3.Text = ReadCh(Address3.Value, &HA0)
    End Sub

    Private Sub btnReadCh5_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh5_3.Click
        lbCh5_3.Text = ReadCh(Address3.Value, &HE0)
    End Sub

    Private Sub btnReadCh6_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh6_3.Click
        lbCh6_3.Text = ReadCh(Address3.Value, &HB0)
    End Sub

    Private Sub btnReadCh7_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadCh7_3.Click
        lbCh7_3.Text = ReadCh(Address3.Value, &HF0)
    End Sub
End Class
