Imports System.Reflection

''' <summary>
''' The E3C, potentiometer, scratchpad, AD8 limit and timer calibration panels of an enhanced ProXR
''' controller, against the enhanced profile; the AD8 limits against the mirw profile, where the
''' main window opens them (bit 32 of feature byte E).
''' </summary>
Public Class EnhancedPanelsTests

    ''' <summary>Runs body against the board of profile with the main window's API flag set.</summary>
    Private Sub Panel(ByVal body As Action(Of Board, NCD.NCDComponent), Optional ByVal profile As String = "enhanced")
        OnBoard(profile, Sub(board, ncd)
                                ' OnBoard has already set the API flag. MirW is cleared here too
                                ' because it is a Shared flag on the main window's type, so a
                                ' value left by an earlier test would still be set; tests in this
                                ' assembly run one after another.
                                frmBASE.MirW = False
                                body(board, ncd)
                            End Sub)
    End Sub

    ''' <summary>Moves a scroll bar as the user does, raising its Scroll event.</summary>
    Private Sub Scroll(ByVal bar As ScrollBar, ByVal value As Integer)
        ' Setting Value alone raises ValueChanged but not Scroll, so the protected OnScroll is
        ' invoked by reflection afterwards, with the new value already in place for handlers that
        ' read bar.Value.
        bar.Value = value
        GetType(ScrollBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(bar, {New ScrollEventArgs(ScrollEventType.ThumbPosition, value)})
    End Sub

    <Fact>
    Public Sub E3CShowsTheNumberEnablesOneDeviceAndDisablesAll()
        Panel(Sub(board, ncd)
                  Dim frm = Open(Of frmE3C)(ncd)
                  ' The panel shows 7 on opening. Of the two numbers enabled below, only 7 turns
                  ' the board's E3C state on; 12 leaves it off.
                  Assert.Equal("7", frm.TextBox3.Text)
                  frm.chkE3CHint.Checked = True
                  frm.E3C.Value = 12
                  frm.btnEnableSelectedOnly.PerformClick()
                  Assert.False(board.E3CEnabled)
                  frm.E3C.Value = 7
                  frm.btnEnableSelectedOnly.PerformClick()
                  Assert.True(board.E3CEnabled)
                  frm.DisableAll.PerformClick()
                  ' Disable-all is asserted only after events have been pumped for up to 2 s, so
                  ' the board's state may change after the click returns.
                  Pump(Function() Not board.E3CEnabled, 2000)
                  Assert.False(board.E3CEnabled)
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub DiscoveryListsTheNetworkAndTestsARange()
        Panel(Sub(board, ncd)
                  Dim e3c = Open(Of frmE3C)(ncd)
                  e3c.chkE3CHint.Checked = True
                  ' The expected transmit text below is in format 0: decimal values, each followed
                  ' by a space.
                  NCDLib.SetStringFormat(0)
                  WithDialog(Of frmE3CDiscovery)(Sub() e3c.DiscoverE3C.PerformClick(),
                      Sub(frm)
                          ' Discover2's click does not return until discovery is cancelled. This
                          ' timer fires while discovery keeps the message loop running and presses
                          ' Cancel after 1.5 s, so the click returns and the asserts run.
                          Dim cancel As New Timer With {.Interval = 1500}
                          AddHandler cancel.Tick, Sub()
                                                      cancel.Stop()
                                                      frm.CancelDiscovery.PerformClick()
                                                  End Sub
                          cancel.Start()
                          frm.Discover2.PerformClick()
                          ' The panel runs in API mode, so its discovery sends the request framed.
                          Assert.Equal("170 3 254 247 2 164 ", NCDLib.GetLastTransmitString())
                          ' Entries are padded, so trailing spaces are trimmed before comparing.
                          ' The board answers as devices 3, 7 and 12.
                          Assert.Equal({"003   Pump House", "007   Bench Controller", "012   Gate Opener"},
                                       frm.Devices.Items.Cast(Of String).Select(Function(i) i.TrimEnd()).ToArray())
                          Assert.True(frm.Discover.Enabled)
                          ' Picking the third entry, device 012, hands 12 back to the E3C panel's
                          ' number and its text box.
                          frm.Devices.SelectedIndex = 2
                          Assert.Equal(12, e3c.E3C.Value)
                          Assert.Equal("12", e3c.TextBox3.Text)

                          frm.StartE3CDevice.Value = 2
                          frm.StopE3CDevice.Value = 8
                          frm.TestRange.PerformClick()
                          ' The first click returns while the range test keeps running on the
                          ' form's events. Pump waits up to 10 s for device 2's failure line, and
                          ' the second click is made once it appears.
                          Pump(Function() frm.txtFail.Text.Contains("2 Failed"), 10000)
                          frm.TestRange.PerformClick()
                          Dim failed = frm.txtFail.Lines.Where(Function(l) l <> "").ToArray()
                          ' Devices 3 and 7 answer, so they leave no line, and 12 lies outside 2
                          ' to 8. The failures run 4, 5, 6, 8 and then 2; blank lines are filtered
                          ' out first.
                          Assert.Equal({"4 Failed", "5 Failed", "6 Failed", "8 Failed", "2 Failed"}, failed)
                          frm.ClearList.PerformClick()
                          Assert.Equal("", frm.txtFail.Text)
                      End Sub)
                  e3c.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub PotentiometerIsSetStoredAndLoaded()
        Panel(Sub(board, ncd)
                  Dim frm = Open(Of frmPOT)(ncd)
                  ' Choosing pot 2 and moving the value bar writes 77 to that pot at once, with no
                  ' button press.
                  Scroll(frm.PotSelect, 2)
                  Scroll(frm.PotValue, 77)
                  Assert.Equal(77, board.Pots(2))
                  ' Store copies the live value into the power-up value. Moving the bar to 5
                  ' afterwards changes only the live pot, and Load brings 77 back to both the bar
                  ' and the board.
                  frm.StorePot.PerformClick()
                  Assert.Equal(77, board.PotPowerUp(2))
                  Scroll(frm.PotValue, 5)
                  Assert.Equal(5, board.Pots(2))
                  frm.LoadPot.PerformClick()
                  Assert.Equal(77, frm.PotValue.Value)
                  Assert.Equal(77, board.Pots(2))
                  ' With SelectAll checked, one scroll sets every pot on the board to 9.
                  frm.SelectAll.Checked = True
                  Scroll(frm.PotValue, 9)
                  Assert.True(board.Pots.All(Function(v) v = 9))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub ScratchpadIsReadAndWrittenInDecimalAndHex()
        Panel(Sub(board, ncd)
                  Dim frm = Open(Of frmDeviceMemory)(ncd)
                  ' PubMemN shows scratchpad location N-1. PubMem3 shows location 2, which the
                  ' profile holds at 3, and storing 200 there lands in Scratchpad(2).
                  Assert.Equal("3", frm.PubMem3.Text)
                  frm.PubMem3.Text = "200"
                  frm.btnStoreMemory.PerformClick()
                  Assert.Equal(200, board.Scratchpad(2))
                  ' Switching to hex reformats the shown values: 200 becomes C8, typed AB is
                  ' stored as 171, and a board value of 99 reads back as 63.
                  frm.rdHex.Checked = True
                  Assert.Equal("C8", frm.PubMem3.Text)
                  frm.PubMem4.Text = "AB"
                  frm.btnStoreMemory.PerformClick()
                  Assert.Equal(171, board.Scratchpad(3))
                  board.Scratchpad(0) = 99
                  frm.btnReadMemory.PerformClick()
                  Assert.Equal("63", frm.PubMem1.Text)
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub ProtectedScratchpadIsWrittenInConfigurationMode()
        Panel(Sub(board, ncd)
                  ' EEPROM byte 0 is set to 2 and the board is put in configuration mode. In that
                  ' state the write of 42 must still reach the eighth location, Scratchpad(7).
                  board.Eeprom(0) = 2
                  board.Mode = Controller.Board.Configuration
                  Dim frm = Open(Of frmDeviceMemory)(ncd)
                  frm.PubMem8.Text = "42"
                  frm.btnStoreMemory.PerformClick()
                  Assert.Equal(42, board.Scratchpad(7))
                  frm.Close()
              End Sub)
    End Sub

    <Fact>
    Public Sub AD8LimitsAreStoredAndReadBackAndInputsShowLive()
        Panel(Sub(board, ncd)
                  ' Channel 8's limit type is erased, so its combo is left without a selection.
                  board.Eeprom(199) = 255
                  ' Channel 1's type reads as index 0 and channel 2's as 1; channel 1's limits
                  ' read 50 and 200.
                  Dim frm = Open(Of frmAD8_Basic_Limits)(ncd)
                  Assert.Equal({0, 1}, {frm.LimitType1.SelectedIndex, frm.LimitType2.SelectedIndex})
                  Assert.Equal({50D, 200D}, {frm.LL1.Value, frm.UL1.Value})
                  ' The inputs are read live, so the test pumps for up to 3 s until channel 8's
                  ' bar reaches 255.
                  Pump(Function() frm.AD8.Value = 255, 3000)
                  Assert.Equal({32, 255}, {frm.AD2.Value, frm.AD8.Value})
                  ' A lower limit of 250 does not survive the change to type 1, which leaves it at
                  ' 199.
                  frm.LL1.Value = 250
                  frm.LimitType1.SelectedIndex = 1
                  Assert.Equal(199D, frm.LL1.Value)
                  frm.UL3.Value = 7
                  frm.StoreSettings.PerformClick()
                  frm.Close()

                  Dim again = Open(Of frmAD8_Basic_Limits)(ncd)
                  Assert.Equal(1, again.LimitType1.SelectedIndex)
                  Assert.Equal({199D, 7D}, {again.LL1.Value, again.UL3.Value})
                  ' The stored bytes sit at 192 (channel 1's type), 200 (LL1) and 210 (UL3), and
                  ' at 199 (channel 8's type), which is now written as 0 over the erased 255.
                  Assert.Equal({1, 199, 7, 0}, {CInt(board.Eeprom(192)), board.Eeprom(200), board.Eeprom(210), board.Eeprom(199)})
                  again.Close()
              End Sub, "mirw")
    End Sub

    <Fact>
    Public Sub CalibrationIsSetAndReadBackAndTimersAreMeasured()
        Panel(Sub(board, ncd)
                  Dim frm = Open(Of frmTimerCalibration)(ncd)
                  Assert.Equal("10000", frm.TextBox3.Text)
                  ' A five second test lasts one second at a fifth of the board's clock rate.
                  frm.TimeCalSlider.Value = 2000
                  ' Storing, moving the slider to 100 and then reading shows that the slider is
                  ' set from the board, which holds 2000.
                  frm.StoreCal.PerformClick()
                  frm.TimeCalSlider.Value = 100
                  frm.ReadCal.PerformClick()
                  Assert.Equal(2000, frm.TimeCalSlider.Value)
                  Assert.Equal(2000, board.TimerCalibration)
                  ' Each test button reports "Duration: " followed by seconds. Substring(10) skips
                  ' those ten characters, and the range leaves 0.4 s either side of the expected
                  ' one second.
                  For Each test In {frm.TestCal1, frm.TestCal2}
                      test.PerformClick()
                      Assert.StartsWith("Duration: ", frm.TextBox1.Text)
                      Dim seconds = CDbl(frm.TextBox1.Text.Substring(10))
                      Assert.InRange(seconds, 0.6, 1.4)
                  Next
                  ' A blank EEPROM reads 65535, above the slider's range.
                  board.TimerCalibration = 65535
                  frm.ReadCal.PerformClick()
                  ' After reading 65535, the slider is left at its Maximum.
                  Assert.Equal(frm.TimeCalSlider.Maximum, frm.TimeCalSlider.Value)
                  frm.Close()
                  ' Closing the panel leaves no timer test running on the board.
                  Assert.False(board.TimerTest)
              End Sub)
    End Sub
End Class
