''' <summary>
''' Drives the Fusion counter-event and evaluator panels against the fusion profile. Each test
''' checks that every edit reaches the board's TLEE blocks or extended bytes, and that a fresh panel
''' on the same connection reads the values back. The last test checks that the event controller
''' form opens these dialogs on its own connection. Each test sets the Shared FirmwareVersionSmall
''' to 8 before starting the board, and each panel gets its connection by property before Show.
''' </summary>
Public Class FusionEventTests

    <Fact>
    Public Sub CounterEventsAreStoredAndReadBack()
        frmBASE.FirmwareVersionSmall = 8
        OnBoard("fusion", Sub(board, ncd)
                 Dim frm As New frmFusionCounterEvents
                 ' No block at 2700 or above exists before the panel writes one, so the blocks
                 ' asserted below come from this panel alone.
                 Assert.Empty(board.TleeBlocks.Keys.Where(Function(k) k >= 2700))
                 frm.ALDAVOComponent1 = ncd
                 frm.DataSource = 3
                 frm.Show()
                 Application.DoEvents()
                 frm.CounterA.Value = 200
                 frm.Event1.SelectedIndex = 7
                 frm.CounterD.Value = 9
                 frm.Event24.SelectedIndex = 254
                 ' Turning to page 2 stores page 1. Block 2703 starts with counter A's 200, then
                 ' 0, 0 and event 1's index 7; event 24 lands at byte 14 of block 2719, and page
                 ' 2's counter A reads as 0.
                 frm.Page2.Checked = True
                 Application.DoEvents()
                 Assert.Equal(New Byte() {200, 0, 0, 7}, board.TleeBlocks(2703).Take(4).ToArray())
                 Assert.Equal(254, board.TleeBlocks(2719)(14))
                 Assert.Equal(0, frm.CounterA.Value)
                 ' Page 3's read fails, so the controls keep page 2's 42, which must not reach page 3.
                 frm.CounterA.Value = 42
                 ' TLEE answers are off only while page 3 is selected. Moving on to page 1 must
                 ' leave block 2767's first byte at 0 rather than 42.
                 board.Tlee = False
                 frm.Page3.Checked = True
                 board.Tlee = True
                 frm.Page1.Checked = True
                 Assert.Equal(0, board.TleeBlocks(2767)(0))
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
             End Sub)
    End Sub

    <Fact>
    Public Sub EvaluatorSettingsAreStoredAndReadBackAndItsLiveBitsShown()
        frmBASE.FirmwareVersionSmall = 8
        OnBoard("fusion", Sub(board, ncd)
                 board.EvaluatorBits(2) = New Byte() {0, 5}
                 Dim frm As New frmSetupEvaluationParametersDigitalTLEE
                 frm.NCDComponent1 = ncd
                 frm.Evaluator = 2
                 frm.Show()
                 Application.DoEvents()
                 ' A new evaluator starts OFF with its settings group hidden.
                 Assert.True(frm.EvalOFF.Checked)
                 Assert.False(frm.Sets.Visible)
                 frm.EvalON.Checked = True
                 ' Every change is written at once. EvalON sets extended byte 360 (296 + 64) to 1,
                 ' GEA2's index goes to byte 380, match value 2 goes to byte 2 of block 2618, and
                 ' the B7 OFF event goes to byte 15 of block 2634.
                 Assert.Equal(1, board.Extended(296 + 64))
                 frm.GEA2.SelectedIndex = 3
                 frm.MatchValue2.Value = 77
                 frm.EventBG2_OFF_B7.SelectedIndex = 12
                 Assert.Equal(3, board.Extended(315 + 64 + 1))
                 Assert.Equal(77, board.TleeBlocks(2618)(2))
                 Assert.Equal(12, board.TleeBlocks(2634)(15))
                 ' The board's live bits for evaluator 2 end in 5, which is binary 101, so B0 and
                 ' B2 show 1 while B1 and B7 show 0.
                 Pump(Function() frm.TextBox1.Text = "5", 3000)
                 Assert.Equal({"1", "0", "1", "0"}, {frm.B0L.Text, frm.B1L.Text, frm.B2L.Text, frm.B7L.Text})
                 frm.Close()

                 frm = New frmSetupEvaluationParametersDigitalTLEE
                 frm.NCDComponent1 = ncd
                 frm.Evaluator = 2
                 frm.Show()
                 Application.DoEvents()
                 Assert.True(frm.EvalON.Checked)
                 Assert.Equal(3, frm.GEA2.SelectedIndex)
                 Assert.Equal(77, frm.MatchValue2.Value)
                 Assert.Equal(12, frm.EventBG2_OFF_B7.SelectedIndex)
                 frm.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub TheEventControllerOpensTheEvaluatorChosenAndTheCounterNumbersOpenTheirEvents()
        frmBASE.FirmwareVersionSmall = 8
        Dim evaluator As frmSetupEvaluationParametersDigitalTLEE = Nothing
        Dim events As frmFusionCounterEvents = Nothing
        OnBoard("fusion", Sub(board, ncd)
                 Dim frm = Open(Of frmTaralistIIB_Fusion)(ncd)
                 frm.EvaluatorNumber.Value = 3
                 ' The dialog opened for evaluator 3 is captured so that its properties can be
                 ' checked after the board has stopped.
                 WithDialog(Of frmSetupEvaluationParametersDigitalTLEE)(Sub() frm.btnEvaluator.PerformClick(), Sub(f) evaluator = f)
                 WithDialog(Of frmFusionCounters)(Sub() frm.btnCounters.PerformClick(),
                                                  Sub(counters) WithDialog(Of frmFusionCounterEvents)(Sub() Click(counters.Label35), Sub(f) events = f))
                 frm.Close()
                 Assert.Same(ncd, evaluator.NCDComponent1)
                 Assert.Same(ncd, events.ALDAVOComponent1)
             End Sub)
        ' These are read from the closed forms: evaluator 3 is opened as Evaluator 2, and the
        ' label opens counter 4's events with DataSource 3.
        Assert.Equal(2, evaluator.Evaluator)
        Assert.Equal(3, events.DataSource)
        Assert.StartsWith("Counter 4 Events", events.CounterSelection.Text)
    End Sub
End Class
