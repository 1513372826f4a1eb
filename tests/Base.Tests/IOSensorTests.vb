''' <summary>
''' Tests the startup and AC current calibration panels against the iosensor profile, and the
''' calibration calculator on its own. Startup values are saved, checked in the board's EEPROM and
''' read back by a fresh panel. Calibration is reached through the monitoring panel, whose Calibrate
''' button opens the modal dialog that Calibrate's check runs inside. The calculator needs no board,
''' only an STA thread.
''' </summary>
Public Class IOSensorTests

    <Fact>
    Public Sub StartupEntriesAreStoredAndReadBack()
        OnBoard("iosensor", Sub(board, ncd)
                       Dim frm = Open(Of StartupConfiguration)(ncd)
                       frm.LengthA.Value = 3 : frm.ByteA1.Value = 160 : frm.ByteH7.Value = 77
                       frm.Baud.SelectedIndex = 4 : frm.UI.SelectedIndex = 0 : frm.CPUPriority.Value = 9
                       frm.SaveSettings.PerformClick()
                       frm.Close()
                       ' Save puts length A and byte A1 at EEPROM 0 and 1, and the baud index, UI
                       ' index and CPU priority at 240 to 242.
                       Assert.Equal(New Byte() {3, 160}, board.Eeprom.Take(2).ToArray())
                       Assert.Equal(New Byte() {4, 0, 9}, board.Eeprom.Skip(240).Take(3).ToArray())
                       ' Byte 241, the UI index just saved as 0, is set to 1, and the reopened
                       ' panel then shows byte A1 in hexadecimal.
                       board.Eeprom(241) = 1
                       frm = Open(Of StartupConfiguration)(ncd)
                       Assert.Equal(New Decimal() {3, 160, 77, 9}, {frm.LengthA.Value, frm.ByteA1.Value, frm.ByteH7.Value, frm.CPUPriority.Value})
                       Assert.Equal(4, frm.Baud.SelectedIndex)
                       Assert.True(frm.ByteA1.Hexadecimal)
                       frm.Close()
                   End Sub)
    End Sub

    ''' <summary>Opens the calibration through the monitoring form and runs check in it while its dialog is up.</summary>
    Private Sub Calibrate(ByVal ncd As NCD.NCDComponent, ByVal channels As Integer, ByVal check As Action(Of ACCurrentCalibration))
        Dim mon = Open(Of ACCurrentMonitoring)(ncd)
        mon.Channels.Value = channels
        WithDialog(Sub() mon.Calibrate.PerformClick(), check)
        mon.Close()
    End Sub

    <Fact>
    Public Sub CalibrationIsWrittenAndReadBackThroughTheMonitor()
        OnBoard("iosensor", Sub(board, ncd)
                       CType(board.I2C(42), Board.AcCurrentMonitor).Calibration = {401, 402, 403, 404, 405, 1000}
                       Calibrate(ncd, 6, Sub(cal)
                                             ' The dialog carries 84, twice the bus address 42 the
                                             ' monitor holds on the board, and it reads all six
                                             ' calibration values from the monitor.
                                             Assert.Equal(84D, cal.DeviceAddress)
                                             Assert.Equal(New Decimal() {401, 402, 403, 404, 405, 1000}, {cal.CAL1.Value, cal.CAL2.Value, cal.CAL3.Value, cal.CAL4.Value, cal.CAL5.Value, cal.CAL6.Value})
                                             cal.CAL1.Value = 440 : cal.CAL6.Value = 65535
                                             ' CAL1 is set to 1 after the write, so Read has to
                                             ' bring 440 back from the monitor.
                                             cal.WriteButton.PerformClick()
                                             cal.CAL1.Value = 1
                                             cal.ReadButton.PerformClick()
                                             Assert.Equal(440D, cal.CAL1.Value)
                                         End Sub)
                       Assert.Equal(New Integer() {440, 402, 403, 404, 405, 65535}, CType(board.I2C(42), Board.AcCurrentMonitor).Calibration)
                   End Sub)
    End Sub

    <Fact>
    Public Sub MonitorWithFewerChannelsShowsOnlyThose()
        OnBoard("iosensor", Sub(board, ncd)
                       CType(board.I2C(42), Board.AcCurrentMonitor).Calibration = {500, 501}
                       ' With two channels, only CAL1 and CAL2 are read; CAL3 keeps 440.
                       Calibrate(ncd, 2, Sub(cal) Assert.Equal(New Decimal() {500, 501, 440}, {cal.CAL1.Value, cal.CAL2.Value, cal.CAL3.Value}))
                   End Sub)
    End Sub

    <Fact>
    Public Sub CalculatorScalesTheErrantValue()
        OnUi(Sub()
                 Dim cal As New ACCurrentCalibration
                 cal.MeterReading.Value = 19250 : cal.SensorReading.Value = 20000 : cal.ErrantCalibrationValue.Value = 440
                 ' 440 × 19250 / 20000 is 423.5, which is shown as 423.
                 Assert.Equal("423", cal.Result.Text)
                 ' A sensor reading of 0 leaves the last result.
                 cal.SensorReading.Value = 0
                 Assert.Equal("423", cal.Result.Text)
             End Sub)
    End Sub
End Class
