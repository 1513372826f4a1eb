''' <summary>
''' Drives three forms through OnBoard with the fusion profile; OnBoard hands each check both the
''' board object and an open connection. Each test opens a form on that connection and works its
''' controls. It then checks the form's fields and the board's stored data, so values are checked in
''' both directions.
''' </summary>
Public Class OverviewTests

    <Fact>
    Public Sub OverviewShowsTheCountersAndKeepsThemCurrent()
        OnBoard("fusion", Sub(board, ncd)
                 ' Set before Open so the value is in place when the form loads.
                 frmBASE.FirmwareVersionSmall = 8
                 Dim frm = Open(Of frmoverview)(ncd)
                 Assert.Equal(255, frm.TriggerEvent.Items.Count)
                 Assert.Equal("12", frm.Counter1Value.Text)
                 Assert.Equal("250", frm.Counter16Value.Text)
                 Assert.Equal("1", frm.Counter3Bit2.Text)
                 Assert.Equal(Drawing.Color.Red, frm.Counter16Bit7.BackColor)
                 Assert.Equal("0", frm.Counter3Bit1.Text)
                 ' Counters(1) shows up in Counter2Value, so the label numbers run one above the
                 ' board index.
                 board.Counters(1) = 7
                 ' The form refreshes on its own, so Pump waits, with a 3000 limit, until the new
                 ' value appears.
                 Pump(Function() frm.Counter2Value.Text = "7", 3000)
                 Assert.Equal("7", frm.Counter2Value.Text)
                 frm.Close()
                 ' Closing the form must also disable its polling timer.
                 Assert.False(frm.Timer1.Enabled)
             End Sub)
    End Sub

    <Fact>
    Public Sub ViewerWritesABlockAndReadsItBack()
        OnBoard("fusion", Sub(board, ncd)
                 Dim frm = Open(Of frmTLEEBlockViewer)(ncd)
                 frm.Block.Value = 2700
                 frm.Value3.Text = "30"
                 frm.Value15.Text = "150"
                 frm.btnWrite.PerformClick()
                 ' The short pause gives the board time to store the write before the block is
                 ' checked.
                 Threading.Thread.Sleep(100)
                 Assert.Equal(150, board.TleeBlocks(2700)(15))
                 ' The fields are blanked first, so the values after the read can only have come
                 ' from the board.
                 frm.Value3.Text = ""
                 frm.Value15.Text = ""
                 frm.btnRead.PerformClick()
                 Assert.Equal("150", frm.Value15.Text)
                 Assert.Equal("30", frm.Value3.Text)
                 ' Value0 was never written and reads back as 0.
                 Assert.Equal("0", frm.Value0.Text)
                 frm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub TunnelledCommandIsAnsweredByTheNeighbour()
        OnBoard("fusion", Sub(board, ncd)
                 Dim frm = Open(Of frmTunnel)(ncd)
                 ' The address is eight space-separated bytes, and the reply must echo it in
                 ' RXAddress.
                 frm.Address.Text = "0 19 162 0 64 161 178 195"
                 frm.TXData.Text = "254 53 240 7"
                 frm.btnSend.PerformClick()
                 Assert.Equal("0 19 162 0 64 161 178 195", frm.RXAddress.Text)
                 Assert.Equal("0 8 0 3 128 129 160 0", frm.RXData.Text)
                 frm.Close()
             End Sub)
    End Sub
End Class
