' Sets up the main window: it opens a connection to a relay controller, finds a baud rate that
' gets a reply, probes the device with command bytes, and fills the Commands list from what it
' learns. Form1_Load runs SetupCommunicationGUI and TestBaudAndAdjust, then takes one of three
' paths: the TestForFusion path, the TestForIOSensor path, or a byte-by-byte probe for older
' devices. On the capability path, Load_EEPROM_Command_List reads five capability bytes into the
' shared fields A to E and turns their bits into menu entries. The shared fields hold device
' traits that the click handlers and the child dialogs read later. Commands_SelectedIndexChanged
' finds the chosen entry by exact text, so each string added to the list must match its handler
' character for character.
Imports ConfigurationUtility

Public Class frmBASE
    ''' <summary>
    ''' Set to True or False by the two format radio buttons, in step with the
    ''' NCDLib.SetStringFormat value each of them passes.
    ''' </summary>
    Public HelpDecimal As Boolean = True
    ''' <summary>
    ''' Holds the port's read timeout, saved by TestBaudAndAdjust before probing drops it to 1.
    ''' TestBaudRate puts it back once a rate is accepted.
    ''' </summary>
    Dim Timeout As Integer

    ''' <summary>
    ''' The progress window used by LoadProgress. Progress and TestBaudRate use the default
    ''' frmProgress instance instead, so these are two separate windows.
    ''' </summary>
    Dim progressForm As frmProgress
    ''' <summary>
    ''' Set only when the older-device probe in Form1_Load recognises a device.
    ''' btnDeviceIdentification_Click then opens the older-devices identification dialog.
    ''' </summary>
    Dim OlderDevicesFlag As Boolean = False
    ''' <summary>
    ''' Copies APISupport when the form is built, and changes again only when TestForFusion succeeds
    ''' in Form1_Load. Many NCDLib calls pass it as their API-framing flag.
    ''' </summary>
    Public UsingAPI As Boolean = APISupport

    ''' <summary>
    ''' Filled from the first two bytes of the 8-byte version reply, or from EEPROM addresses 240
    ''' and 241 when APISupport is False at the end of Load_EEPROM_Command_List.
    ''' </summary>
    Public Shared FirmwareVersionLarge As Integer
    Public Shared FirmwareVersionSmall As Integer
    Public Shared VER As String
    ''' <summary>
    ''' A to E are capability bytes. They come from reply bytes 3 to 7, or from EEPROM addresses 243
    ''' to 247 when that reply fails. Each bit tested in Load_EEPROM_Command_List adds or gates a
    ''' menu entry or a flag.
    ''' </summary>
    Public Shared A As Integer
    Public Shared B As Integer
    Public Shared C As Integer
    Public Shared D As Integer
    Public Shared E As Integer

    ''' <summary>
    ''' Decides whether GetMode, CheckMode, Confirm and StartActivateDeviceForm frame their
    ''' exchanges for API. The UseAPI checkbox overwrites it on every change.
    ''' </summary>
    Public Shared APISupport As Boolean = False
    Public Shared APICapable As Boolean = False
    ''' <summary>
    ''' Set from bit value 64 of D.
    ''' </summary>
    Public Shared DualPort As Boolean = False
    ''' <summary>
    ''' Cleared and then possibly set again whenever C marks the FusionClassController case. It
    ''' gates the Remote Access entry, the Taralist event controller entry and the Taralist quality
    ''' entry for that class.
    ''' </summary>
    Public Shared TLEEExpansionModuleInstalled As Boolean = False
    ''' <summary>
    ''' Read from EEPROM address 239 when D has bit value 32. A value above 0 adds the device tester
    ''' entry, and a value above 1 also adds the power-up entry.
    ''' </summary>
    Public Shared I2C_Ports As Integer = 0
    Public Shared EnhancedClassController As Boolean = False
    Public Shared FusionClassController As Boolean = False
    ''' <summary>
    ''' Set in Form1_Load only when both ActivateDevice.exe and DevMachine.txt exist. While it is
    ''' set, UseAPI_CheckedChanged lets API be switched off for FusionClassController devices.
    ''' </summary>
    Public Shared RyansComputer As Boolean = False
    ''' <summary>
    ''' Sonar4 and Sonar8 end up exclusive: if C has bit value 64, Sonar8 is set and Sonar4 is
    ''' cleared, even when bit value 32 also set Sonar4.
    ''' </summary>
    Public Shared Sonar4 As Boolean = False
    Public Shared Sonar8 As Boolean = False
    ''' <summary>
    ''' Channel count read from EEPROM address 236. The current-monitoring handler opens a dialog
    ''' only when it is 8.
    ''' </summary>
    Public Shared CMR_Channels As Integer = 0
    ''' <summary>
    ''' Becomes True when any of the 16 bytes returned by the E9 6D query is nonzero. Nothing in
    ''' this form clears it again.
    ''' </summary>
    Public Shared AnySensorFocus As Boolean = False
    ''' <summary>
    ''' True when EEPROM address 131 reads 15. It is refreshed after each configuration dialog for
    ''' the FusionClassController case and at the end of Load_EEPROM_Command_List.
    ''' </summary>
    Public Shared ZigBeeAPI_Port2 As Boolean = False
    ''' <summary>
    ''' When True, Form1_Load skips the connection dialog and the baud search and uses the port as
    ''' it already stands. Nothing in this form sets it.
    ''' </summary>
    Public Shared Tunneling As Boolean = False
    Public Shared Windows8 As Boolean = False
    ''' <summary>
    ''' Set by bit value 32 or 16 of E. It swaps the scratchpad entry for the destination-address
    ''' entry, and both entries open the same memory dialog.
    ''' </summary>
    Public Shared MirW As Boolean = False
    ''' <summary>
    ''' Form1_Load sets it to 42, then back to 54 when IsWin8 reports true.
    ''' </summary>
    Public Shared OSOffset As Integer = 54


    Private Function IsWin7() As Boolean
        If (Environment.OSVersion.Version.Major = 6) AndAlso (Environment.OSVersion.Version.Minor = 1) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Passes only for major version 6 with minor version 2 or higher; any other major version
    ''' returns False.
    ''' </summary>
    Private Function IsWin8() As Boolean
        If (Environment.OSVersion.Version.Major = 6) AndAlso (Environment.OSVersion.Version.Minor >= 2) Then
            Return True
        Else
            Return False
        End If
    End Function
    Private Function IsWinXp() As Boolean
        If (Environment.OSVersion.Version.Major = 5) And (Environment.OSVersion.Version.Minor = 1) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Sends FE 37 92 and adds a fixed set of I2C and IOSensor entries whenever any reply arrives.
    ''' The content of the reply is not examined.
    ''' </summary>
    Sub IOSensorIdentification()
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, &HFE, &H37, &H92)
        result = NCDLib.ReadUnknownNumberOfBytesAPI(NcdComponent1, UsingAPI)


        ' A Nothing reply means the device did not answer, so the list is left exactly as it was.
        If result Is Nothing Then
            Exit Sub
        End If


        ' These texts must match the If tests in Commands_SelectedIndexChanged. Only matching
        ' entries open a dialog; blank and dashed lines match nothing.
        Commands.Items.Add("I2C Current Monitoring")
        Commands.Items.Add("I2C FET Controllers")
        Commands.Items.Add("I2C PWM Controllers")
        Commands.Items.Add(" ")
        Commands.Items.Add("----------------- Device Testing and Configuration --------------")
        Commands.Items.Add(" ")
        Commands.Items.Add("I2C Sensor and Peripheral Interface")
        Commands.Items.Add("IOSensor Device Configuration")


    End Sub
    ''' <summary>
    ''' Sends FE 37 91 and adds the gateway setup entry only when the second byte of the reply is 1.
    ''' For example, a reply of 0,1 adds it and 0,0 does not.
    ''' </summary>
    Sub IOSensorGatewayDetector()
        Dim result() As Byte
        NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, &HFE, &H37, &H91)
        result = NCDLib.ReadUnknownNumberOfBytesAPI(NcdComponent1, UsingAPI)

        If result Is Nothing Then
            Exit Sub
        End If

        If result(1) = 1 Then
            Commands.Items.Add("IOSensor Gateway Setup")
        End If


    End Sub


    ''' <summary>
    ''' Chooses the connection, confirms that the device answers, identifies it and builds the menu.
    ''' Each identification path decides which buttons stay visible, and the IOSensor path leaves
    ''' the method early.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles MyBase.Load

        ' Set to 42 first, so any system that IsWin8 rejects keeps 42.
        OSOffset = 42
        If IsWin8() Then
            OSOffset = 54
        End If

        Dim Flag As Boolean = False

        ' VER is reused in every title string that Load_EEPROM_Command_List builds later.
        VER = "Software Version: V4.0.8"
        Text = "BASE Station " & VER & " controls.example"

        ' The API flags are cleared so that probing starts unframed. UseAPI stays disabled until
        ' the device proves it can use API.
        APICapable = False
        APISupport = False
        UseAPI.Enabled = False


        ' The relative path resolves against the current working directory, so the Activate button
        ' depends on where the program was started from.
        If Not System.IO.File.Exists("ActivateDevice.exe") Then
            btnActivate.Visible = False
        Else
            ' With the marker file present, the Activate button is stretched over the TView area
            ' below UseAPI, and TView is shown.
            If System.IO.File.Exists("DevMachine.txt") Then
                RyansComputer = True
                btnActivate.Width = TView.Width
                btnActivate.Height = 82
                btnActivate.Left = TView.Left
                btnActivate.Top = UseAPI.Top + UseAPI.Height + 5
                TView.Visible = True
            End If
        End If


        ' -1 marks "no reply". The tests below rely on this; for example, ReadOne = -1 leads to
        ' the Pro series and PWM checks.
        Dim ReadOne As Integer = -1
        Dim ReadTwo As Integer = -1
        Dim ReadThree As Integer = -1

        Dim VerifyOne As Integer = -1


        Dim AddressNineEight As Integer = -1
        Dim AddressNineNine As Integer = -1
        Dim AddressOneHundred As Integer = -1
        Dim AddressOneHundredOne As Integer = -1

        ' Must be created before any LoadProgress call, because LoadProgress uses progressForm
        ' without a null check.
        progressForm = New frmProgress()

        ' When tunnelling, the already open link is used as it is and no baud rates are tried.
        If Not Tunneling Then
            SetupCommunicationGUI()
            TestBaudAndAdjust()
        End If

        ' TestForFusion reads EEPROM address F4 hex (244), the same byte that later becomes B, and
        ' succeeds when its bit value 128 is set.
        If TestForFusion() Then
            APISupport = True
            UseAPI.Enabled = True

            UsingAPI = True
            APICapable = True


            ' The IOSensor path hides most controls and exits before the skip label. Because of
            ' that, Label2 keeps its designer text and no activation entry is added.
            If TestForIOSensor() Then


                btnDeviceConfiguration.Visible = False
                btnDeviceIdentification.Visible = False
                TView.Visible = False
                btnActivate.Visible = False
                btnChangeMode.Visible = False
                UseAPI.Visible = False
                LinkLabel3.Visible = False
                ShowAll.Visible = False
                IOSensorIdentification()
                IOSensorGatewayDetector()

                Exit Sub
            Else
                APISupport = True
                ' Order matters here. Load_EEPROM_Command_List may turn APISupport on through D's
                ' bit value 128 before CheckMode picks its framing. ActivationInterfaceHandler
                ' runs last, because it reads EEPROM bytes 224 to 233 through GetEE.
                Load_EEPROM_Command_List()

                CheckMode()

                ActivationInterfaceHandler()
            End If


        Else
            ' FE F6 asks for three identification bytes without API framing. If the library read
            ' throws, the command is sent again and the three bytes are read one at a time from
            ' the port.
            Try
                NCDLib.WriteBytesAPI(NcdComponent1, False, &HFE, &HF6)   'R8x(R4x) and R8xpro(R4xpro) supported.  [R8x] = 80, 6, 1, 0)
                Dim ReadK() As Byte = NCDLib.ReadBytesAPI(NcdComponent1, False, 3)
                If ReadK IsNot Nothing Then
                    ReadOne = ReadK(0)
                    ReadTwo = ReadK(1)
                    ReadThree = ReadK(2)
                End If
            Catch
                NCDLib.WriteBytesAPI(NcdComponent1, False, &HFE, &HF6)   'R8x(R4x) and R8xpro(R4xpro) supported.  [R8x] = 80, 6, 1, 0)
                ReadOne = NcdComponent1.ReadByte
                ReadTwo = NcdComponent1.ReadByte
                ReadThree = NcdComponent1.ReadByte
            End Try

            ' An all-zero reply gets one more unframed try, read byte by byte.
            If ReadOne = 0 And ReadTwo = 0 And ReadThree = 0 Then
                NCDLib.WriteBytesAPI(NcdComponent1, False, &HFE, &HF6)   'R8x(R4x) and R8xpro(R4xpro) supported.  [R8x] = 80, 6, 1, 0)
                ReadOne = NcdComponent1.ReadByte
                ReadTwo = NcdComponent1.ReadByte
                ReadThree = NcdComponent1.ReadByte
            End If

            ' FE 21 is the mode query. 87 means lockdown, and any other value falls through to
            ' identification from the three bytes.
            NCDLib.WriteBytesAPI(NcdComponent1, False, &HFE, &H21)
            VerifyOne = NCDLib.ReadByteAPI(NcdComponent1, False)
            If VerifyOne = 87 Then
                Commands.Items.Add("Security Lockdown Mode Detected")
            Else
                ' Tests for a device whose settings come from EEPROM. For example, a reply of
                ' 6,1,220 qualifies, while 6,2,220 or 6,0,200 fall through to the older-device
                ' menu.
                If ReadOne = 6 And (ReadTwo = 1 Or ReadTwo = 0) And ReadThree >= 212 Then
                    APISupport = True
                    ' Bit value 128 of EEPROM address 246 is the same bit that
                    ' Load_EEPROM_Command_List later reads as D's API bit.
                    AddressNineEight = GetEE(246)
                    If (AddressNineEight And 128) <> 128 Then
                        APISupport = False
                    End If

                    ' Without API, a read of address 243 must succeed; GetEE returns -1 only after
                    ' four failed tries. With API, the value is forced to 0, so the test below
                    ' always passes.
                    If APISupport = False Then
                        AddressOneHundredOne = GetEE(243)
                    Else
                        AddressOneHundredOne = 0
                    End If

                    If AddressOneHundredOne <> -1 Then   ' Port 0 not = 255 (default for <1200)
                        Flag = True
                        Load_EEPROM_Command_List()
                        CheckMode()
                        ActivationInterfaceHandler()
                        ' Jumps past the older-device menu building to the shared tail, where Flag
                        ' adds the Device Activation entry.
                        GoTo skip
                    End If
                End If

                ' Also reached when the EEPROM-capable test above fails, for example when
                ' ReadThree is below 212.
                SetupInterfaceForOlderDevices()
                ' Covers first bytes 0 to 11 and 32. ReadTwo = 0 adds the baud and networking
                ' entries, and ReadOne values 2 to 6 add their add-on entries. For example,
                ' ReadOne = 6 adds all three add-on command sets plus the AD1216 and SCAN
                ' diagnostics.
                If ReadOne >= 0 And (ReadOne < 12 Or ReadOne = 32) Then
                    OlderDevicesFlag = True
                    Commands.Items.Add("ProXR Standard Relay Control Command Set")
                    Commands.Items.Add("ProXR Standard Device Configuration")
                    If ReadTwo = 0 Then
                        Commands.Items.Add("ProXR Standard Baud Rate Adjustment")
                        Commands.Items.Add("E3C Standard Device Networking")
                    End If
                    If ReadOne = 2 Then
                        Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set")

                    End If
                    If ReadOne = 3 Then
                        Commands.Items.Add("UXP Potentiometer Control Command Set")
                    End If
                    If ReadOne = 4 Then
                        Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
                    End If
                    If ReadOne = 5 Then
                        Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
                    End If
                    If ReadOne = 6 Then
                        Commands.Items.Add("UXP Potentiometer Control Command Set")
                        Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
                        Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
                    End If

                    Commands.Items.Add("Quality Control and Diagnostics: ProXR")
                    If ReadOne = 2 Then
                        Commands.Items.Add("Quality Control and Diagnostics: AD8")
                    End If
                    If ReadOne = 4 Then
                        Commands.Items.Add("Quality Control and Diagnostics: AD1216")
                    End If
                    If ReadOne = 6 Then
                        Commands.Items.Add("Quality Control and Diagnostics: AD1216")
                        Commands.Items.Add("Quality Control and Diagnostics: SCAN")
                    End If
                ElseIf (ReadOne = 64 Or ReadOne = 67) And ReadThree <> -1 Then        ' Relay Controller Ii
                    OlderDevicesFlag = True
                    Commands.Items.Add("Reactor Class Controllers Configuration")
                    Commands.Items.Add("Quality Control and Diagnostics: Reactor Relay")
                    Commands.Items.Add("Quality Control and Diagnostics: Reactor Input")
                ElseIf ReadOne = 65 Then        ' Relay Controller IIb Taralist (limited to 8 sensors)
                    OlderDevicesFlag = True
                    Commands.Items.Add("Taralist Class Controllers Configuration")
                    Commands.Items.Add("Quality Control and Diagnostics: Taralist")
                Else
                    ' Raw FE 04 query: a reply of 0 or 1 identifies the R1x/R2x family, checked
                    ' before the other first-byte cases.
                    NcdComponent1.Purge()
                    NcdComponent1.WriteByte(254)   ' Relay Controller II  'Relay Controller IIb
                    NcdComponent1.WriteByte(4)   'R1x/R2x/ZR1x/ZR2x devices
                    Dim ReadG As Integer = NcdComponent1.ReadByte
                    If ReadG = 0 Or ReadG = 1 Then
                        OlderDevicesFlag = True
                        Commands.Items.Add("R1x/R2x/ZR1x/ZR2x Series Devices")
                        Commands.Items.Add("Quality Control and Diagnostics: R1x/R2x/ZR1x/ZR2x")
                    ElseIf ReadOne = 128 Then
                        OlderDevicesFlag = True
                        Commands.Items.Add("R1x/R2x/ZR1x/ZR2x Series Devices")
                        Commands.Items.Add("Quality Control and Diagnostics: R1x/R2x/ZR1x/ZR2x")
                    ElseIf ReadOne = -1 Or ReadOne = 85 Then
                        If NcdComponent1.R8xPro.Test2Ways Then   'R8XPRO
                            OlderDevicesFlag = True
                            Commands.Items.Add("Pro Series Relay Control Command Set")
                            Commands.Items.Add("Quality Control and Diagnostics: Pro Series")
                        ElseIf ReadOne = -1 Then
                            ' The same FE 04 query is sent again. Now any reply at all counts as a
                            ' PWM series device, because 0 and 1 were already handled above.
                            NcdComponent1.Purge()
                            NcdComponent1.WriteByte(254)
                            NcdComponent1.WriteByte(4)   'pwm series detection ( (254, 4) - PWM Series)
                            ReadG = NcdComponent1.ReadByte

                            If ReadG <> -1 Then
                                OlderDevicesFlag = True
                                Commands.Items.Add("PWM Series Command Set")
                                Commands.Items.Add("Quality Control and Diagnostics: PWM Series")
                            ElseIf frmSelectConnection.SparkCoreChecked = True Then
                                btnDeviceConfiguration.Visible = False
                                btnDeviceIdentification.Visible = False
                                btnActivate.Visible = False
                                TView.Visible = False
                                APICapable = True
                                APISupport = True
                                Commands.Items.Add("I2C Device Tester")
                                Commands.Items.Add("I2C Sensor and Peripheral Interface")
                            Else
                                Commands.Items.Add("Device Identification Failed")
                            End If
                        End If

                    End If
                End If
            End If
        End If

