''' <summary>The KFX panel against the enhanced board and the MirW panel against the mirw board.</summary>
Public Class KeyFobPanelTests

    <Fact>
    Public Sub KfxStoredConfigurationReadsBack()
        OnBoard("enhanced", Sub(board, ncd)
                 Dim frm = Open(Of frmKFXSetup)(ncd)
                 ' Opening the panel puts the board into configuration mode, and closing it
                 ' returns the board to run mode.
                 Assert.Equal(Board.Configuration, board.Mode)
                 ' These opening values are read from the enhanced profile's EEPROM.
                 Assert.Equal({3D, "254", "111", "1"}, {frm.TX4C.Value, frm.M4C1.Text, frm.M4C2.Text, frm.M4C3.Text})
                 Assert.True(frm.API.Checked)
                 Assert.False(frm.Changes_Not_Stored_Timer.Enabled)
                 ' Set9 counts as an unstored change and starts the warning timer; storing stops
                 ' it.
                 frm.Set9.PerformClick()
                 Assert.True(frm.Changes_Not_Stored_Timer.Enabled)
                 frm.M8O9.Text = "77"
                 frm.RA.Checked = True
                 frm.KeyFobButtons.SelectedIndex = 4
                 frm.LED8.Value = 9
                 frm.Ref8.Checked = True
                 ' Store writes the whole panel, which puts M8O9's 77 at EEPROM byte 175.
                 frm.btnStoreMemory.PerformClick()
                 Assert.False(frm.Changes_Not_Stored_Timer.Enabled)
                 frm.Close()
                 Assert.Equal(Board.Run, board.Mode)
                 Assert.Equal(77, board.Eeprom(175))

                 frm = Open(Of frmKFXSetup)(ncd)
                 ' After Set9, TX1C and TX8O both read back as 9.
                 Assert.Equal({9D, 9D, "77"}, {frm.TX1C.Value, frm.TX8O.Value, frm.M8O9.Text})
                 Assert.True(frm.RA.Checked)
                 Assert.Equal({4, 9}, {frm.KeyFobButtons.SelectedIndex, CInt(frm.LED8.Value)})
                 ' The Ref boxes read back with 1 and 8 set and 2 clear. Ticking 2 and then
                 ' reading memory clears it again.
                 Assert.True(frm.Ref8.Checked And frm.Ref1.Checked And Not frm.Ref2.Checked)
                 frm.Ref2.Checked = True
                 frm.btnReadMemory.PerformClick()
                 Assert.False(frm.Ref2.Checked)
                 frm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub KfxCommandBuiltLandsInChannelBoxes()
        OnBoard("enhanced", Sub(board, ncd)
                 Dim frm = Open(Of frmKFXSetup)(ncd)
                 WithDialog(Of frmKFX_Commands)(Sub() frm.Setup4.PerformClick(),
                                                Sub(cmd)
                                                    ' With a timed relay event chosen, the hours show as
                                                    ' byte 5.
                                                    cmd.TriggerEvent.SelectedItem = "Activate a Relay for a Period of Time"
                                                    cmd.SetHours.Value = 2
                                                    Assert.Equal("2", cmd.Byte5.Text)
                                                    cmd.TriggerEvent.SelectedItem = "Relay Flasher On"
                                                    ' After passing through the flasher to a plain relay
                                                    ' on, relay 0 puts 108 in byte 3; relay 5 then gives
                                                    ' 113, which is 108 + 5.
                                                    cmd.TriggerEvent.SelectedItem = "Turn a Relay On"
                                                    cmd.SetRelay.Value = 0
                                                    Assert.Equal("108", cmd.Byte3.Text)
                                                    cmd.SetRelay.Value = 5
                                                    cmd.SetBank.Value = 2
                                                    cmd.OK.PerformClick()
                                                End Sub)
                 ' OK fills the channel that Setup4 serves: TX2O takes the count 3, and M2O1 to
                 ' M2O4 take 254, 113, the bank 2 and 0.
                 Assert.Equal(3D, frm.TX2O.Value)
                 Assert.Equal({"254", "113", "2", "0"}, {frm.M2O1.Text, frm.M2O2.Text, frm.M2O3.Text, frm.M2O4.Text})
                 frm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub KfxBarsShowTheInputLevels()
        OnBoard("enhanced", Sub(board, ncd)
                 Dim frm = Open(Of frmKFXSetup)(ncd)
                 Dim bars = {frm.AD1, frm.AD2, frm.AD3, frm.AD4, frm.AD5, frm.AD6, frm.AD7, frm.AD8}
                 ' Pump never stops early here. It lets 1.2 s of timers run so the bars take the
                 ' board's analog levels, and it does so again after the levels change.
                 Pump(Function() False, 1200)
                 Assert.Equal(board.Analog.Select(Function(v) CInt(v)), bars.Select(Function(b) b.Value))
                 board.Analog = {200, 1, 2, 3, 4, 5, 6, 7}
                 Pump(Function() False, 1200)
                 Assert.Equal(board.Analog.Select(Function(v) CInt(v)), bars.Select(Function(b) b.Value))
                 frm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub MirwStoredConfigurationReadsBack()
        OnBoard("mirw", Sub(board, ncd)
                 Dim frm = Open(Of frmMirWSetup)(ncd)
                 ' As with the KFX panel, opening puts the board in configuration mode. This
                 ' profile starts with transmitter type index 1, bank monitor 2 and time slot
                 ' interval 1.
                 Assert.Equal(Board.Configuration, board.Mode)
                 Assert.True(frm.API.Checked)
                 Assert.Equal(1, frm.TXType1.SelectedIndex)
                 Assert.Equal({2D, 1D}, {frm.BankMonitor.Value, frm.TimeSlotInterval.Value})
                 frm.RA.Checked = True
                 ' Type index 2 reads back as Smart Mode, and M5C4's 12 is stored at EEPROM byte
                 ' 100.
                 frm.TXType1.SelectedIndex = 2
                 frm.BankMonitor.Value = 4
                 frm.TimeSlotInterval.Value = 184
                 frm.TX5C.Value = 4
                 frm.M5C4.Text = "12"
                 frm.LED1.Value = 9
                 frm.Ref2.Checked = True
                 frm.btnStoreMemory.PerformClick()
                 frm.Close()
                 Assert.Equal(12, board.Eeprom(100))

                 frm = Open(Of frmMirWSetup)(ncd)
                 Assert.True(frm.RA.Checked)
                 Assert.Equal("Smart Mode", frm.TXType1.Text)
                 Assert.Equal({4D, 184D, 4D, 9D}, {frm.BankMonitor.Value, frm.TimeSlotInterval.Value, frm.TX5C.Value, frm.LED1.Value})
                 Assert.Equal("12", frm.M5C4.Text)
                 Assert.True(frm.Ref2.Checked)
                 frm.Ref4.Checked = True
                 ' Reading memory discards the unstored Ref4 tick.
                 frm.btnReadMemory.PerformClick()
                 Assert.False(frm.Ref4.Checked)
                 frm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub BankSystemOffersOnlyRaw()
        OnBoard("enhanced", Sub(board, ncd)
                 ' With EEPROM byte 9 at 10, both panels force RAW and disable API and RA.
                 board.Eeprom(9) = 10
                 Dim kfx = Open(Of frmKFXSetup)(ncd)
                 Assert.True(kfx.RAW.Checked And Not kfx.API.Enabled And Not kfx.RA.Enabled)
                 kfx.Close()
             End Sub)
        OnBoard("mirw", Sub(board, ncd)
                 board.Eeprom(9) = 10
                 Dim mirw = Open(Of frmMirWSetup)(ncd)
                 Assert.True(mirw.RAW.Checked And Not mirw.API.Enabled And Not mirw.RA.Enabled)
                 mirw.Close()
             End Sub)
    End Sub
End Class
