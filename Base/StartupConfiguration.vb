' Reads and writes a device's startup settings through NCDLib, passing NCDComponent1 and the
' UsingAPI flag on every call. LoadDeviceSettings sends three read requests (0xFE 0x34, an offset,
' a count) and spreads the replies over eight groups A–H, each one length field plus seven byte
' fields, followed by baud rate, UI selection and CPU priority. SaveDeviceSettings writes the same
' three regions back (0xFE 0x36, an offset, the values in identical order) and reads one reply
' byte after each write. RefreshUI switches the 64 group fields between decimal and hexadecimal
' display according to the UI selection, which the device itself also stores.
Imports NCD
Imports ConfigurationUtility

Public Class StartupConfiguration
    ''' <summary>
    ''' Passed to every NCDLib call. The Load handler starts talking to the device at once, so this
    ''' needs to be assigned before the form is shown.
    ''' </summary>
    Public NCDComponent1 As NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport once, when the form object is created, so later changes to
    ''' that flag do not reach this form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    'When the Utility loads...
    Private Sub StartupConfiguration_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form fills itself from the device as soon as it loads, so the controls show the
        ' stored values rather than designer defaults.
        LoadDeviceSettings()
    End Sub


    'Load all device settings
    Public Sub LoadDeviceSettings()
        ' Disabling the form keeps Load and Save from being clicked while an exchange is in
        ' progress; the final line of the method enables it again.
        Me.Enabled = False

        ' Reused for all three replies; each reply replaces the previous one before it is parsed.
        Dim data() As Byte          ' Receive data buffer.

        '-- Read device I2C settings A-D
        '**Write**
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
        New Byte() {&HFE, &H34, &H0, &H1F})

        '**Read**
        data = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        ' The last request byte is one less than the number of bytes read: 0x1F + 1 = 32 here,
        ' 0x02 + 1 = 3 further down. If the read returns Nothing, this block is skipped and the
        ' A–D controls keep their previous values, while the later blocks are still read.
        If data IsNot Nothing Then
            ' Each group takes 8 bytes: the length at 8k and its data at 8k+1 to 8k+7, so A uses
            ' data(0)–data(7). Length fields are given the range 0–7 and data fields 0–255; a
            ' NumericUpDown raises an exception when Value is set outside its Minimum and Maximum.
            LengthA.Value = NCDLib.Safe.Limit_Value(CInt(data(0)), 0, 7)
            ByteA1.Value = NCDLib.Safe.Limit_Value(CInt(data(1)), 0, 255)
            ByteA2.Value = NCDLib.Safe.Limit_Value(CInt(data(2)), 0, 255)
            ByteA3.Value = NCDLib.Safe.Limit_Value(CInt(data(3)), 0, 255)
            ByteA4.Value = NCDLib.Safe.Limit_Value(CInt(data(4)), 0, 255)
            ByteA5.Value = NCDLib.Safe.Limit_Value(CInt(data(5)), 0, 255)
            ByteA6.Value = NCDLib.Safe.Limit_Value(CInt(data(6)), 0, 255)
            ByteA7.Value = NCDLib.Safe.Limit_Value(CInt(data(7)), 0, 255)
            ' Group B starts at k = 1: data(8) is its length and data(9) to data(15) are its
            ' bytes. C and D follow at data(16) and data(24).
            LengthB.Value = NCDLib.Safe.Limit_Value(CInt(data(8)), 0, 7)
            ByteB1.Value = NCDLib.Safe.Limit_Value(CInt(data(9)), 0, 255)
            ByteB2.Value = NCDLib.Safe.Limit_Value(CInt(data(10)), 0, 255)
            ByteB3.Value = NCDLib.Safe.Limit_Value(CInt(data(11)), 0, 255)
            ByteB4.Value = NCDLib.Safe.Limit_Value(CInt(data(12)), 0, 255)
            ByteB5.Value = NCDLib.Safe.Limit_Value(CInt(data(13)), 0, 255)
            ByteB6.Value = NCDLib.Safe.Limit_Value(CInt(data(14)), 0, 255)
            ByteB7.Value = NCDLib.Safe.Limit_Value(CInt(data(15)), 0, 255)
            LengthC.Value = NCDLib.Safe.Limit_Value(CInt(data(16)), 0, 7)
            ByteC1.Value = NCDLib.Safe.Limit_Value(CInt(data(17)), 0, 255)
            ByteC2.Value = NCDLib.Safe.Limit_Value(CInt(data(18)), 0, 255)
            ByteC3.Value = NCDLib.Safe.Limit_Value(CInt(data(19)), 0, 255)
            ByteC4.Value = NCDLib.Safe.Limit_Value(CInt(data(20)), 0, 255)
            ByteC5.Value = NCDLib.Safe.Limit_Value(CInt(data(21)), 0, 255)
            ByteC6.Value = NCDLib.Safe.Limit_Value(CInt(data(22)), 0, 255)
            ByteC7.Value = NCDLib.Safe.Limit_Value(CInt(data(23)), 0, 255)
            LengthD.Value = NCDLib.Safe.Limit_Value(CInt(data(24)), 0, 7)
            ByteD1.Value = NCDLib.Safe.Limit_Value(CInt(data(25)), 0, 255)
            ByteD2.Value = NCDLib.Safe.Limit_Value(CInt(data(26)), 0, 255)
            ByteD3.Value = NCDLib.Safe.Limit_Value(CInt(data(27)), 0, 255)
            ByteD4.Value = NCDLib.Safe.Limit_Value(CInt(data(28)), 0, 255)
            ByteD5.Value = NCDLib.Safe.Limit_Value(CInt(data(29)), 0, 255)
            ByteD6.Value = NCDLib.Safe.Limit_Value(CInt(data(30)), 0, 255)
            ByteD7.Value = NCDLib.Safe.Limit_Value(CInt(data(31)), 0, 255)
        End If

        '-- Read device I2C settings E-H
        '**Write**
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
        New Byte() {&HFE, &H34, &H20, &H1F})

        '**Read**
        data = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 32)

        ' This block was requested at offset 0x20 = 32, directly after the 32 bytes of A–D, so E
        ' starts again at data(0) with the same 8-byte layout.
        If data IsNot Nothing Then
            LengthE.Value = NCDLib.Safe.Limit_Value(CInt(data(0)), 0, 7)
            ByteE1.Value = NCDLib.Safe.Limit_Value(CInt(data(1)), 0, 255)
            ByteE2.Value = NCDLib.Safe.Limit_Value(CInt(data(2)), 0, 255)
            ByteE3.Value = NCDLib.Safe.Limit_Value(CInt(data(3)), 0, 255)
            ByteE4.Value = NCDLib.Safe.Limit_Value(CInt(data(4)), 0, 255)
            ByteE5.Value = NCDLib.Safe.Limit_Value(CInt(data(5)), 0, 255)
            ByteE6.Value = NCDLib.Safe.Limit_Value(CInt(data(6)), 0, 255)
            ByteE7.Value = NCDLib.Safe.Limit_Value(CInt(data(7)), 0, 255)
            LengthF.Value = NCDLib.Safe.Limit_Value(CInt(data(8)), 0, 7)
            ByteF1.Value = NCDLib.Safe.Limit_Value(CInt(data(9)), 0, 255)
            ByteF2.Value = NCDLib.Safe.Limit_Value(CInt(data(10)), 0, 255)
            ByteF3.Value = NCDLib.Safe.Limit_Value(CInt(data(11)), 0, 255)
            ByteF4.Value = NCDLib.Safe.Limit_Value(CInt(data(12)), 0, 255)
            ByteF5.Value = NCDLib.Safe.Limit_Value(CInt(data(13)), 0, 255)
            ByteF6.Value = NCDLib.Safe.Limit_Value(CInt(data(14)), 0, 255)
            ByteF7.Value = NCDLib.Safe.Limit_Value(CInt(data(15)), 0, 255)
            LengthG.Value = NCDLib.Safe.Limit_Value(CInt(data(16)), 0, 7)
            ByteG1.Value = NCDLib.Safe.Limit_Value(CInt(data(17)), 0, 255)
            ByteG2.Value = NCDLib.Safe.Limit_Value(CInt(data(18)), 0, 255)
            ByteG3.Value = NCDLib.Safe.Limit_Value(CInt(data(19)), 0, 255)
            ByteG4.Value = NCDLib.Safe.Limit_Value(CInt(data(20)), 0, 255)
            ByteG5.Value = NCDLib.Safe.Limit_Value(CInt(data(21)), 0, 255)
            ByteG6.Value = NCDLib.Safe.Limit_Value(CInt(data(22)), 0, 255)
            ByteG7.Value = NCDLib.Safe.Limit_Value(CInt(data(23)), 0, 255)
            LengthH.Value = NCDLib.Safe.Limit_Value(CInt(data(24)), 0, 7)
            ByteH1.Value = NCDLib.Safe.Limit_Value(CInt(data(25)), 0, 255)
            ByteH2.Value = NCDLib.Safe.Limit_Value(CInt(data(26)), 0, 255)
            ByteH3.Value = NCDLib.Safe.Limit_Value(CInt(data(27)), 0, 255)
            ByteH4.Value = NCDLib.Safe.Limit_Value(CInt(data(28)), 0, 255)
            ByteH5.Value = NCDLib.Safe.Limit_Value(CInt(data(29)), 0, 255)
            ByteH6.Value = NCDLib.Safe.Limit_Value(CInt(data(30)), 0, 255)
            ByteH7.Value = NCDLib.Safe.Limit_Value(CInt(data(31)), 0, 255)
        End If

        '-- Read baud rate, interface and CPU priority
        '**Write**
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {&HFE, &H34, &HF0, &H2})

        '**Read**
        data = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 3)

        If data IsNot Nothing Then
            ' Index 0–5 gives six baud entries. Setting UI.SelectedIndex on the next line raises
            ' UI_SelectedIndexChanged when the value differs, which runs RefreshUI, so the loaded
            ' groups switch to the display base the device reports.
            Baud.SelectedIndex = NCDLib.Safe.Limit_Value(CInt(data(0)), 0, 5)
            UI.SelectedIndex = NCDLib.Safe.Limit_Value(CInt(data(1)), 0, 1)
            ' CPU priority is the third of the three bytes requested at offset 0xF0.
            CPUPriority.Value = NCDLib.Safe.Limit_Value(CInt(data(2)), 0, 255)
        End If

        ' Reached on every path, including those where a read returned Nothing.
        Me.Enabled = True
    End Sub


    'Save all device settings
    Public Sub SaveDeviceSettings()
        ' Blocks further clicks while the three write-and-reply exchanges run.
        Me.Enabled = False

        ' Receives the single reply byte read after each write, so each reply is taken off the
        ' link before the next command goes out.
        Dim Result As Integer

        '-- Write device I2C settings A-D
        '**Write**
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {&HFE, &H36, &H0, _
            CByte(LengthA.Value), CByte(ByteA1.Value), CByte(ByteA2.Value), CByte(ByteA3.Value), CByte(ByteA4.Value), CByte(ByteA5.Value), CByte(ByteA6.Value), CByte(ByteA7.Value), _
            CByte(LengthB.Value), CByte(ByteB1.Value), CByte(ByteB2.Value), CByte(ByteB3.Value), CByte(ByteB4.Value), CByte(ByteB5.Value), CByte(ByteB6.Value), CByte(ByteB7.Value), _
            CByte(LengthC.Value), CByte(ByteC1.Value), CByte(ByteC2.Value), CByte(ByteC3.Value), CByte(ByteC4.Value), CByte(ByteC5.Value), CByte(ByteC6.Value), CByte(ByteC7.Value), _
            CByte(LengthD.Value), CByte(ByteD1.Value), CByte(ByteD2.Value), CByte(ByteD3.Value), CByte(ByteD4.Value), CByte(ByteD5.Value), CByte(ByteD6.Value), CByte(ByteD7.Value)})

        '-- Check for errors
        Result = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        '-- Write device I2C settings E-H
        '**Write**
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {&HFE, &H36, &H20, _
            CByte(LengthE.Value), CByte(ByteE1.Value), CByte(ByteE2.Value), CByte(ByteE3.Value), CByte(ByteE4.Value), CByte(ByteE5.Value), CByte(ByteE6.Value), CByte(ByteE7.Value), _
            CByte(LengthF.Value), CByte(ByteF1.Value), CByte(ByteF2.Value), CByte(ByteF3.Value), CByte(ByteF4.Value), CByte(ByteF5.Value), CByte(ByteF6.Value), CByte(ByteF7.Value), _
            CByte(LengthG.Value), CByte(ByteG1.Value), CByte(ByteG2.Value), CByte(ByteG3.Value), CByte(ByteG4.Value), CByte(ByteG5.Value), CByte(ByteG6.Value), CByte(ByteG7.Value), _
            CByte(LengthH.Value), CByte(ByteH1.Value), CByte(ByteH2.Value), CByte(ByteH3.Value), CByte(ByteH4.Value), CByte(ByteH5.Value), CByte(ByteH6.Value), CByte(ByteH7.Value)})

        '-- Check for errors
        Result = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        '-- Write baud rate, interface and CPU priority
        '**Write**
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, _
            New Byte() {&HFE, &H36, &HF0, _
            CByte(Baud.SelectedIndex), CByte(UI.SelectedIndex), CByte(CPUPriority.Value)})

        '-- Check for errors
        Result = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)

        ' Re-enables the form once the third reply byte has been read.
        Me.Enabled = True
    End Sub

    'Load all device values
    Private Sub LoadSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadSettings.Click
        ' Re-reads the device and overwrites any unsaved edits in the controls.
        LoadDeviceSettings()
    End Sub


    'Save all device values
    Private Sub SaveSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveSettings.Click
        ' Sends every control's current value; nothing here checks whether a value changed.
        SaveDeviceSettings()
    End Sub

    ''' <summary>
    ''' Runs both when the user changes the selection and when LoadDeviceSettings sets it from the
    ''' device reply.
    ''' </summary>
    Private Sub UI_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UI.SelectedIndexChanged
        RefreshUI()
    End Sub

    ''' <summary>
    ''' Hexadecimal changes only how a NumericUpDown displays and parses text, not its Value, so the
    ''' bytes sent by SaveDeviceSettings are the same in either mode.
    ''' </summary>
    Public Sub RefreshUI()
        ' Index 0 gives decimal display. Any index other than 0 or 1 (for example -1 with nothing
        ' selected) matches neither branch and leaves the current display as it is.
        If UI.SelectedIndex = 0 Then
            LengthA.Hexadecimal = False
            ByteA1.Hexadecimal = False
            ByteA2.Hexadecimal = False
            ByteA3.Hexadecimal = False
            ByteA4.Hexadecimal = False
            ByteA5.Hexadecimal = False
            ByteA6.Hexadecimal = False
            ByteA7.Hexadecimal = False
            LengthB.Hexadecimal = False
            ByteB1.Hexadecimal = False
            ByteB2.Hexadecimal = False
            ByteB3.Hexadecimal = False
            ByteB4.Hexadecimal = False
            ByteB5.Hexadecimal = False
            ByteB6.Hexadecimal = False
            ByteB7.Hexadecimal = False
            LengthC.Hexadecimal = False
            ByteC1.Hexadecimal = False
            ByteC2.Hexadecimal = False
            ByteC3.Hexadecimal = False
            ByteC4.Hexadecimal = False
            ByteC5.Hexadecimal = False
            ByteC6.Hexadecimal = False
            ByteC7.Hexadecimal = False
            LengthD.Hexadecimal = False
            ByteD1.Hexadecimal = False
            ByteD2.Hexadecimal = False
            ByteD3.Hexadecimal = False
            ByteD4.Hexadecimal = False
            ByteD5.Hexadecimal = False
            ByteD6.Hexadecimal = False
            ByteD7.Hexadecimal = False
            LengthE.Hexadecimal = False
            ByteE1.Hexadecimal = False
            ByteE2.Hexadecimal = False
            ByteE3.Hexadecimal = False
            ByteE4.Hexadecimal = False
            ByteE5.Hexadecimal = False
            ByteE6.Hexadecimal = False
            ByteE7.Hexadecimal = False
            LengthF.Hexadecimal = False
            ByteF1.Hexadecimal = False
            ByteF2.Hexadecimal = False
            ByteF3.Hexadecimal = False
            ByteF4.Hexadecimal = False
            ByteF5.Hexadecimal = False
            ByteF6.Hexadecimal = False
            ByteF7.Hexadecimal = False
            LengthG.Hexadecimal = False
            ByteG1.Hexadecimal = False
            ByteG2.Hexadecimal = False
            ByteG3.Hexadecimal = False
            ByteG4.Hexadecimal = False
            ByteG5.Hexadecimal = False
            ByteG6.Hexadecimal = False
            ByteG7.Hexadecimal = False
            LengthH.Hexadecimal = False
            ByteH1.Hexadecimal = False
            ByteH2.Hexadecimal = False
            ByteH3.Hexadecimal = False
            ByteH4.Hexadecimal = False
            ByteH5.Hexadecimal = False
            ByteH6.Hexadecimal = False
            ByteH7.Hexadecimal = False
        End If
        ' Index 1 gives hexadecimal display for all 64 length and byte fields of groups A–H.
        If UI.SelectedIndex = 1 Then
            LengthA.Hexadecimal = True
            ByteA1.Hexadecimal = True
            ByteA2.Hexadecimal = True
            ByteA3.Hexadecimal = True
            ByteA4.Hexadecimal = True
            ByteA5.Hexadecimal = True
            ByteA6.Hexadecimal = True
            ByteA7.Hexadecimal = True
            LengthB.Hexadecimal = True
            ByteB1.Hexadecimal = True
            ByteB2.Hexadecimal = True
            ByteB3.Hexadecimal = True
            ByteB4.Hexadecimal = True
            ByteB5.Hexadecimal = True
            ByteB6.Hexadecimal = True
            ByteB7.Hexadecimal = True
            LengthC.Hexadecimal = True
            ByteC1.Hexadecimal = True
            ByteC2.Hexadecimal = True
            ByteC3.Hexadecimal = True
            ByteC4.Hexadecimal = True
            ByteC5.Hexadecimal = True
            ByteC6.Hexadecimal = True
            ByteC7.Hexadecimal = True
            LengthD.Hexadecimal = True
            ByteD1.Hexadecimal = True
            ByteD2.Hexadecimal = True
            ByteD3.Hexadecimal = True
            ByteD4.Hexadecimal = True
            ByteD5.Hexadecimal = True
            ByteD6.Hexadecimal = True
            ByteD7.Hexadecimal = True
            LengthE.Hexadecimal = True
            ByteE1.Hexadecimal = True
            ByteE2.Hexadecimal = True
            ByteE3.Hexadecimal = True
            ByteE4.Hexadecimal = True
            ByteE5.Hexadecimal = True
            ByteE6.Hexadecimal = True
            ByteE7.Hexadecimal = True
            LengthF.Hexadecimal = True
            ByteF1.Hexadecimal = True
            ByteF2.Hexadecimal = True
            ByteF3.Hexadecimal = True
            ByteF4.Hexadecimal = True
            ByteF5.Hexadecimal = True
            ByteF6.Hexadecimal = True
            ByteF7.Hexadecimal = True
            LengthG.Hexadecimal = True
            ByteG1.Hexadecimal = True
            ByteG2.Hexadecimal = True
            ByteG3.Hexadecimal = True
            ByteG4.Hexadecimal = True
            ByteG5.Hexadecimal = True
            ByteG6.Hexadecimal = True
            ByteG7.Hexadecimal = True
            LengthH.Hexadecimal = True
            ByteH1.Hexadecimal = True
            ByteH2.Hexadecimal = True
            ByteH3.Hexadecimal = True
            ByteH4.Hexadecimal = True
            ByteH5.Hexadecimal = True
            ByteH6.Hexadecimal = True
            ByteH7.Hexadecimal = True
        End If
    End Sub
End Class