skip:
        ' Flag is set only on the EEPROM-capable older-device path. The FusionClassController path
        ' never adds this entry here.
        If System.IO.File.Exists("ActivateDevice.exe") Then
            If Flag = True Then
                Commands.Items.Add("Device Activation")
            End If
        End If

        ' Replaces the label text with the baud rate or IP address currently in use.
        Label2.Text = GetCommunicationDescription()

        ' FusionClassController is set inside Load_EEPROM_Command_List, so this check works only
        ' after that call.
        If FusionClassController Then
            LinkLabel3.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Hides the buttons that only work with EEPROM-based devices.
    ''' </summary>
    Sub SetupInterfaceForOlderDevices()
        btnActivate.Visible = False
        btnDeviceConfiguration.Visible = False
        GroupBox1.Visible = False
        btnChangeMode.Visible = False
    End Sub
    ''' <summary>
    ''' When the device reports as activated, the identification and configuration controls are
    ''' enabled. Otherwise the Activate button shows only if the external tool exists.
    ''' </summary>
    Sub ActivationInterfaceHandler()

        If Not CheckActivation() Then
            If CanActivateButtonShow() Then
                btnActivate.Visible = True
            Else
                btnActivate.Visible = False
            End If
        Else
            btnActivate.Visible = False
            btnDeviceIdentification.Enabled = True
            btnDeviceConfiguration.Enabled = True
            Commands.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Adds up GetEE results for EEPROM addresses 224 to 233 and reports activation when the sum is
    ''' positive. Failed reads count as -1 each; for example, one byte of 5 with nine failed reads
    ''' gives 5 - 9 = -4, which reports not activated.
    ''' </summary>
    Function CheckActivation() As Boolean
        Dim Checksum As Integer
        Dim Flag As Boolean = False
        Dim Temp(10) As Byte
        Checksum += GetEE(224)
        Checksum += GetEE(225)
        Checksum += GetEE(226)
        Checksum += GetEE(227)
        Checksum += GetEE(228)
        Checksum += GetEE(229)
        Checksum += GetEE(230)
        Checksum += GetEE(231)
        Checksum += GetEE(232)
        Checksum += GetEE(233)

        If Checksum > 0 Then
            Flag = True
        End If

        Return Flag

    End Function
    ''' <summary>
    ''' Uses a fixed serial port and rate. The network fields are filled too, but UsingComPort =
    ''' True means the serial settings are the ones opened and tested.
    ''' </summary>
    Sub SetupCommunicationFixed()
        NcdComponent1.PortName = "COM9"
        NcdComponent1.BaudRate = 115200

        NcdComponent1.IPAddress = "192.168.1.100"
        NcdComponent1.Port = 2101
        NcdComponent1.UsingComPort = True
        NcdComponent1.OpenPort()
        TestBaudAndAdjust()
    End Sub

    ''' <summary>
    ''' Works only over a serial port; the network path returns at once. The read timeout drops to 1
    ''' during probing so each failed rate fails fast. The saved Timeout is put back when
    ''' TestBaudRate accepts a rate. The current rate is tried first, then 21 fixed rates in this
    ''' order. Progress gets the index 0 to 20.
    ''' </summary>
    Sub TestBaudAndAdjust()
        If NcdComponent1.UsingComPort Then
            Timeout = NcdComponent1.ReadTimeOut
            NcdComponent1.ReadTimeOut = 1
        Else
            GoTo exit_sub
        End If

        If TestBaudRate(NcdComponent1.BaudRate) = True Then GoTo exit_sub

        ' Index 0 makes the default frmProgress visible. TestBaudRate hides it again once any rate
        ' succeeds.
        Progress(0, 57600)
        If TestBaudRate(57600) = True Then GoTo exit_sub
        Progress(1, 115200)
        If TestBaudRate(115200) = True Then GoTo exit_sub
        Progress(2, 230400)
        If TestBaudRate(230400) = True Then GoTo exit_sub
        Progress(3, 2000000)
        If TestBaudRate(2000000) = True Then GoTo exit_sub
        Progress(4, 9600)
        If TestBaudRate(9600) = True Then GoTo exit_sub
        Progress(5, 38400)
        If TestBaudRate(38400) = True Then GoTo exit_sub
        Progress(6, 19200)
        If TestBaudRate(19200) = True Then GoTo exit_sub
        Progress(7, 250000)
        If TestBaudRate(250000) = True Then GoTo exit_sub
        Progress(8, 266660)
        If TestBaudRate(266660) = True Then GoTo exit_sub
        Progress(9, 285710)
        If TestBaudRate(285710) = True Then GoTo exit_sub
        Progress(10, 307700)
        If TestBaudRate(307700) = True Then GoTo exit_sub
        Progress(11, 333330)
        If TestBaudRate(333330) = True Then GoTo exit_sub
        Progress(12, 363620)
        If TestBaudRate(363620) = True Then GoTo exit_sub
        Progress(13, 400000)
        If TestBaudRate(400000) = True Then GoTo exit_sub
        Progress(14, 444440)
        If TestBaudRate(444440) = True Then GoTo exit_sub
        Progress(15, 500000)
        If TestBaudRate(500000) = True Then GoTo exit_sub
        Progress(16, 571410)
        If TestBaudRate(571410) = True Then GoTo exit_sub
        Progress(17, 666660)
        If TestBaudRate(666660) = True Then GoTo exit_sub
        Progress(18, 800000)
        If TestBaudRate(800000) = True Then GoTo exit_sub
        Progress(19, 1000000)
        If TestBaudRate(1000000) = True Then GoTo exit_sub
        Progress(20, 1333300)
        If TestBaudRate(1333300) = True Then GoTo exit_sub

        ' End stops the whole program, so callers never see a failed search.
        MsgBox("No Communications with Device.  Exiting program.")
        End

