' Sets up the form when it opens. It first collects the transmit controls, the output grid
' controls and the LEDs into lists where each position encodes a channel and a state, then calls
' ReadMemory, LockConfigurationMode and CheckMode in that order before clearing FormLoading. Next
' it reads a system code with GetEE(9) to decide whether the bank restrictions apply, and for API
' or RAW it rebuilds the trigger-type list. BuildArrays must run before anything indexes these
' lists, because they start out filled only by its calls.
Partial Public Class frmMirWSetup
    Inherits System.Windows.Forms.Form

#Region "Form Load"
    ''' <summary>
    ''' Runs once when the form first loads. The four setup calls run before FormLoading is cleared,
    ''' so code that checks that flag treats their work as part of loading. The bank override and
    ''' the trigger-list rebuild below run after the flag is cleared.
    ''' </summary>
    Private Sub frmMirWSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Are we running the API?
        If UsingAPI Then Me.Text &= " (API Mode)"

        ' BuildArrays goes first so the lists are filled before the calls that follow. It only
        ' appends, so a second call would add a second copy of every control.
        BuildArrays()
        ReadMemory()
        LockConfigurationMode()
        CheckMode()

        FormLoading = False

        ' CInt converts whatever GetEE(9) returns, and a value that cannot become an integer
        ' throws here and ends the handler. Only codes 10 and 15 take the bank branch; any other
        ' code leaves the mode controls as the earlier calls set them.
        Dim SystemCode = CInt(GetEE(9))
        'BANKS
        If SystemCode = 10 Or SystemCode = 15 Then
            ' Bank systems are held to RAW. RA and API are disabled so neither can be chosen, RAW
            ' is checked, BankMonitor is zeroed and GroupBox9 is disabled.
            RA.Enabled = False
            API.Enabled = False
            RAW.Checked = True
            BankMonitor.Value = 0
            GroupBox9.Enabled = False
        End If

        ' This runs after the bank override, so bank systems always get the two-item list. With RA
        ' checked, the list keeps whatever items it already had. The choice read from the device
        ' is selected again in the rebuilt list.
        If API.Checked Or RAW.Checked Then
            ' The index is saved before Clear because clearing removes the selection. A saved 0 or
            ' 1 selects the same position in the new list. A saved -1 leaves nothing selected, and
            ' a saved 2 or more has no matching entry among the two items.
            Dim TriggerMethod As Integer = TXType1.SelectedIndex
            TXType1.Items.Clear()
            TXType1.Items.Add("State Change")
            TXType1.Items.Add("Time Slot")
            TXType1.SelectedIndex = TriggerMethod
        End If
    End Sub

    ''' <summary>
    ''' Collects designer controls into lists whose order carries meaning. It never clears them, so
    ''' it belongs in a single call during load.
    ''' </summary>
    Public Sub BuildArrays()
        ' Entries alternate C then O for each channel. Channel n's C control sits at index 2*(n-1)
        ' and its O control at 2*(n-1)+1, so TX3C is index 4 and TX3O is index 5.
        BytesToTransmit.Add(TX1C)
        BytesToTransmit.Add(TX1O)
        BytesToTransmit.Add(TX2C)
        BytesToTransmit.Add(TX2O)
        BytesToTransmit.Add(TX3C)
        BytesToTransmit.Add(TX3O)
        BytesToTransmit.Add(TX4C)
        BytesToTransmit.Add(TX4O)
        BytesToTransmit.Add(TX5C)
        BytesToTransmit.Add(TX5O)
        BytesToTransmit.Add(TX6C)
        BytesToTransmit.Add(TX6O)
        BytesToTransmit.Add(TX7C)
        BytesToTransmit.Add(TX7O)
        BytesToTransmit.Add(TX8C)
        BytesToTransmit.Add(TX8O)

        'Output Channel 1 Tables
        OutputChannel_1_Closed.Add(M1C1)
        ' Each closed list holds nine controls in order, so M1Ck sits at index k-1, which puts
        ' M1C9 at index 8.
        OutputChannel_1_Closed.Add(M1C2)
        OutputChannel_1_Closed.Add(M1C3)
        OutputChannel_1_Closed.Add(M1C4)
        OutputChannel_1_Closed.Add(M1C5)
        OutputChannel_1_Closed.Add(M1C6)
        OutputChannel_1_Closed.Add(M1C7)
        OutputChannel_1_Closed.Add(M1C8)
        OutputChannel_1_Closed.Add(M1C9)
        ' The open list mirrors the closed list slot for slot. Index k-1 in either list holds the
        ' control numbered k.
        OutputChannel_1_Open.Add(M1O1)
        OutputChannel_1_Open.Add(M1O2)
        OutputChannel_1_Open.Add(M1O3)
        OutputChannel_1_Open.Add(M1O4)
        OutputChannel_1_Open.Add(M1O5)
        OutputChannel_1_Open.Add(M1O6)
        OutputChannel_1_Open.Add(M1O7)
        OutputChannel_1_Open.Add(M1O8)
        OutputChannel_1_Open.Add(M1O9)
        'Output Channel 2 Tables
        OutputChannel_2_Closed.Add(M2C1)
        OutputChannel_2_Closed.Add(M2C2)
        OutputChannel_2_Closed.Add(M2C3)
        OutputChannel_2_Closed.Add(M2C4)
        OutputChannel_2_Closed.Add(M2C5)
        OutputChannel_2_Closed.Add(M2C6)
        OutputChannel_2_Closed.Add(M2C7)
        OutputChannel_2_Closed.Add(M2C8)
        OutputChannel_2_Closed.Add(M2C9)
        OutputChannel_2_Open.Add(M2O1)
        OutputChannel_2_Open.Add(M2O2)
        OutputChannel_2_Open.Add(M2O3)
        OutputChannel_2_Open.Add(M2O4)
        OutputChannel_2_Open.Add(M2O5)
        OutputChannel_2_Open.Add(M2O6)
        OutputChannel_2_Open.Add(M2O7)
        OutputChannel_2_Open.Add(M2O8)
        OutputChannel_2_Open.Add(M2O9)
        'Output Channel 3 Tables
        OutputChannel_3_Closed.Add(M3C1)
        OutputChannel_3_Closed.Add(M3C2)
        OutputChannel_3_Closed.Add(M3C3)
        OutputChannel_3_Closed.Add(M3C4)
        OutputChannel_3_Closed.Add(M3C5)
        OutputChannel_3_Closed.Add(M3C6)
        OutputChannel_3_Closed.Add(M3C7)
        OutputChannel_3_Closed.Add(M3C8)
        OutputChannel_3_Closed.Add(M3C9)
        OutputChannel_3_Open.Add(M3O1)
        OutputChannel_3_Open.Add(M3O2)
        OutputChannel_3_Open.Add(M3O3)
        OutputChannel_3_Open.Add(M3O4)
        OutputChannel_3_Open.Add(M3O5)
        OutputChannel_3_Open.Add(M3O6)
        OutputChannel_3_Open.Add(M3O7)
        OutputChannel_3_Open.Add(M3O8)
        OutputChannel_3_Open.Add(M3O9)
        'Output Channel 4 Tables
        OutputChannel_4_Closed.Add(M4C1)
        OutputChannel_4_Closed.Add(M4C2)
        OutputChannel_4_Closed.Add(M4C3)
        OutputChannel_4_Closed.Add(M4C4)
        OutputChannel_4_Closed.Add(M4C5)
        OutputChannel_4_Closed.Add(M4C6)
        OutputChannel_4_Closed.Add(M4C7)
        OutputChannel_4_Closed.Add(M4C8)
        OutputChannel_4_Closed.Add(M4C9)
        OutputChannel_4_Open.Add(M4O1)
        OutputChannel_4_Open.Add(M4O2)
        OutputChannel_4_Open.Add(M4O3)
        OutputChannel_4_Open.Add(M4O4)
        OutputChannel_4_Open.Add(M4O5)
        OutputChannel_4_Open.Add(M4O6)
        OutputChannel_4_Open.Add(M4O7)
        OutputChannel_4_Open.Add(M4O8)
        OutputChannel_4_Open.Add(M4O9)
        'Output Channel 5 Tables
        OutputChannel_5_Closed.Add(M5C1)
        OutputChannel_5_Closed.Add(M5C2)
        OutputChannel_5_Closed.Add(M5C3)
        OutputChannel_5_Closed.Add(M5C4)
        OutputChannel_5_Closed.Add(M5C5)
        OutputChannel_5_Closed.Add(M5C6)
        OutputChannel_5_Closed.Add(M5C7)
        OutputChannel_5_Closed.Add(M5C8)
        OutputChannel_5_Closed.Add(M5C9)
        OutputChannel_5_Open.Add(M5O1)
        OutputChannel_5_Open.Add(M5O2)
        OutputChannel_5_Open.Add(M5O3)
        OutputChannel_5_Open.Add(M5O4)
        OutputChannel_5_Open.Add(M5O5)
        OutputChannel_5_Open.Add(M5O6)
        OutputChannel_5_Open.Add(M5O7)
        OutputChannel_5_Open.Add(M5O8)
        OutputChannel_5_Open.Add(M5O9)
        'Output Channel 6 Tables
        OutputChannel_6_Closed.Add(M6C1)
        OutputChannel_6_Closed.Add(M6C2)
        OutputChannel_6_Closed.Add(M6C3)
        OutputChannel_6_Closed.Add(M6C4)
        OutputChannel_6_Closed.Add(M6C5)
        OutputChannel_6_Closed.Add(M6C6)
        OutputChannel_6_Closed.Add(M6C7)
        OutputChannel_6_Closed.Add(M6C8)
        OutputChannel_6_Closed.Add(M6C9)
        OutputChannel_6_Open.Add(M6O1)
        OutputChannel_6_Open.Add(M6O2)
        OutputChannel_6_Open.Add(M6O3)
        OutputChannel_6_Open.Add(M6O4)
        OutputChannel_6_Open.Add(M6O5)
        OutputChannel_6_Open.Add(M6O6)
        OutputChannel_6_Open.Add(M6O7)
        OutputChannel_6_Open.Add(M6O8)
        OutputChannel_6_Open.Add(M6O9)
        'Output Channel 7 Tables
        OutputChannel_7_Closed.Add(M7C1)
        OutputChannel_7_Closed.Add(M7C2)
        OutputChannel_7_Closed.Add(M7C3)
        OutputChannel_7_Closed.Add(M7C4)
        OutputChannel_7_Closed.Add(M7C5)
        OutputChannel_7_Closed.Add(M7C6)
        OutputChannel_7_Closed.Add(M7C7)
        OutputChannel_7_Closed.Add(M7C8)
        OutputChannel_7_Closed.Add(M7C9)
        OutputChannel_7_Open.Add(M7O1)
        OutputChannel_7_Open.Add(M7O2)
        OutputChannel_7_Open.Add(M7O3)
        OutputChannel_7_Open.Add(M7O4)
        OutputChannel_7_Open.Add(M7O5)
        OutputChannel_7_Open.Add(M7O6)
        OutputChannel_7_Open.Add(M7O7)
        OutputChannel_7_Open.Add(M7O8)
        OutputChannel_7_Open.Add(M7O9)
        'Output Channel 8 Tables
        OutputChannel_8_Closed.Add(M8C1)
        OutputChannel_8_Closed.Add(M8C2)
        OutputChannel_8_Closed.Add(M8C3)
        OutputChannel_8_Closed.Add(M8C4)
        OutputChannel_8_Closed.Add(M8C5)
        OutputChannel_8_Closed.Add(M8C6)
        OutputChannel_8_Closed.Add(M8C7)
        OutputChannel_8_Closed.Add(M8C8)
        OutputChannel_8_Closed.Add(M8C9)
        OutputChannel_8_Open.Add(M8O1)
        OutputChannel_8_Open.Add(M8O2)
        OutputChannel_8_Open.Add(M8O3)
        OutputChannel_8_Open.Add(M8O4)
        OutputChannel_8_Open.Add(M8O5)
        OutputChannel_8_Open.Add(M8O6)
        OutputChannel_8_Open.Add(M8O7)
        OutputChannel_8_Open.Add(M8O8)
        OutputChannel_8_Open.Add(M8O9)

        'Channel 1
        OutputChannelGrid.Add(OutputChannel_1_Closed)
        ' OutputChannelGrid follows the same closed-then-open alternation as BytesToTransmit and
        ' ends up with 16 lists. For example, OutputChannelGrid(5) is OutputChannel_3_Open, and
        ' its item 2 is M3O3.
        OutputChannelGrid.Add(OutputChannel_1_Open)
        'Channel 2
        OutputChannelGrid.Add(OutputChannel_2_Closed)
        OutputChannelGrid.Add(OutputChannel_2_Open)
        'Channel 3
        OutputChannelGrid.Add(OutputChannel_3_Closed)
        OutputChannelGrid.Add(OutputChannel_3_Open)
        'Channel 4
        OutputChannelGrid.Add(OutputChannel_4_Closed)
        OutputChannelGrid.Add(OutputChannel_4_Open)
        'Channel 5
        OutputChannelGrid.Add(OutputChannel_5_Closed)
        OutputChannelGrid.Add(OutputChannel_5_Open)
        'Channel 6
        OutputChannelGrid.Add(OutputChannel_6_Closed)
        OutputChannelGrid.Add(OutputChannel_6_Open)
        'Channel 7
        OutputChannelGrid.Add(OutputChannel_7_Closed)
        OutputChannelGrid.Add(OutputChannel_7_Open)
        'Channel 8
        OutputChannelGrid.Add(OutputChannel_8_Closed)
        OutputChannelGrid.Add(OutputChannel_8_Open)

        ' LED1 to LED8 take indexes 0 to 7 in order, so LEDs(3) is LED4.
        LEDs.Add(LED1)
        LEDs.Add(LED2)
        LEDs.Add(LED3)
        LEDs.Add(LED4)
        LEDs.Add(LED5)
        LEDs.Add(LED6)
        LEDs.Add(LED7)
        LEDs.Add(LED8)
    End Sub
#End Region

End Class
