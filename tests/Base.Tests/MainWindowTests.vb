Imports System.Net
Imports System.Net.Sockets

Public Class MainWindowTests

    ''' <summary>Loads the main window against the stand-in and runs check on it.</summary>
    Private Sub WithMain(ByVal profile As String, ByVal check As Action(Of frmBASE, Board), Optional ByVal setup As Action(Of Board) = Nothing)
        ' The board is started before anything else. Setup runs before the window opens, so device
        ' identification sees the altered board.
        Dim server = StartBoard(profile)
        If setup IsNot Nothing Then setup(server.Board)
        ' OnUi runs the window work on the UI thread. The window is closed there, and the server
        ' is stopped only after check returns.
        OnUi(Sub()
                 Dim main = OpenBase(server.Port)
                 check(main, server.Board)
                 main.Close()
             End Sub)
        server.Stop()
    End Sub

    <Fact>
    Public Sub FusionWithTleeListsTheFusionSections()
        WithMain("fusion", Sub(main, board)
                               Assert.Contains("Remote Access (Tunneling to Nearby Wireless Devices)", Items(main))
                               Assert.Contains("Fusion Master Control Panel", Items(main))
                               Assert.Contains("4.0.8 + TLEE Expansion", main.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub EnhancedProXRListsItsFeaturesInApiMode()
        ' The enhanced profile yields the KFX panel but not the MirW panel. Opening leaves the
        ' board in configuration mode, and the API box and mode button caption show this.
        WithMain("enhanced", Sub(main, board)
                                 Assert.Contains("KFX Series Configuration Control Panel", Items(main))
                                 Assert.DoesNotContain("MirW Series Configuration Control Panel", Items(main))
                                 Assert.Contains("E3C Device Networking Command Set", Items(main))
                                 Assert.Contains("Device Firmware Version: 3.5", main.Text)
                                 Assert.True(main.UseAPI.Checked)
                                 Assert.Equal(Board.Configuration, board.Mode)
                                 Assert.StartsWith("Configuration Mode", main.btnChangeMode.Text)
                             End Sub)
    End Sub

    <Fact>
    Public Sub IOSensorListsItsEntriesAndTheGateway()
        WithMain("iosensor", Sub(main, board)
                                 Assert.Contains("IOSensor Device Configuration", Items(main))
                                 Assert.Contains("I2C Current Monitoring", Items(main))
                                 Assert.Contains("IOSensor Gateway Setup", Items(main))
                             End Sub)
        ' Clearing the board's Gateway value before the window opens removes the gateway entry, so
        ' that entry follows what the board reports.
        WithMain("iosensor", Sub(main, board) Assert.DoesNotContain("IOSensor Gateway Setup", Items(main)),
                 Sub(board) board.Gateway = 0)
    End Sub

    <Fact>
    Public Sub OlderStandardControllerListsTheStandardEntries()
        WithMain("standard", Sub(main, board)
                                 ' The standard profile gets exactly these five entries in this
                                 ' order.
                                 Assert.Equal({"ProXR Standard Relay Control Command Set", "ProXR Standard Device Configuration",
                                               "ProXR Standard Baud Rate Adjustment", "E3C Standard Device Networking",
                                               "Quality Control and Diagnostics: ProXR"}, Items(main))
                                 ' For this profile the mode button is hidden.
                                 Assert.False(main.btnChangeMode.Visible)
                             End Sub)
    End Sub

    <Fact>
    Public Sub LockdownAndSilenceAreReported()
        ' In lockdown mode the whole list is replaced by a single entry.
        WithMain("standard", Sub(main, board) Assert.Equal({"Security Lockdown Mode Detected"}, Items(main)),
                 Sub(board) board.Mode = Board.Lockdown)
        ' A port is bound and then released so nothing listens on it. Connecting fails, and the
        ' window reports that identification failed.
        Dim closed As New TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        Dim port = CType(closed.LocalEndpoint, IPEndPoint).Port
        closed.Stop()
        OnUi(Sub()
                 Dim main = OpenBase(port)
                 Assert.Equal({"Device Identification Failed"}, Items(main))
                 main.Close()
             End Sub)
    End Sub

    <Fact>
    Public Sub ModeDialogSwitchesRunAndConfiguration()
        WithMain("fusion", Sub(main, board)
                               ' The dialog gets the main window's component, so it talks to the
                               ' board over the same open connection.
                               Dim frm = Open(Of frmDeviceMode)(main.NcdComponent1)
                               Assert.StartsWith("Run Mode", frm.lblMode.Text)
                               frm.btnConfiguration.PerformClick()
                               Assert.Equal(Board.Configuration, board.Mode)
                               Assert.StartsWith("Configuration Mode", frm.lblMode.Text)
                               frm.btnRun.PerformClick()
                               Assert.Equal(Board.Run, board.Mode)
                               frm.Close()
                               ' The board is changed directly, so CheckMode is called to re-read
                               ' the mode before the caption is checked.
                               board.Mode = Board.Configuration
                               main.CheckMode()
                               Assert.StartsWith("Configuration Mode", main.btnChangeMode.Text)
                           End Sub)
    End Sub

    <Fact>
    Public Sub ShowAllAndTheCommandFormat()
        WithMain("fusion", Sub(main, board)
                               main.ShowAll.PerformClick()
                               ' ShowAll fills the list with 18 command sets, ending with the PWM
                               ' set.
                               Assert.Equal(18, main.Commands.Items.Count)
                               Assert.Equal("Pulsar Series PWM Output Command Set", Items(main).Last())
                               ' RadioButton1 gives hexadecimal output and HexDec1 decimal. Both
                               ' strings hold the same bytes, and 0x63=99 is the low byte of
                               ' 170+3+254+53+131=611.
                               main.RadioButton1.Checked = True
                               main.GetEE(131)
                               Assert.Equal("0xAA 0x03 0xFE 0x35 0x83 0x63 ", NCDLib.GetLastTransmitString())
                               main.HexDec1.Checked = True
                               main.GetEE(131)
                               Assert.Equal("170 3 254 53 131 99 ", NCDLib.GetLastTransmitString())
                           End Sub)
    End Sub

    <Fact>
    Public Sub CommOperatorGetsTheConnection()
        ' A temporary shell script takes the external program's place and writes its arguments to
        ' a file next to itself. The chmod call makes it executable, so this test needs a
        ' Unix-like system.
        Dim script = IO.Path.GetTempFileName()
        Dim record = script & ".args"
        IO.File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$@"" > " & record & vbLf)
        Process.Start("chmod", "+x " & script).WaitForExit()
        ' ProgramPath is set on the starter type before the window opens, so Button1 launches the
        ' script.
        StartCommOp.CommOpStarter.ProgramPath = script
        WithMain("fusion", Sub(main, board)
                               main.Button1.PerformClick()
                               ' The script runs as a separate process, so the file is polled up
                               ' to 50 times, 100 ms apart, about five seconds in all, until it
                               ' has content.
                               For i = 1 To 50
                                   If IO.File.Exists(record) AndAlso IO.File.ReadAllText(record).Length > 0 Then Exit For
                                   Threading.Thread.Sleep(100)
                               Next
                               ' The expected arguments hold the loopback address and the
                               ' component's own port, followed by the fixed remainder.
                               Assert.Equal("-ncdtcp 127.0.0.1," & main.NcdComponent1.Port & ":-1:254,33,", IO.File.ReadAllText(record).Trim())
                               ' Launching the program leaves the window's own connection open.
                               Assert.True(main.NcdComponent1.IsOpen)
                           End Sub)
    End Sub
End Class
