Public Class FusionEventTests

    <Fact>
    Public Sub CounterEventsAreStoredAndReadBack()
        Dim server = StartBoard("fusion")
        frmBASE.FirmwareVersionSmall = 8
        OnUi(Sub()
                 Dim ncd = Connect(server.Port)
                 Dim frm As New frmFusionCounterEvents
                 Assert.Empty(server.Board.TleeBlocks.Keys.Where(Function(k) k >= 2700))
                 frm.ALDAVOComponent1 = ncd
                 frm.DataSource = 3
                 frm.Show()
                 Application.DoEvents()
                 frm.CounterA.Value = 200
                 frm.Event1.SelectedIndex = 7
                 frm.CounterD.Value = 9
                 frm.Event24.SelectedIndex = 254
                 frm.Page2.Checked = True
                 Application.DoEvents()
                 Assert.Equal(New Byte() {200, 0, 0, 7}, server.Board.TleeBlocks(2703).Take(4).ToArray())
                 Assert.Equal(254, server.Board.TleeBlocks(2719)(14))
                 Assert.Equal(0, frm.CounterA.Value)
                 frm.Close()

                 frm = New frmFusionCounterEvents
                 frm.ALDAVOComponent1 = ncd
                 frm.DataSource = 3
                 frm.Show()
                 Application.DoEvents()
                 Assert.Equal(200, frm.CounterA.Value)
                 Assert.Equal(7, frm.Event1.SelectedIndex)
                 Assert.Equal(9, frm.CounterD.Value)
                 Assert.Equal(254, frm.Event24.SelectedIndex)
                 frm.Close()
                 ncd.ClosePort()
             End Sub)
        server.Stop()
    End Sub
End Class