exit_sub:
    End Sub
    ''' <summary>
    ''' Draws the baud-search progress on the default frmProgress. DoEvents lets the window repaint
    ''' while the probes block the UI thread. An index above the bar's Maximum is ignored.
    ''' </summary>
    Sub Progress(ByVal value As Integer, ByVal baud As Integer)
        If value = 0 Then frmProgress.Visible = True

        If value > frmProgress.ProgressBar1.Maximum Then Exit Sub

        If frmProgress.Visible Then
            frmProgress.BringToFront()
            frmProgress.Label2.Text = "Testing Baud Rate: " & baud.ToString
            frmProgress.ProgressBar1.Value = value
            frmProgress.Refresh()
            Application.DoEvents()
        End If

    End Sub
    ''' <summary>
    ''' Reopens the port at Baud, waits 100 ms, then sends up to four mode queries: two with API
    ''' framing and two without. 85 or 86 means success and 87 ends the program. Certain rates then
    ''' get fallback probes for older devices. The return has no declared type, so callers receive
    ''' the Flag Boolean as an Object.
    ''' </summary>
    Function TestBaudRate(ByVal Baud As Integer)

        Dim R As Integer

        Dim Flag As Boolean = False
        Dim ReadJunk As Integer
        Dim ReadBack As Integer

        NcdComponent1.ClosePort()
        NcdComponent1.BaudRate = Baud  ' 115200   '  432,000,000 base clock / (N+1) * 16
        NcdComponent1.OpenPort()
        NcdComponent1.Sleep(100)

        For R = 1 To 2
            NCDLib.WriteBytesAPI(NcdComponent1, True, &HFE, &H21)   'Relay Controller II  'Relay Controller IIb
            ReadBack = NCDLib.ReadByteAPI(NcdComponent1, True)
            If ReadBack = -1 Then
                ' After a silent try, FE F8 is sent, framed according to UsingAPI, followed by a
                ' 100 ms pause before the next attempt.
                NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, &HFE, &HF8)
                NcdComponent1.Sleep(100)
            ElseIf ReadBack = 87 Then
                MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
                End
            ElseIf ReadBack = 85 Or ReadBack = 86 Then
                ' On every success path the progress window is hidden and the saved timeout is
                ' restored, so normal reads no longer time out after 1.
                If frmProgress.Visible Then frmProgress.Visible = False
                NcdComponent1.ReadTimeOut = Timeout
                Flag = True
                GoTo exit_func
            End If
        Next

        For R = 1 To 2
            NCDLib.WriteBytesAPI(NcdComponent1, False, &HFE, &H21)   'Relay Controller II  'Relay Controller IIb
            ReadBack = NCDLib.ReadByteAPI(NcdComponent1, False)
            If ReadBack = -1 Then
                NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, &HFE, &HF8)
                NcdComponent1.Sleep(100)
            ElseIf ReadBack = 87 Then
                MsgBox("This Device is in Security Lockdown Mode.  Power-Cycle the Controller and Re-Run this Application to Continue.")
                End
            ElseIf ReadBack = 85 Or ReadBack = 86 Then
                If frmProgress.Visible Then frmProgress.Visible = False
                NcdComponent1.ReadTimeOut = Timeout
                Flag = True
                GoTo exit_func
            End If
        Next

        ' Only at 9600, 57600 or 115200, a raw FE 04 answered with 0 or 1 also counts as a reply,
        ' with up to three tries.
        If Baud = 9600 Or Baud = 57600 Or Baud = 115200 Then

            For R = 1 To 3
                NcdComponent1.Purge()
                NcdComponent1.WriteByte(254)   ' Relay Controller II  'Relay Controller IIb
                NcdComponent1.WriteByte(4)   'R1x/R2x/ZR1x/ZR2x devices
                ReadJunk = NcdComponent1.ReadByte
                If ReadJunk = 0 Or ReadJunk = 1 Then
                    If frmProgress.Visible Then frmProgress.Visible = False
                    NcdComponent1.ReadTimeOut = Timeout
                    Flag = True
                    GoTo exit_func
                End If
            Next
        End If

        ' Try only if on 9600 baud or 19200

        If Baud = 9600 Or Baud = 19200 Then

            ' Here any byte at all in reply to FE F7 is accepted. Exit For reaches the return with
            ' Flag already True.
            For R = 1 To 2
                NcdComponent1.Purge()
                NcdComponent1.WriteByte(254)   ' Relay Controller II  'Relay Controller IIb
                NcdComponent1.WriteByte(247)   'R1x/R2x/ZR1x/ZR2x devices
                ReadJunk = NcdComponent1.ReadByte
                If ReadJunk <> -1 Then
                    If frmProgress.Visible Then frmProgress.Visible = False
                    NcdComponent1.ReadTimeOut = Timeout
                    Flag = True
                    Exit For
                End If
            Next
        End If
