''' <summary>
''' Exercises the I2C device tester and the ADS7828 and MCP23017 panels it hosts, against the fusion
''' profile. WithTester opens the tester for each test and closes it afterwards. The chip panels are
''' built with the tester as their log window and with its connection, and they read or write the
''' board's chips by bus address. Choose clears the tree's selection before selecting a device, so
''' picking the same node again still counts as a new selection that opens its dialog.
''' </summary>
Public Class I2CTesterTests

    ''' <summary>The tester as frmBASE opens it on a Fusion in API mode, against the Fusion stand-in.</summary>
    Private Sub WithTester(ByVal body As Action(Of frmI2CDeviceTester, Board))
        OnBoard("fusion", Sub(board, ncd)
                              Dim tester As New frmI2CDeviceTester
                              tester.NCDComponent1 = ncd
                              tester.Show()
                              Application.DoEvents()
                              body(tester, board)
                              tester.Close()
                          End Sub)
    End Sub

    ''' <summary>Selects a device in the tree and runs body in the dialog it opens, then closes that.</summary>
    Private Sub Choose(ByVal tester As frmI2CDeviceTester, ByVal device As String, ByVal body As Action(Of Form))
        tester.Samples.SelectedNode = Nothing
        ' WithDialog's type is inferred as Form from body, so whichever modal form the selection
        ' opens is taken.
        WithDialog(Sub() tester.Samples.SelectedNode = tester.Samples.Nodes.Find(device, True).First(), body)
    End Sub

    <Fact>
    Public Sub ReadChannelShowsTheChipValue()
        WithTester(Sub(tester, board)
                       ' Channel 5 of the chip at 0x48 is set directly on the board, and the AD8
                       ' panel shows it as read.
                       CType(board.I2C(&H48), Board.Ads7828).Channels(5) = 1234
                       Dim ad8 As New frmADS7828_I2CAD8 With {.logWin = tester, .NCDComponent1 = tester.NCDComponent1}
                       ad8.Show()
                       ad8.btnReadCh5.PerformClick()
                       Assert.Equal("1234", ad8.lbCh5.Text)
                       Dim ad24 As New frmADS7828_I2CAD24 With {.logWin = tester, .NCDComponent1 = tester.NCDComponent1}
                       ad24.Show()
                       ad24.btnReadCh1_3.PerformClick()
                       Assert.Equal("3000", ad24.lbCh1_3.Text)
                       Assert.False(ad24._ERROR.Visible)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AbsentChipShowsTheErrorText()
        WithTester(Sub(tester, board)
                       Dim ad8 As New frmADS7828_I2CAD8 With {.logWin = tester, .NCDComponent1 = tester.NCDComponent1}
                       ad8.Show()
                       ' No chip answers at address 80, so the read shows -1 and makes the error
                       ' label visible.
                       ad8.Address.Value = 80
                       ad8.btnReadCh0.PerformClick()
                       Assert.Equal("-1", ad8.lbCh0.Text)
                       Assert.True(ad8._ERROR.Visible)
                       Assert.StartsWith("ERROR: I2C Device Did Not Acknowledge.", ad8._ERROR.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub RelayBoxesSetTheExpandersAndReadShowsThem()
        WithTester(Sub(tester, board)
                       Dim chip1 = CType(board.I2C(&H20), Board.Mcp23017), chip2 = CType(board.I2C(&H21), Board.Mcp23017)
                       Dim r32 As New frmMCP23017_I2CR32X With {.logWin = tester, .NCDComponent1 = tester.NCDComponent1}
                       r32.Show()
                       ' Setup writes 0 to registers 0 and 1 of both expanders, at 0x20 and 0x21.
                       r32.btnSetup.PerformClick()
                       Assert.Equal(New Byte() {0, 0}, chip1.Registers.Take(2))
                       Assert.Equal(New Byte() {0, 0}, chip2.Registers.Take(2))
                       ' Ticking box 3 sets bit 2 of chip 1's register 0x12, so it holds 4.
                       Click(r32.CheckBox3)
                       Assert.Equal(4, chip1.Registers(&H12))
                       ' No expander answers at 40, so the read leaves the boxes as they are.
                       r32.Address.Value = 40
                       r32.btnRead1.PerformClick()
                       Assert.Equal({True, False}, {r32.CheckBox3.Checked, r32.CheckBox4.Checked})
                       r32.Address.Value = 32
                       ' The R5 box is found as the box in GroupBox5 whose left edge lies within
                       ' 10 pixels of the R5 label. Ticking it sets bit 4 of register 0x13, giving
                       ' 0x10.
                       Dim r5 = r32.GroupBox5.Controls.OfType(Of Label)().Single(Function(l) l.Text = "R5")
                       Click(r32.GroupBox5.Controls.OfType(Of CheckBox)().Single(Function(b) System.Math.Abs(b.Left - r5.Left) < 10))
                       Assert.Equal(&H10, chip1.Registers(&H13))
                       ' All-on for group 4 writes 0xFF to chip 2's register 0x13.
                       r32.btnAllOn4.PerformClick()
                       Assert.Equal(&HFF, chip2.Registers(&H13))
                       ' 0x81 is binary 1000 0001, so reading group 3 ticks boxes 17 and 24 (bits
                       ' 0 and 7) and leaves 18 clear.
                       chip2.Registers(&H12) = &H81
                       r32.btnRead3.PerformClick()
                       Assert.Equal({True, False, True}, {r32.CheckBox17.Checked, r32.CheckBox18.Checked, r32.CheckBox24.Checked})
                   End Sub)
    End Sub

    <Fact>
    Public Sub TreeOpensThePanelAndTheLogShowsEachFormat()
        WithTester(Sub(tester, board)
                       ' Each pair holds a data type index and a data format index, and each read
                       ' logs one line in order. The expected lines end with an empty one because
                       ' the log ends with a line break.
                       Dim formats = {Tuple.Create(0, 0), Tuple.Create(1, 0), Tuple.Create(2, 1)}
                       For Each f In formats
                           tester.cmbDataType.SelectedIndex = f.Item1
                           tester.cmbDataFormat.SelectedIndex = f.Item2
                           Choose(tester, "ADS7828_I2CAD8", Sub(dialog) CType(dialog, frmADS7828_I2CAD8).btnReadCh1.PerformClick())
                       Next
                       Assert.Equal({"Command:(Hex) W 48 C0 ", "Command:(Hex) AA 06 BC 32 02 90 C0 02 F2 ",
                                     "Command:(Dec) 188 050 002 144 192 002 ", ""}, tester.txtLog.Lines)
                       tester.btnClear.PerformClick()
                       Assert.Equal("", tester.txtLog.Text)
                   End Sub)
    End Sub
End Class
