' Reads a device's AC current calibration values into the six CAL fields, lets the user edit them,
' and writes them back one channel at a time. On load and on Read,
' LoadCalibrationDataFromController sends a read request for ACChannels values, checks the summed
' checksum in the reply, and only then fills the fields. Write sends every channel's value as two
' bytes plus a checksum and reads one reply byte after each command. NCDComponent1, UsingAPI,
' ACChannels and DeviceAddress are used on load, so they need to be set before the form is shown.
Imports ConfigurationUtility

Public Class ACCurrentCalibration

    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Set from frmBASE.APISupport when the form is created, and passed to every NCDLib read and
    ''' write call.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport
    Public ACChannels As Byte
    Public DeviceAddress As Decimal

    Private Sub ACCurrentCalibration_Load(sender As Object, e As EventArgs) Handles Me.Load
        LoadCalibrationDataFromController()
    End Sub

    Private Sub ReadButton_Click(sender As Object, e As EventArgs) Handles ReadButton.Click
        LoadCalibrationDataFromController()
    End Sub

    Private Sub WriteButton_Click(sender As Object, e As EventArgs) Handles WriteButton.Click
        ' Keeps the user from starting another read or write until all six commands and their
        ' replies are done.
        Me.Enabled = False

        Dim CAL1Checksum, CAL1MSB, CAL1LSB As Byte
        Dim CAL2Checksum, CAL2MSB, CAL2LSB As Byte
        Dim CAL3Checksum, CAL3MSB, CAL3LSB As Byte
        Dim CAL4Checksum, CAL4MSB, CAL4LSB As Byte
        Dim CAL5Checksum, CAL5MSB, CAL5LSB As Byte
        Dim CAL6Checksum, CAL6MSB, CAL6LSB As Byte

        'Channel 1 Calibration
        CAL1MSB = NCDLib.Math.GetMSB(CAL1.Value)
        CAL1LSB = NCDLib.Math.GetLSB(CAL1.Value)
        ' The checksum is MSB + LSB + twice the channel number, kept to one byte. For example, if
        ' GetMSB and GetLSB give 3 and 232 for channel 1, the result is (3 + 232 + 2) And 255 =
        ' 237.
        CAL1Checksum = (CInt(CAL1MSB) + CAL1LSB + 2) And &HFF
        'Channel 2 Calibration
        CAL2MSB = NCDLib.Math.GetMSB(CAL2.Value)
        CAL2LSB = NCDLib.Math.GetLSB(CAL2.Value)
        CAL2Checksum = (CInt(CAL2MSB) + CAL2LSB + 4) And &HFF
        'Channel 3 Calibration
        CAL3MSB = NCDLib.Math.GetMSB(CAL3.Value)
        CAL3LSB = NCDLib.Math.GetLSB(CAL3.Value)
        CAL3Checksum = (CInt(CAL3MSB) + CAL3LSB + 6) And &HFF
        'Channel 4 Calibration
        CAL4MSB = NCDLib.Math.GetMSB(CAL4.Value)
        CAL4LSB = NCDLib.Math.GetLSB(CAL4.Value)
        CAL4Checksum = (CInt(CAL4MSB) + CAL4LSB + 8) And &HFF
        'Channel 5 Calibration
        CAL5MSB = NCDLib.Math.GetMSB(CAL5.Value)
        CAL5LSB = NCDLib.Math.GetLSB(CAL5.Value)
        CAL5Checksum = (CInt(CAL5MSB) + CAL5LSB + 10) And &HFF
        'Channel 6 Calibration
        CAL6MSB = NCDLib.Math.GetMSB(CAL6.Value)
        CAL6LSB = NCDLib.Math.GetLSB(CAL6.Value)
        CAL6Checksum = (CInt(CAL6MSB) + CAL6LSB + 12) And &HFF

        ' The six writes differ only in the channel number, which is sent twice, and in the data
        ' bytes. All six are sent whatever ACChannels is.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &H9, _
        DeviceAddress, &H92, &H6A, &H4, 1, 1, CAL1MSB, CAL1LSB, CAL1Checksum, _
        &H0)
        ' Reads one reply byte before the next command goes out, so replies do not pile up.
        Confirm(1)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &H9, _
        DeviceAddress, &H92, &H6A, &H4, 2, 2, CAL2MSB, CAL2LSB, CAL2Checksum, _
        &H0)
        Confirm(2)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &H9, _
        DeviceAddress, &H92, &H6A, &H4, 3, 3, CAL3MSB, CAL3LSB, CAL3Checksum, _
        &H0)
        Confirm(3)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &H9, _
        DeviceAddress, &H92, &H6A, &H4, 4, 4, CAL4MSB, CAL4LSB, CAL4Checksum, _
        &H0)
        Confirm(4)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &H9, _
        DeviceAddress, &H92, &H6A, &H4, 5, 5, CAL5MSB, CAL5LSB, CAL5Checksum, _
        &H0)
        Confirm(5)

        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &H9, _
        DeviceAddress, &H92, &H6A, &H4, 6, 6, CAL6MSB, CAL6LSB, CAL6Checksum, _
        &H0)
        Confirm(6)

        Me.Enabled = True

    End Sub

    Sub Confirm(ByVal Channel As Integer)
      Dim AB As Integer
      AB = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
    End Sub

    Sub LoadCalibrationDataFromController()
        Dim Received As Byte()
        Dim Length As Integer
        Dim Checksum As Integer
        Dim RecChecksum As Integer
        Dim i As Integer
        ' The reply holds two bytes per channel plus one checksum byte. For example, 3 channels
        ' give 7 bytes.
        Dim ReadLength As Integer = (ACChannels * 2) + 1

        ' Requests ACChannels values starting at channel 1 and passes the reply length it expects.
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, CByte(&HBC), &H32, &HA, System.Convert.ToByte(DeviceAddress), &H92, &H6A, &H3, &H1, ACChannels, &H0, &H0, ACChannels, (DeviceAddress + 1), ReadLength)
        Length = ReadLength
        Received = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, Length)
        ' If no reply arrives, every field keeps its current value.
        If Received Is Nothing = False Then
            RecChecksum = Received(ACChannels * 2)
            Checksum = 0
            For i = 0 To (ACChannels * 2) - 1
                Checksum = Checksum + Received(i)
            Next
            ' The reply checksum is the low byte of the sum of the data bytes. For example, data
            ' 3, 232, 1, 244 sum to 480, and 480 And 255 = 224 must equal the last byte. On a
            ' mismatch, nothing is updated.
            If (Checksum And &HFF) = RecChecksum Then
                ' Each value arrives high byte first; channels the monitor lacks keep their values.
                CAL1.Value = NCDLib.Safe.Limit_16BIT((Received(0) * &H100) + Received(1))
                If ACChannels >= 2 Then CAL2.Value = NCDLib.Safe.Limit_16BIT((Received(2) * &H100) + Received(3))
                If ACChannels >= 3 Then CAL3.Value = NCDLib.Safe.Limit_16BIT((Received(4) * &H100) + Received(5))
                If ACChannels >= 4 Then CAL4.Value = NCDLib.Safe.Limit_16BIT((Received(6) * &H100) + Received(7))
                If ACChannels >= 5 Then CAL5.Value = NCDLib.Safe.Limit_16BIT((Received(8) * &H100) + Received(9))
                If ACChannels >= 6 Then CAL6.Value = NCDLib.Safe.Limit_16BIT((Received(10) * &H100) + Received(11))
            End If
        End If

    End Sub

    ''' <summary>
    ''' A change to any of the three inputs recomputes the suggested value.
    ''' </summary>
    Private Sub MeterReading_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MeterReading.ValueChanged
        CalculateNewCalibrationValue()
    End Sub

    Private Sub ErrantCalibrationValue_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ErrantCalibrationValue.ValueChanged
        CalculateNewCalibrationValue()
    End Sub

    Private Sub SensorReading_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SensorReading.ValueChanged
        CalculateNewCalibrationValue()
    End Sub

    Sub CalculateNewCalibrationValue()
        Try
            ' Scales the current calibration value by meter reading over sensor reading and keeps
            ' the whole part. For example, meter 10, sensor 8 and value 1000 give 1250. If the
            ' calculation throws, the empty Catch leaves Result showing its previous text.
            Result.Text = Int((MeterReading.Value / SensorReading.Value) * ErrantCalibrationValue.Value)
        Catch
        End Try
    End Sub

End Class