exit_func:
        Return Flag

    End Function

    ''' <summary>
    ''' Loads the last saved settings into the connection dialog and applies what the user picks.
    ''' Cancelling ends the program, and on OK the port is opened before the settings are saved.
    ''' </summary>
    Sub SetupCommunicationGUI()
        NcdComponent1.LoadLastSetting()

        Dim Connection As New frmSelectConnection
        Connection.UsingSerialPort = NcdComponent1.UsingComPort
        Connection.IPAddress = NcdComponent1.IPAddress
        Connection.PortName = NcdComponent1.PortName
        Connection.Baudrate = NcdComponent1.BaudRate
        Connection.PortNumber = NcdComponent1.Port

        If Connection.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If Connection.UsingSerialPort Then
                NcdComponent1.PortName = Connection.PortName
                NcdComponent1.BaudRate = Connection.Baudrate
                NcdComponent1.UsingComPort = True
            Else
                NcdComponent1.UsingComPort = False
                NcdComponent1.IPAddress = Connection.IPAddress
                NcdComponent1.Port = Connection.PortNumber
                ' The high-speed network profile sets the TCP write pace to 0; otherwise it is 1.
                If Connection.HighSpeedNetworkProfile Then
                    NcdComponent1.SetTcpWritePace(0)
                Else
                    NcdComponent1.SetTcpWritePace(1)
                End If
            End If

        Else
            End
        End If

        NcdComponent1.OpenPort()
        NcdComponent1.SaveLastSetting()

    End Sub
    ''' <summary>
    ''' FusionClassController devices use an activation dialog. Other devices run the external tool
    ''' and then refresh the activation state of the buttons.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles btnActivate.Click

        If FusionClassController Then

            Dim frm As New frmDeviceConfigurationDualFusionActivation
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()

        Else
            StartActivateDeviceForm()
            Refresh()
            ActivationInterfaceHandler()
        End If

    End Sub
    ''' <summary>
    ''' Sends the 254 33 mode query and returns the reply byte. A missing reply shows a message and
    ''' returns 0 instead of -1.
    ''' </summary>
    Function GetMode()

        NCDLib.WriteBytesAPI(NcdComponent1, APISupport, 254, 33)
        Dim Result As Integer = NCDLib.ReadByteAPI(NcdComponent1, APISupport)

        If Result = -1 Then
            MsgBox("Unable to Communicate with Controller.")
            GetMode = 0
        Else
            GetMode = Result
        End If

    End Function
    ''' <summary>
    ''' The dialog chosen depends on whether the older-device probe recognised the device.
    ''' </summary>
    Private Sub btnDeviceIdentification_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles btnDeviceIdentification.Click
        If Not OlderDevicesFlag Then
            Dim frm As New frmDeviceIdentification
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        Else
            Dim frm As New frmDeviceIdentificationOlderDevices
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Without API, the plain configuration dialog opens. With API, FusionClassController devices
    ''' get one of two dialogs chosen by FirmwareVersionSmall (for example, minor 7 gets the first
    ''' and minor 8 the second), and all other devices get the API dialog.
    ''' </summary>
    Private Sub btnDeviceConfiguration_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles btnDeviceConfiguration.Click

        If APISupport = False Then
            Dim frm As New frmDeviceConfiguration
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Label2.Text = GetCommunicationDescription()   '"The Controller is Responding to Communication Requests"
            Refresh()
        Else
            If FusionClassController Then

                If Not (FirmwareVersionSmall >= 8) Then

                    Dim frm As New frmDeviceConfigurationDualFusion
                    frm.NCDComponent1 = NcdComponent1
                    frm.ShowDialog()
                    Label2.Text = GetCommunicationDescription()   '"The Controller is Responding to Communication Requests"
                    Refresh()

                    ' The dialog may change EEPROM address 131, so the port 2 flag is read again
                    ' afterwards.
                    If GetEE(131) = 15 Then ZigBeeAPI_Port2 = True Else ZigBeeAPI_Port2 = False

                Else

                    Dim frm As New frmDeviceConfigurationDualFusion_4_0_8
                    frm.NCDComponent1 = NcdComponent1
                    frm.ShowDialog()
                    Label2.Text = GetCommunicationDescription()   '"The Controller is Responding to Communication Requests"
                    Refresh()

                    If GetEE(131) = 15 Then ZigBeeAPI_Port2 = True Else ZigBeeAPI_Port2 = False

                End If


            Else

                Dim frm As New frmDeviceConfigurationAPI
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Label2.Text = GetCommunicationDescription()   '"The Controller is Responding to Communication Requests"
                Refresh()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads firmware version and capability bytes, then turns their bits into menu entries,
    ''' section headers and shared flags. With API it tries a single 8-byte request first;
    ''' otherwise, or when that fails, it reads EEPROM addresses 243 to 247 one at a time.
    ''' </summary>
    Sub Load_EEPROM_Command_List()  'APISupport
        Dim Buffer(10) As Byte
        Dim UpgradeNeeded As Boolean = False

        Dim TaralistModule As String = ""
        If APISupport Then
            Dim Counter As Integer
            ' Up to five tries of FE 35 F0 07. The first non-Nothing reply fills every field and
            ' jumps past the per-address reads.
            For Counter = 0 To 4
                NCDLib.WriteBytesAPI(NcdComponent1, True, &HFE, &H35, &HF0, 7)
                Dim ReadBuffer() As Byte = NCDLib.ReadBytesAPI(NcdComponent1, True, 8)
                If ReadBuffer IsNot Nothing Then

                    FirmwareVersionLarge = ReadBuffer(0)
                    FirmwareVersionSmall = ReadBuffer(1)
                    ' ReadBuffer(2)   reserved for bootloader version in future update 
                    A = ReadBuffer(3)
                    B = ReadBuffer(4)
                    C = ReadBuffer(5)
                    D = ReadBuffer(6)
                    E = ReadBuffer(7)

                    ' Temporary title; the end of this method overwrites it once any
                    ' expansion-module text is known.
                    Text = "BASE Station " & VER & "  Device Firmware Version: " & FirmwareVersionLarge.ToString & "." & FirmwareVersionSmall.ToString & " relays.example"

                    GoTo exit_read_bytes
                End If
            Next

            Try
                ' LoadProgress(0) shows progressForm; steps 4 to 20 move the bar as each byte
                ' arrives.
                LoadProgress(0)
                A = GetEE(243)  'ProXR
                LoadProgress(4)
                B = GetEE(244)
                LoadProgress(8)
                C = GetEE(245)
                LoadProgress(12)
                D = GetEE(246)
                LoadProgress(16)
                E = GetEE(247)

                Label2.Text = "The Controller is Responding to Communication Requests"

                LoadProgress(20)

            Catch
                MsgBox("Communications Error, Please Try Again.")
                Label2.Text = "ERROR: Device is not Communicating"
            End Try
        Else

            Try
                LoadProgress(0)
                A = GetEE(243)  'ProXR
                LoadProgress(4)
                B = GetEE(244)
                LoadProgress(8)
                C = GetEE(245)
                LoadProgress(12)
                D = GetEE(246)
                LoadProgress(16)
                E = GetEE(247)

                Label2.Text = "The Controller is Responding to Communication Requests"

                LoadProgress(20)

            Catch
                MsgBox("Communications Error, Please Try Again.")
                Label2.Text = "ERROR: Device is not Communicating"
            End Try

        End If
exit_read_bytes:


        Label2.Visible = True
        ' Bit value 128 of C marks the FusionClassController case. A 17-byte reply to 00 03 00 00
        ' then decides from its byte 7 whether the expansion module is reported.
        If (C And 128) = 128 Then
            FusionClassController = True
            TLEEExpansionModuleInstalled = False

            NCDLib.WriteBytesAPI(NcdComponent1, True, &H0, 3, 0, 0)
            Dim ReadBuffer() As Byte = NCDLib.ReadBytesAPI(NcdComponent1, True, 17)
            If ReadBuffer IsNot Nothing Then
                If (ReadBuffer(7) And True) And (ReadBuffer(7) <> 255) Then
                    TLEEExpansionModuleInstalled = True
                End If
            End If
        End If


        If Not FusionClassController Then
            If (A And 1) = 1 Then
                Commands.Items.Add("ProXR Enhanced Relay Control Command Set")
            End If
            ' One bit of C adds both the event and the override entries in the
            ' non-FusionClassController case.
            If (C And 1) = 1 Then
                Commands.Items.Add("Taralist Enhanced Event Controller")
            End If
            If (C And 1) = 1 Then
                Commands.Items.Add("Taralist Enhanced Override Controller")
            End If
            If (E And 2) = 2 Then
                Commands.Items.Add("Linear Actuator with Speed Control Command Set")
            End If
            ' Bit value 32 or 16 of E sends FE 21 8C 56 78 01 and then refreshes the mode button
            ' through CheckMode before adding the panel entry.
            If (E And 32) = 32 Then
                MirW = True
                NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, 254, &H21, &H8C, &H56, &H78, 1)
                CheckMode()
                Commands.Items.Add("MirW Series Configuration Control Panel")
            End If

            If (E And 16) = 16 Then
                MirW = True
                NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, 254, &H21, &H8C, &H56, &H78, 1)
                CheckMode()
                Commands.Items.Add("KFX Series Configuration Control Panel")
            End If

        Else

            ' The E9 6D query expects 16 bytes; any nonzero byte among them turns on the sensor
            ' setup section.
            NCDLib.WriteBytesAPI(NcdComponent1, True, &HE9, &H6D)
            Dim ReadBuffer() As Byte = NCDLib.ReadBytesAPI(NcdComponent1, True, 16)

            If ReadBuffer IsNot Nothing Then

                Dim Index As Integer
                For Index = 0 To 15
                    If ReadBuffer(Index) > 0 Then AnySensorFocus = True
                Next
            End If

            If AnySensorFocus Then
                Commands.Items.Add("  ")
                Commands.Items.Add("--------------------------------- Fusion Sensor Setup ----------------------------------")
                Commands.Items.Add("  ")
            End If

            ' When E has bit value 128, the feature and management sections are left out
            ' completely.
            If Not (E And 128) = 128 Then
                Commands.Items.Add("  ")
                Commands.Items.Add("----------------------------------- Fusion Features ------------------------------------")
                Commands.Items.Add("  ")

                If (A And 1) = 1 Then
                    Commands.Items.Add("ProXR Advanced Relay Control Command Set")
                End If
                If (B And 128) = 128 Then
                    Commands.Items.Add("Reactor Generation II Automatic Relay Controller")
                End If
                If (C And 1) = 1 Then
                    Commands.Items.Add("Taralist Enhanced Event Controller")
                End If

                Commands.Items.Add("Remote Access (Tunneling to Nearby Wireless Devices)")

                Commands.Items.Add("  ")
                Commands.Items.Add("---------------------------------- Fusion Management -----------------------------------")
                Commands.Items.Add("  ")

                If (C And 1) = 1 Then
                    Commands.Items.Add("Fusion Override Controller")
                End If

                Commands.Items.Add("Relay Status and Usage Map")
                Commands.Items.Add("Fusion Master Control Panel")

                Commands.Items.Add("  ")
                Commands.Items.Add("------------------------------------- I/O Features -------------------------------------")
                Commands.Items.Add("  ")

            End If
        End If

        ' C marks a second port and A marks the port 1 module. For example, A=2 with C=2 gives
        ' "(Port 1)" and "(Port 2)" entries, A=2 with C=0 gives the entry without a suffix, and
        ' A=0 with C=2 gives only the port 2 entry. The same pattern repeats for values 4, 8 and
        ' 16.
        If (C And 2) = 2 Then
            If (A And 2) = 2 Then
                Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set (Port 1)")
            End If
        Else
            If (A And 2) = 2 Then
                Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set")
            End If
        End If
        If (C And 2) = 2 Then
            Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set (Port 2)")
        End If

        If (C And 4) = 4 Then
            If (A And 4) = 4 Then
                Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set (Port 1)")
            End If
        Else
            If (A And 4) = 4 Then
                Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
            End If
        End If
        If (C And 4) = 4 Then
            Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set (Port 2)")
        End If

        If (C And 8) = 8 Then
            If (A And 8) = 8 Then
                Commands.Items.Add("UXP Potentiometer Control Command Set (Port 1)")
            End If
        Else
            If (A And 8) = 8 Then
                Commands.Items.Add("UXP Potentiometer Control Command Set")
            End If
        End If
        If (C And 8) = 8 Then
            Commands.Items.Add("UXP Potentiometer Control Command Set (Port 2)")
        End If

        If (C And 16) = 16 Then
            If (A And 16) = 16 Then
                Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set (Port 1)")
            End If
        Else
            If (A And 16) = 16 Then
                Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
            End If
        End If
        If (C And 16) = 16 Then
            Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set (Port 2)")
        End If


        ' A's bit value 128 adds current monitoring and reads the channel count from EEPROM
        ' address 236.
        If (A And 128) = 128 Then
            Commands.Items.Add("Current Monitoring Command Set")
            CMR_Channels = GetEE(236)
        End If

        If (B And 4) = 4 Then
            Commands.Items.Add("UXP SCAN Series Data Stream Output Controller")
        End If
        If (B And 8) = 8 Then
            Commands.Items.Add("AD8 Relay Activator / Event Generator")
        End If
        If (B And 16) = 16 Then
            Commands.Items.Add("Digital I/O Controller (Port 1)")
        End If
        If (B And 32) = 32 Then
            Commands.Items.Add("Digital I/O Controller (Port 2)")
        End If
        If (C And 32) = 32 Then
            Sonar4 = True
        End If
        ' For example, C=96 has both bits set; this clears Sonar4, so only the 8-channel entry
        ' appears.
        If (C And 64) = 64 Then
            Sonar8 = True
            Sonar4 = False
        End If

        If Sonar4 = True Then
            Commands.Items.Add("Ultrasonic Distance Measurement (4-Channel)")
        ElseIf Sonar8 = True Then
            Commands.Items.Add("Ultrasonic Distance Measurement (8-Channel)")
        End If

        ' D's bit value 32 adds the I2C entries. The port count from EEPROM address 239 gates the
        ' tester and power-up entries.
        If (D And 32) = 32 Then
            I2C_Ports = GetEE(239)
            Commands.Items.Add("I2C Current Monitoring")
            Commands.Items.Add("I2C FET Controllers")
            Commands.Items.Add("I2C PWM Controllers")
            If I2C_Ports > 0 Then Commands.Items.Add("I2C Device Tester")
            Commands.Items.Add("I2C Sensor and Peripheral Interface")
            If I2C_Ports > 1 Then Commands.Items.Add("I2C Powerup Initialization")
        End If

        Commands.Items.Add("  ")
        Commands.Items.Add("------------------------------------ Other Features ------------------------------------")
        Commands.Items.Add("  ")

        ' The same A bit leads to different labels; both open frmDeviceMemory.
        If Not MirW Then

            If (A And 32) = 32 Then
                Commands.Items.Add("Scratchpad Memory Command Set")
            End If
        Else
            If (A And 32) = 32 Then
                Commands.Items.Add("Set Destination Address")
            End If
        End If

        If (A And 64) = 64 Then
            Commands.Items.Add("AVA Security Command Set")
        End If
        If (B And 1) = 1 Then
            Commands.Items.Add("E3C Device Networking Command Set")
        End If
        If (B And 2) = 2 Then
            Commands.Items.Add("Pulsar Series PWM Output Command Set")
        End If
        If (D And 128) = 128 Then
            Commands.Items.Add("API Codec")
        End If
        If (D And 64) = 64 Then
            DualPort = True
        End If
        ' D's bit value 16 builds a suffix that is appended to the upgrade message shown near the
        ' end.
        If (D And 16) = 16 Then
            UpgradeNeeded = True
            TaralistModule &= " D:16"
        End If

        Commands.Items.Add("  ")
        Commands.Items.Add("------------------------------------ Quality Control -----------------------------------")
        Commands.Items.Add("  ")

        If FusionClassController Then
            Commands.Items.Add("Quality Control and Diagnostics: Fusion Series Controllers")
        End If

        If (A And 1) = 1 Then
            Commands.Items.Add("Quality Control and Diagnostics: ProXR")
        End If
        If (A And 2) = 2 Then
            If FusionClassController Then
                Commands.Items.Add("Quality Control and Diagnostics: AD8 Port 1")
                Commands.Items.Add("Quality Control and Diagnostics: AD8 Port 2")
            Else
                Commands.Items.Add("Quality Control and Diagnostics: AD8")
            End If
        End If
        If (A And 4) = 4 Then
            Commands.Items.Add("Quality Control and Diagnostics: SCAN")
        End If
        If (A And 16) = 16 Then
            Commands.Items.Add("Quality Control and Diagnostics: AD1216")
        End If

        If (C And 1) = 1 Then
            Commands.Items.Add("Quality Control and Diagnostics: Taralist")
        End If

        ' Setting UseAPI.Checked fires UseAPI_CheckedChanged, which copies the checked state into
        ' APISupport again.
        If (D And 128) = 128 Then
            APISupport = True
            APICapable = True
            UseAPI.Enabled = True
            UseAPI.Checked = True
        End If
        ' With 100 above the bar's Maximum, LoadProgress hides progressForm; otherwise it fills
        ' the bar to 100.
        LoadProgress(100)


        If UpgradeNeeded = True Then
            MsgBox("The Current Version of Base Station Software may be out of date.  A Software Upgrade May Be Required to exercise all features of this device: " & TaralistModule)
        End If

        Dim TLEE_Module As String = ""
        If TLEEExpansionModuleInstalled = True Then
            TLEE_Module = "+ TLEE Expansion "
        End If

        ' Without API, the version comes from EEPROM addresses 240 and 241. With API, the reply
        ' values are used, and the FusionClassController title puts a fixed "4." in front: for
        ' example, bytes 0 and 8 show as 4.0.8.
        If APISupport = False Then
            FirmwareVersionLarge = GetEE(240)
            FirmwareVersionSmall = GetEE(241)
            Text = "BASE Station " & VER & "  Device Firmware Version: " & FirmwareVersionLarge.ToString & "." & FirmwareVersionSmall.ToString & " " & TLEE_Module & " relays.example"
        Else
            If Not FusionClassController Then
                Text = "BASE Station " & VER & "  Device Firmware Version: " & FirmwareVersionLarge.ToString & "." & FirmwareVersionSmall.ToString & " " & TLEE_Module & " relays.example"
            Else
                Text = "BASE Station " & VER & "  Device Firmware Version: 4." & FirmwareVersionLarge.ToString & "." & FirmwareVersionSmall.ToString & " " & TLEE_Module & " relays.example"
            End If
        End If


        If GetEE(131) = 15 Then
            ZigBeeAPI_Port2 = True
        Else
            ZigBeeAPI_Port2 = False
        End If

    End Sub

    ''' <summary>
    ''' Sends FE 35 and the address byte with API framing, whichever way APISupport is set. It
    ''' pauses 100 ms before each of up to four tries and returns the byte, or -1 after a message
    ''' box. CByte throws for addresses outside 0 to 255.
    ''' </summary>
    Public Function GetEE(ByVal Addr As Integer)
        Dim R As Integer
        Dim result As Object

        If APISupport = False Then
            result = -1
            For R = 1 To 4
                System.Threading.Thread.Sleep(100)
                NCDLib.WriteBytesAPI(NcdComponent1, True, &HFE, &H35, CByte(Addr))
                result = NCDLib.ReadByteAPI(NcdComponent1, True)
                If result <> -1 Then
                    Exit For
                End If
            Next
            If result = -1 Then
                MsgBox("Communications Error.  Device did not respond as expected.")
            End If
        Else
            result = -1
            For R = 1 To 4
                System.Threading.Thread.Sleep(100)
                NCDLib.WriteBytesAPI(NcdComponent1, True, &HFE, &H35, CByte(Addr))
                result = NCDLib.ReadByteAPI(NcdComponent1, True)
                If result <> -1 Then
                    Exit For
                End If
            Next
            If result = -1 Then
                MsgBox("Communications Error.  Device did not respond as expected.")
            End If
        End If
        Return result
    End Function

    ''' <summary>
    ''' Two tries, each after 100 ms. The Temp &gt; 0 test drops both a missing reply (-1) and 0
    ''' before checking bit value 128; for example, 80 hex returns True and 7F hex returns False.
    ''' </summary>
    Function TestForFusion() As Boolean
        Dim R As Integer
        Dim Flag As Boolean = False
        Dim Temp As Integer

        For R = 1 To 2
            System.Threading.Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NcdComponent1, True, &HFE, &H35, &HF4)
            Temp = NCDLib.ReadByteAPI(NcdComponent1, True)
            If Temp > 0 Then
                If (Temp And 128) = 128 Then
                    Flag = True
                    Return Flag
                End If
            End If

        Next
        Return Flag

    End Function

    ''' <summary>
    ''' Sends FE 37 90 0F and compares the 16 reply bytes with fixed values, adding each byte that
    ''' matches. 1268 is the sum of all sixteen expected values, and every term is positive, so any
    ''' mismatch leaves the total lower. A Nothing reply returns False.
    ''' </summary>
    Function TestForIOSensor() As Boolean

        Dim result() As Byte
        Dim Flag As Boolean = False
        Dim ReadValue As Integer


        NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, &HFE, &H37, &H90, &HF)
        result = NCDLib.ReadBytesAPI(NcdComponent1, UsingAPI, 16)

        If result Is Nothing Then
            Exit Function
        End If

        ReadValue = 0
        If result(0) = 73 Then ReadValue += result(0)
        If result(1) = 77 Then ReadValue += result(1)
        If result(2) = 105 Then ReadValue += result(2)
        If result(3) = 115 Then ReadValue += result(3)
        If result(4) = 115 Then ReadValue += result(4)
        If result(5) = 85 Then ReadValue += result(5)
        If result(6) = 83 Then ReadValue += result(6)
        If result(7) = 101 Then ReadValue += result(7)
        If result(8) = 97 Then ReadValue += result(8)
        If result(9) = 110 Then ReadValue += result(9)
        If result(10) = 49 Then ReadValue += result(10)
        If result(11) = 50 Then ReadValue += result(11)
        If result(12) = 48 Then ReadValue += result(12)
        If result(13) = 49 Then ReadValue += result(13)
        If result(14) = 54 Then ReadValue += result(14)
        If result(15) = 57 Then ReadValue += result(15)

        If ReadValue = 1268 Then
            Flag = True
        End If

        Return Flag

    End Function

    ''' <summary>
    ''' Same reading loop as GetEE, but unframed and with no message box. The caller must check for
    ''' -1 itself.
    ''' </summary>
    Public Function GetEEQuiet(ByVal Addr As Integer)
        Dim R As Integer
        Dim result As Object

        result = -1
        For R = 1 To 4
            System.Threading.Thread.Sleep(100)
            NCDLib.WriteBytesAPI(NcdComponent1, False, &HFE, &H35, CByte(Addr))
            result = NCDLib.ReadByteAPI(NcdComponent1, False)
            If result <> -1 Then
                Exit For
            End If
        Next

        Return result
    End Function

    ''' <summary>
    ''' Reads one byte in the framing APISupport selects, warns when there is no reply, then waits
    ''' 100 ms before returning, so the device has time before the next command.
    ''' </summary>
    Function Confirm()
        Dim Result As Object
        Result = NCDLib.ReadByteAPI(NcdComponent1, APISupport)
        If Result = -1 Then
            MsgBox("Communications Error.  Device did not respond as expected.")
        End If
        System.Threading.Thread.Sleep(100)
        Return Result
    End Function


    ''' <summary>
    ''' Opens the dialog named by the selected text and passes it the shared connection. The tests
    ''' run one after another without ElseIf, but every text is different, so at most one block
    ''' matches. Choosing the same entry again raises no event, because the index does not change.
    ''' </summary>
    Private Sub Commands_SelectedIndexChanged(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles Commands.SelectedIndexChanged

        If Commands.SelectedItem Is Nothing Then
            Exit Sub
        End If

        If Commands.SelectedItem.ToString = "IOSensor Device Configuration" Then
            Dim frm As New StartupConfiguration
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If


        If Commands.SelectedItem.ToString = "I2C Current Monitoring" Then
            Dim frm As New ACCurrentMonitoring
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If


        If Commands.SelectedItem.ToString = "I2C Device Tester" Then
            Dim frm As New frmI2CDeviceTester
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "I2C Powerup Initialization" Then
            Dim frm As New frmEEStartup
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If


        If Commands.SelectedItem.ToString = "KFX Series Configuration Control Panel" Then
            Dim frm As New frmKFXSetup
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "MirW Series Configuration Control Panel" Then
            Dim frm As New frmMirWSetup
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: Fusion Series Controllers" Then
            Dim frm As New frmFusion_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Linear Actuator with Speed Control Command Set" Then
            Dim frm As New frmLINEAR_SPEED
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Linear Actuator Command Set" Then
            Dim frm As New frmLINEAR
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Remote Access (Tunneling to Nearby Wireless Devices)" Then


            ' Needs the expansion module. EEPROM address 131 then decides: 15 opens the tunnel, 16
            ' also requires the firmware check, and any other value does nothing.
            If TLEEExpansionModuleInstalled = True Then
                If GetEE(131) = 15 Then
                    Dim frm As New frmTunnel
                    frm.NCDComponent1 = NcdComponent1
                    frm.ShowDialog()
                    Refresh()

                ElseIf GetEE(131) = 16 Then
                    If NCDLib.Safe.FusionFirmwareVersionCheck(0, 8, FirmwareVersionLarge, FirmwareVersionSmall, False) Then
                        Dim frm As New frmTunnel
                        frm.NCDComponent1 = NcdComponent1
                        frm.ShowDialog()
                        Refresh()
                    Else
                        MsgBox("This Feature Requires a Wireless Communications Module in API Mode Installed in Port 2.  Once Installed, Edit Device Configuration to Indicate API Communications on Port 2.")
                    End If

                End If

            Else
                MsgBox("This Feature Requires the TLEE Expansion Module available from www.relays.example")
            End If

        End If

        If Commands.SelectedItem.ToString = "Fusion Override Controller" Then
            Dim frm As New frmOverrideController_fusion
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Relay State Store and Restore" Then
            Dim frm As New frmStoreAndRestore
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Digital I/O Controller (Port 2)" Then
            Dim frm As New frmFusionDigitalIO_Port2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Digital I/O Controller (Port 1)" Then
            Dim frm As New frmFusionDigitalIO_Port1
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Fusion Master Control Panel" Then
            Dim frm As New frmoverview
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Relay Status and Usage Map" Then
            Dim frm As New frmRelayStatusMap
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Reactor Generation II Automatic Relay Controller" Then
            Dim frm As New frmReactor_V2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Ultrasonic Distance Measurement (4-Channel)" Then
            Dim frm As New frmSONAR
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Ultrasonic Distance Measurement (8-Channel)" Then
            Dim frm As New frmSONAR
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "I2C Sensor and Peripheral Interface" Then
            Dim frm As New frmI2C
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "E3C Standard Device Networking" Then
            Dim frm As New frmE3CStandard
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "AD8 Relay Activator / Event Generator" Then
            Dim frm As New frmAD8RelayActivator
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "AD8 8-Channel Analog to Digital Conversion Command Set (Port 2)" Then
            Dim frm As New frmAD8_Port2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "API Codec" Then
            Dim frm As New frmAPICodec
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "UXP SCAN Series Data Stream Output Controller" Then
            Dim frm As New frmSCANSpon
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Taralist Enhanced Override Controller" Then
            If FusionClassController = False Then
                Dim frm As New frmOverrideController
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            Else
                Dim frm As New frmOverrideController_fusion
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
        End If

        If Commands.SelectedItem.ToString = "Taralist Enhanced Event Controller" Then
            ' In the FusionClassController case without the module, a message is shown instead.
            ' Other devices get a dialog only with firmware major 3: minor 2 or lower opens the
            ' older form, 3 or higher the newer one.
            If FusionClassController = True And TLEEExpansionModuleInstalled = False Then
                MsgBox("TLEE Expansion Module is NOT Installed on your Controller.  Please purchase Part Number TLEE from www.relays.example to use this feature.")
            Else


                If FusionClassController = True Then
                    Dim frm As New frmTaralistIIB_Fusion
                    frm.NCDComponent1 = NcdComponent1
                    frm.ShowDialog()
                    Refresh()
                Else
                    If FirmwareVersionLarge = 3 Then
                        If FirmwareVersionSmall <= 2 Then
                            Dim frm As New frmTaralistII
                            frm.NCDComponent1 = NcdComponent1
                            frm.ShowDialog()
                            Refresh()
                        End If
                        If FirmwareVersionSmall >= 3 Then
                            Dim frm As New frmTaralistIIB
                            frm.NCDComponent1 = NcdComponent1
                            frm.ShowDialog()
                            Refresh()
                        End If
                    End If
                End If

            End If
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: Taralist" Then
            If FusionClassController = True And TLEEExpansionModuleInstalled = False Then
                MsgBox("TLEE Expansion Module is NOT Installed on your Controller.  Please purchase Part Number TLEE from www.relays.example to use this feature.")
            Else
                Dim frm As New frmTaralist_Quality
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: SCAN" Then
            Dim frm As New frmSCAN_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: Reactor Input" Then
            Dim frm As New frmReactorAD8_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: Reactor Relay" Then
            Dim frm As New frmReactor_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: PWM Series" Then
            Dim frm As New frmPWM8x_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        ' Raw FE F6 with three reads. A first byte of 128 selects the ZR variant of the dialog;
        ' the other two bytes are read only to empty the reply.
        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: R1x/R2x/ZR1x/ZR2x" Then
            NcdComponent1.Purge()
            NcdComponent1.WriteByte(254)     'Relay Controller II  'Relay Controller IIb
            NcdComponent1.WriteByte(246)     ' R1x/R2x ZR1x/ZR2x supported
            Dim ReadR1xStatus As Integer = NcdComponent1.ReadByte
            Dim ReadSecond As Integer = NcdComponent1.ReadByte
            Dim ReadThird As Integer = NcdComponent1.ReadByte
            If ReadR1xStatus = 128 Then
                Dim frm As New frmZR1xZR2x_Quality
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            Else
                Dim frm As New frmR1xR2x_Quality
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: Pro Series" Then
            Dim frm As New frmR8xR4x_Quality_V2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: AD1216" Then
            Dim frm As New frmAD1216_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: AD8" Or Commands.SelectedItem.ToString = "Quality Control and Diagnostics: AD8 Port 1" Then
            Dim frm As New frmAD8_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: AD8 Port 2" Then
            Dim frm As New frmAD8_Port2_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Quality Control and Diagnostics: ProXR" Then
            Dim frm As New frmProXR_Quality
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "PWM Series Command Set" Then
            Dim frm As New frmPWM8X
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Pro Series Relay Control Command Set" Then
            Dim frm As New frmR8X
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "R1x/R2x/ZR1x/ZR2x Series Devices" Then
            NcdComponent1.Purge()
            NcdComponent1.WriteByte(254)     'Relay Controller II  'Relay Controller IIb
            NcdComponent1.WriteByte(246)     ' R1x/R2x/ZR1x/ZR2x supported
            Dim ReadR1xStatus As Integer = NcdComponent1.ReadByte
            Dim ReadSecond As Integer = NcdComponent1.ReadByte
            Dim ReadThird As Integer = NcdComponent1.ReadByte
            If ReadR1xStatus = 128 Then
                Dim frm As New frmZR2X
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            Else
                Dim frm As New frmR2X
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
        End If

        If Commands.SelectedItem.ToString = "ProXR Standard Relay Control Command Set" Then
            Dim frm As New frmProXRStandard
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "ProXR Standard Device Configuration" Then
            NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, 254, 33)
            Dim Result As Integer = NCDLib.ReadByteAPI(NcdComponent1, UsingAPI)

            ' The mode reply gates the dialog: 86 opens it, 85 asks the user to move the jumper,
            ' and any other value does nothing.
            If Result = 86 Then
                Dim frm As New frmProXRStandardConfig
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
            If Result = 85 Then
                MsgBox("Please Move the Program/Run Jumper on the controller to the Program (PGM) Position and Try Again.")
            End If
        End If

        If Commands.SelectedItem.ToString = "ProXR Standard Baud Rate Adjustment" Then
            NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, 254, 33)
            Dim Result As Integer = NCDLib.ReadByteAPI(NcdComponent1, UsingAPI)

            If Result = 86 Then
                Dim frm As New frmRS232Special
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
            If Result = 85 Then
                MsgBox("Please Move the Program/Run Jumper on the controller to the Program (PGM) Position and Try Again.")
            End If
        End If

        If Commands.SelectedItem.ToString = "ProXR Enhanced Relay Control Command Set" Then
            Dim frm As New frmProXREnhanced
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "ProXR Advanced Relay Control Command Set" Then
            Dim frm As New frmProXRFusion
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "AD8 8-Channel Analog to Digital Conversion Command Set" Or Commands.SelectedItem.ToString = "AD8 8-Channel Analog to Digital Conversion Command Set (Port 1)" Then
            ' Bit value 32 of EEPROM address 247 (the byte loaded as E) selects the dialog with
            ' limits.
            Dim ReadEE As Integer = GetEE(247)
            If (ReadEE And 32) = 32 Then
                Dim frm As New frmAD8_Basic_Limits
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            Else
                Dim frm As New frmAD8
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If

        End If

        If Commands.SelectedItem.ToString = "UXP SCAN Series Contact Closure Input Command Set" Or Commands.SelectedItem.ToString = "UXP SCAN Series Contact Closure Input Command Set (Port 1)" Then
            ' The A >= 0 test together with bit value 4 picks the enhanced dialog. Exit Sub ends
            ' the dispatch here.
            If A >= 0 And (A And 4) = 4 Then
                Dim frm As New frmSCANEnhanced
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            Else
                Dim frm As New frmSCANStandard
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
            Exit Sub
        End If

        If Commands.SelectedItem.ToString = "UXP SCAN Series Contact Closure Input Command Set (Port 2)" Then
            Dim frm As New frmSCANEnhanced_Port2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "UXP Potentiometer Control Command Set" Or Commands.SelectedItem.ToString = "UXP Potentiometer Control Command Set (Port 1)" Then
            Dim frm As New frmPOT
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "UXP Potentiometer Control Command Set (Port 2)" Then
            Dim frm As New frmPOT_Port2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "UXP AD1216 Analog to Digital Conversion Command Set" Or Commands.SelectedItem.ToString = "UXP AD1216 Analog to Digital Conversion Command Set (Port 1)" Then
            Dim frm As New frmAD1216
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "UXP AD1216 Analog to Digital Conversion Command Set (Port 2)" Then
            Dim frm As New frmAD1216_Port2
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Scratchpad Memory Command Set" Then
            Dim frm As New frmDeviceMemory
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Set Destination Address" Then
            Dim frm As New frmDeviceMemory
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "AVA Security Command Set" Then
            Dim frm As New frmDeviceSecurity
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        If Commands.SelectedItem.ToString = "Current Monitoring Command Set" Then
            ' Any channel count other than 8 makes this entry do nothing.
            If CMR_Channels = 8 Then
                Dim frm As New frmCMR8
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
        End If

        If Commands.SelectedItem.ToString = "E3C Device Networking Command Set" Then
            Dim frm As New frmE3C
            frm.NCDComponent1 = NcdComponent1
            frm.ShowDialog()
            Refresh()
        End If

        ' Passes the connection to the external configuration form, opening the port first if
        ' needed, and calls OpenPort again after the form closes.
        If Commands.SelectedItem.ToString = "Reactor Class Controllers Configuration" Then
            Dim frm As New ConfigurationUtility.Reactor
            frm.CallFromBase = True
            frm.NCD1 = NcdComponent1

            If Not NcdComponent1.IsOpen Then
                NcdComponent1.OpenPort()
            End If

            frm.ShowDialog()
            NcdComponent1.OpenPort()
        End If

        If Commands.SelectedItem.ToString = "Taralist Class Controllers Configuration" Then
            Dim frm As New ConfigurationUtility.Reactor
            frm.CallFromBase = True
            frm.NCD1 = NcdComponent1

            If Not NcdComponent1.IsOpen Then
                NcdComponent1.OpenPort()
            End If

            frm.ShowDialog()
            NcdComponent1.OpenPort()
        End If

        Dim Value As Integer
        If Commands.SelectedItem.ToString = "Pulsar Series PWM Output Command Set" Then
            Value = GetEE(237)      'This stores the PWM size of the device.
            Dim JustChecking As Integer = GetEE(246)
            Dim RelaysPresent As Boolean = False
            ' Both bit values 4 and 8 of EEPROM address 246 clear sets RelaysPresent. That only
            ' changes the 8-channel choice.
            If ((JustChecking And 4) = 0) And ((JustChecking And 8) = 0) Then
                RelaysPresent = True
            End If


            ' Each supported count opens its own dialog; a count not listed here opens nothing.
            If Value = 1 Then
                Dim frm As New frm01Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If
            If Value = 2 Then
                Dim frm As New frm02Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If
            If Value = 3 Then
                Dim frm As New frm03Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If
            If Value = 4 Then
                Dim frm As New frm04Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If
            If Value = 6 Then
                Dim frm As New frm06Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If

            If Value = 8 Then
                If RelaysPresent Then

                    Dim frm As New frm08ChannelDC
                    frm.NCDComponent1 = NcdComponent1
                    frm.ShowDialog()
                    Refresh()
                Else
                    Dim frm As New frm08Channel
                    frm.NCDComponent1 = NcdComponent1
                    frm.ShowDialog()
                    Refresh()
                End If
            End If

            ' A size byte of 72 selects the high-resolution 8-channel dialog.
            If Value = 72 Then

                Dim frm As New frm08ChannelDC_HIRES
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If

            If Value = 12 Then
                Dim frm As New frm12Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If
            If Value = 16 Then
                Dim frm As New frm16Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If
            If Value = 24 Then
                Dim frm As New frm24Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()
            End If
            If Value = 32 Then
                Dim frm As New frm32Channel
                frm.NCDComponent1 = NcdComponent1
                frm.ShowDialog()
                Refresh()

            End If

        End If

        If Commands.SelectedItem.ToString = "Device Activation" Then
            StartActivateDeviceForm()
        End If

    End Sub

    ''' <summary>
    ''' After the mode dialog closes, the device is queried again so the button matches its new
    ''' mode.
    ''' </summary>
    Sub btnChangeMode_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles btnChangeMode.Click

        Dim frm As New frmDeviceMode
        frm.NCDComponent1 = NcdComponent1
        frm.ShowDialog()
        CheckMode()
        Me.Refresh()

    End Sub

    ''' <summary>
    ''' Queries the mode and paints the button: 85 shows the locked run mode in lime, and 86 shows
    ''' configuration mode in pink. Without APISupport the framing follows UsingAPI; with it,
    ''' framing is always on. A missing reply shows a message, and other values leave the button
    ''' unchanged.
    ''' </summary>
    Sub CheckMode()

        Dim Value As Integer

        If APISupport = False Then
            NCDLib.WriteBytesAPI(NcdComponent1, UsingAPI, &HFE, &H21)
            Value = NCDLib.ReadByteAPI(NcdComponent1, UsingAPI)
            If Value = -1 Then
                MsgBox("Unable to Communicate with Controller.")
            ElseIf Value = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            ElseIf Value = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        Else
            NCDLib.WriteBytesAPI(NcdComponent1, True, &HFE, &H21)
            Value = NCDLib.ReadByteAPI(NcdComponent1, True)
            If Value = -1 Then
                MsgBox("Unable to Communicate with Controller.")
            ElseIf Value = 85 Then
                btnChangeMode.BackColor = Color.Lime
                btnChangeMode.Text = "Run Mode:                                     Configuration Settings are Locked"
            ElseIf Value = 86 Then
                btnChangeMode.BackColor = Color.LightPink
                btnChangeMode.Text = "Configuration Mode:               Settings May be Changed"
            End If
        End If
    End Sub

    Private Sub HexDec1_CheckedChanged(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles HexDec1.CheckedChanged
        HelpDecimal = True
        NCDLib.SetStringFormat(0)
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles RadioButton1.CheckedChanged
        HelpDecimal = False
        NCDLib.SetStringFormat(1)
    End Sub

    ''' <summary>
    ''' Shows progressForm at 0 and hides it for any value above the bar's Maximum. In between it
    ''' sets fixed captions and the bar value.
    ''' </summary>
    Private Sub LoadProgress(ByVal value As Integer)

        If value = 0 Then progressForm.Visible = True

        If value > progressForm.ProgressBar1.Maximum Then
            progressForm.Visible = False
            Exit Sub
        End If

        If progressForm.Visible Then
            progressForm.BringToFront()
            progressForm.Text = "Load EEPROM"
            progressForm.Label1.Text = ""
            progressForm.Label2.Text = "Loading..."

            progressForm.ProgressBar1.Value = value
            progressForm.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Builds the status text from the active transport: the baud rate for serial, the IP address
    ''' for network.
    ''' </summary>
    Private Function GetCommunicationDescription()
        Dim ReturnString As String
        If NcdComponent1.UsingComPort Then
            ReturnString = "The Controller is Responding to Communication Requests at " & NcdComponent1.BaudRate.ToString & " Baud."
        Else
            ReturnString = "The Controller is Responding to Communication Requests at " & NcdComponent1.IPAddress & "."
        End If

        Return ReturnString

    End Function

    ''' <summary>
    ''' Starts the external operator with the mode-query bytes FE 21 and a leading -1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles Button1.Click
        Me.StartCommOperator(-1, &HFE, &H21)
    End Sub

    ''' <summary>
    ''' Builds the command line from the transport, the first parameter and the rest joined by
    ''' commas. For example, COM3 at 115200 with (-1, 254, 33) gives "-ncdcom
    ''' COM3,115200:-1:254,33,". The port is closed during the call so the external tool can use it.
    ''' </summary>
    Private Sub StartCommOperator(ByVal ParamArray params() As Integer)

        Dim Final As String
        Dim Arguments As String = "-ncdcom " & NcdComponent1.PortName & "," & NcdComponent1.BaudRate

        If Not NcdComponent1.UsingComPort Then
            Arguments = "-ncdtcp " & NcdComponent1.IPAddress & "," & NcdComponent1.Port
        End If

        Dim CommandByte As Integer = params(0)

        'looks weird but we need to skip 0,
        Dim AdditionalArguments As String = ""
        Dim i As Integer
        For i = 1 To UBound(params)
            AdditionalArguments += params(i) & ","
        Next

        Final = Arguments & ":" & CommandByte & ":" & AdditionalArguments

        NcdComponent1.ClosePort()
        StartCommOp.CommOpStarter.StartCommOperator(Final)  'Final is command passed to commop
        NcdComponent1.OpenPort()

    End Sub

    ''' <summary>
    ''' Sends FE 21 8C 56 78, reads the confirmation, waits 500 ms, then checks the mode. In run
    ''' mode (85) it stops. A missing reply only shows a message and continues. Otherwise it runs
    ''' the external tool on the same connection settings and waits for it to exit.
    ''' </summary>
    Private Sub StartActivateDeviceForm(ByVal ParamArray params() As Integer)

        Dim result As Integer
        NCDLib.WriteBytesAPI(NcdComponent1, APISupport, &HFE, &H21, &H8C, &H56, &H78)
        result = Confirm()
        NcdComponent1.Sleep(500)
        NCDLib.WriteBytesAPI(NcdComponent1, APISupport, &HFE, &H21)
        result = NCDLib.ReadByteAPI(NcdComponent1, APISupport)
        If result = -1 Then
            MsgBox("Unable to Communicate with Controller.")
        ElseIf result = 85 Then
            MsgBox("Device Cannot be Activated in RUN Mode, Switch to Configuration Mode and Try Again.")
            Exit Sub
        End If

        If System.IO.File.Exists("ActivateDevice.exe") Then
            Dim Arguments As String = "-ncdcom " & NcdComponent1.PortName & "," & NcdComponent1.BaudRate

            If Not NcdComponent1.UsingComPort Then
                Arguments = "-ncdtcp " & NcdComponent1.IPAddress & "," & NcdComponent1.Port
            End If

            ' A serial port can be open in only one process at a time, so it is released before
            ' the tool starts and reopened after the tool exits.
            NcdComponent1.ClosePort()

            Dim myProcess As New System.Diagnostics.Process()
            Dim myProcessStartInfo As New System.Diagnostics.ProcessStartInfo()

            myProcessStartInfo.FileName = "ActivateDevice.exe"
            myProcessStartInfo.Arguments = Arguments
            myProcess.StartInfo = myProcessStartInfo
            myProcess.Start()
            myProcess.WaitForExit()

            NcdComponent1.OpenPort()

        End If
    End Sub

    ''' <summary>
    ''' True only when ActivateDevice.exe exists in the working directory.
    ''' </summary>
    Private Function CanActivateButtonShow()

        If System.IO.File.Exists("ActivateDevice.exe") Then
            CanActivateButtonShow = True
        Else
            CanActivateButtonShow = False
        End If

    End Function

    ''' <summary>
    ''' Replaces the detected list with a fixed set of entries, whatever the device reported.
    ''' </summary>
    Private Sub ShowAll_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles ShowAll.Click
        Commands.Items.Clear()

        Commands.Items.Add("Quality Control and Diagnostics: ProXR")
        Commands.Items.Add("PWM Series Command Set")
        Commands.Items.Add("Pro Series Relay Control Command Set")
        Commands.Items.Add("R1x/R2x/ZR1x/ZR2x Series Devices")
        Commands.Items.Add("ProXR Standard Relay Control Command Set")
        Commands.Items.Add("ProXR Standard Device Configuration")
        Commands.Items.Add("ProXR Enhanced Relay Control Command Set")
        Commands.Items.Add("AD8 8-Channel Analog to Digital Conversion Command Set")
        Commands.Items.Add("UXP SCAN Series Contact Closure Input Command Set")
        Commands.Items.Add("UXP Potentiometer Control Command Set")
        Commands.Items.Add("UXP AD1216 Analog to Digital Conversion Command Set")
        Commands.Items.Add("Scratchpad Memory Command Set")
        Commands.Items.Add("AVA Security Command Set")
        Commands.Items.Add("Current Monitoring Command Set")
        Commands.Items.Add("E3C Device Networking Command Set")
        Commands.Items.Add("Reactor Class Controllers Configuration")
        Commands.Items.Add("Taralist Class Controllers Configuration")
        Commands.Items.Add("Pulsar Series PWM Output Command Set")

    End Sub

    ''' <summary>
    ''' For FusionClassController devices, unchecking is reversed unless the development-file flag
    ''' is set. Re-checking inside the handler fires it again, and either way APISupport ends up
    ''' matching the checkbox.
    ''' </summary>
    Private Sub UseAPI_CheckedChanged(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles UseAPI.CheckedChanged

        If Not RyansComputer Then
            If Not UseAPI.Checked Then
                If FusionClassController Then
                    UseAPI.Checked = True
                    MsgBox("Fusion Class Controllers should ALWAYS Use API Communications.  Sorry, but we cannot allow you turn off API with Fusion Controllers.")
                End If
            End If
        End If

        APISupport = UseAPI.Checked

    End Sub

    ''' <summary>
    ''' Opens the address through the shell. Any exception is caught and ignored, so a failure to
    ''' open shows nothing.
    ''' </summary>
    Public Sub LinkTo(ByVal Address As String)
        Try
            Process.Start(Address)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens a quick-start guide document.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal args As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.controls.example/QSG/Base_Station_Quick_Start_Guide.pdf")
    End Sub

    ''' <summary>
    ''' Opens the operator quick-start guide document.
    ''' </summary>
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal args As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        LinkTo("http://assets.controls.example/QSG/COMM_Operator_Quick_Start_Guide.pdf")
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles Label3.Click

    End Sub

    ''' <summary>
    ''' Swaps in the pressed image while the mouse button is down. MouseUp and MouseLeave put the
    ''' normal image back.
    ''' </summary>
    Private Sub PictureBox1_MouseDown(ByVal sender As System.Object, ByVal args As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        PictureBox1.Image = My.Resources.REACTOR_BUTTON_PRESS_64
    End Sub

    Private Sub PictureBox1_MouseHover(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles PictureBox1.MouseHover

    End Sub

    Private Sub PictureBox1_MouseUp(ByVal sender As System.Object, ByVal args As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        PictureBox1.Image = My.Resources.REACTOR_BUTTON_64
    End Sub

    Private Sub PictureBox1_MouseLeave(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles PictureBox1.MouseLeave
        PictureBox1.Image = My.Resources.REACTOR_BUTTON_64
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Opens the block viewer on the shared connection. The button is shown only when the
    ''' development marker file exists.
    ''' </summary>
    Private Sub TView_Click(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles TView.Click

        Dim frm As New frmTLEEBlockViewer
        frm.NCDComponent1 = NcdComponent1
        frm.ShowDialog()
        Refresh()

    End Sub


    ''' <summary>
    ''' Opens the essentials quick-start guide. The link is shown only for FusionClassController
    ''' devices.
    ''' </summary>
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal args As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        LinkTo("http://assets.controls.example/QSG/Fusion_Essentials_Quick_Start_Guide.pdf")
    End Sub

End Class
