''' <summary>
''' Reads, stores and tests a timer calibration count on a controller reached through NCDComponent1,
''' with every exchange going through ConfigurationUtility.NCDLib in API or plain mode as UsingAPI
''' selects. Load and ReadCal fetch a two-byte little-endian count and clamp it into the slider's
''' range, and StoreCal splits the slider value back into two bytes. The three test buttons set up
''' one, eight or sixteen timers from the same radio-button table and then hand over to MeasureTime.
''' MeasureTime times the gap between reply bytes 90 and 91 on the PC clock, and CancelTest can stop
''' it through the shared CancelTestClick flag.
''' </summary>
Public Class frmTimerCalibration
    ''' <summary>
    ''' Must be assigned by the code that creates the form before it loads, because Load talks to
    ''' the device at once.
    ''' </summary>
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Set only by CancelTest_Click and polled by both wait loops in MeasureTime, which clears it
    ''' again after a cancel so the next test starts fresh.
    ''' </summary>
    Public CancelTestClick As Boolean = False
    ''' <summary>
    ''' Taken from frmBASE.APISupport when the form instance is built, so later changes there do not
    ''' reach an open form.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmTimerCalibration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim Result As Integer
        ' Replaces the short timeout of 1 that MeasureTime sets while polling, so the single reply
        ' byte read below has time to arrive.
        NCDComponent1.ReadTimeOut = 1000
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H87})
        Result = Confirm()
    End Sub

    Private Sub frmTimerCalibration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim CurrentTimerCalSelect As Integer
        Dim highbyte As Integer
        Dim lowbyte As Integer
        Dim btA() As Byte

        If UsingAPI Then Me.Text += " (API Mode)"
        'read current
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H85})      'ask controller for current boardinfo
        btA = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)      'Read bytes from Controller
        If Not (btA Is Nothing) Then
            highbyte = btA(1)
            lowbyte = btA(0)
            ' Rebuilds the 16-bit count, e.g. bytes {&H10, &H27} give 16 + 39 * 256 = 10000.
            CurrentTimerCalSelect = lowbyte + (highbyte * 256)
            ' Clamps the count into the slider's range, because setting TrackBar.Value outside
            ' Minimum..Maximum throws; a missing reply (Nothing) leaves the slider untouched.
            If (CurrentTimerCalSelect < TimeCalSlider.Minimum) Then
                TimeCalSlider.Value = TimeCalSlider.Minimum
            ElseIf (CurrentTimerCalSelect > TimeCalSlider.Maximum) Then
                TimeCalSlider.Value = TimeCalSlider.Maximum
            Else
                TimeCalSlider.Value = CurrentTimerCalSelect
            End If
            ' Set here as well because ValueChanged updates the caption only when the value
            ' actually changes.
            GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
        End If
    End Sub

    Private Sub ReadCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadCal.Click
        Dim CurrentTimerCalSelect As Integer
        Dim highbyte As Integer
        Dim lowbyte As Integer
        Dim btA() As Byte

        'read current
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H85})      'ask controller for current boardinfo
        ' Same exchange as Load; the caption and TextBox3 follow through
        ' TimeCalSlider_ValueChanged when the value moves.
        btA = ConfigurationUtility.NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 2)      'Read bytes from Controller
        If Not (btA Is Nothing) Then
            highbyte = btA(1)
            lowbyte = btA(0)
            CurrentTimerCalSelect = lowbyte + (highbyte * 256)
            If (CurrentTimerCalSelect < TimeCalSlider.Minimum) Then
                TimeCalSlider.Value = TimeCalSlider.Minimum
            ElseIf (CurrentTimerCalSelect > TimeCalSlider.Maximum) Then
                TimeCalSlider.Value = TimeCalSlider.Maximum
            Else
                TimeCalSlider.Value = CurrentTimerCalSelect
            End If
        End If
    End Sub

    Private Sub StoreCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StoreCal.Click
        Dim CalOut As Integer
        Dim lowbyte As Integer
        Dim highbyte As Integer

        CalOut = TimeCalSlider.Value
        ' Splits the count into the two bytes the device expects, e.g. 10000 gives low &H10 (16)
        ' and high &H27 (39), the reverse of the reconstruction in Load.
        lowbyte = CalOut And &HFF
        highbyte = (CalOut And &HFF00) / 256

        'Tell the device to Store the Calibration Value into EEPROM
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H84, lowbyte, highbyte})    'LOW BYTE, HIGH BYTE
    End Sub

    Private Sub TestCal1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestCal1.Click
        Dim start As New System.DateTime(2001, 1, 1)
        Dim current As System.DateTime = System.DateTime.Now
        Dim currentticks As Long = current.Ticks - start.Ticks
        Dim elapsedspan As New TimeSpan(currentticks)

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H86})      'ask controller for current boardinfo
        ' Discards anything already waiting in the input buffer, so an old byte cannot satisfy
        ' MeasureTime's wait for 90.
        NCDComponent1.Purge()

        Dim timer0val As Integer
        Dim timer1val As Integer
        Dim timerHTR As Integer

        ' Each option sets all three timer values, so the last checked button wins, and with none
        ' checked all three stay 0, e.g. RadioButton11 gives 24, 0, 0.
        If RadioButton1.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 5
        End If
        If RadioButton2.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 10
        End If
        If RadioButton3.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 30
        End If
        If RadioButton4.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 60
        End If
        If RadioButton5.Checked = True Then
            timer0val = 0
            timer1val = 5
            timerHTR = 0
        End If
        If RadioButton6.Checked = True Then
            timer0val = 0
            timer1val = 10
            timerHTR = 0
        End If
        If RadioButton7.Checked = True Then
            timer0val = 0
            timer1val = 30
            timerHTR = 0
        End If
        If RadioButton8.Checked = True Then
            timer0val = 0
            timer1val = 60
            timerHTR = 0
        End If
        If RadioButton9.Checked = True Then
            timer0val = 5
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton10.Checked = True Then
            timer0val = 10
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton11.Checked = True Then
            timer0val = 24
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton12.Checked = True Then
            timer0val = 48
            timer1val = 0
            timerHTR = 0
        End If

        ' Only one timer is configured here, and MeasureTime then waits for its reply bytes.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H32, timer0val, timer1val, timerHTR, &H0})      'ask controller to start a timer

        MeasureTime()
    End Sub

    ''' <summary>
    ''' Times the gap between reply byte 90 and reply byte 91 using the PC clock, which is what the
    ''' test buttons compare against the selected period.
    ''' </summary>
    Sub MeasureTime()
        Dim FirstReadValue As Integer
        Dim SecondReadValue As Integer
        Dim ReadNumber As Long
        Dim StartTime As Long
        Dim StopTime As Long
        Dim Duration As Double
        Dim CurrentReadTimeout As Integer

        TextBox1.Text = "Testing in Progress....."
        CancelTest.Visible = True

        'Preserve the Current Read Timeout
        CurrentReadTimeout = NCDComponent1.ReadTimeOut

        'Set the new Read Timeout to 1
        NCDComponent1.ReadTimeOut = 1

        Do
            ' Lets the UI process clicks, including CancelTest, while this loop blocks the UI
            ' thread.
            Windows.Forms.Application.DoEvents()
            ReadNumber = Confirm()
        Loop Until ReadNumber = 90 Or CancelTestClick

        If CancelTestClick <> True Then
            FirstReadValue = ReadNumber
            ' DateTime ticks are 100-nanosecond units, taken as soon as byte 90 is seen.
            StartTime = System.DateTime.Now.Ticks

            Do
                Windows.Forms.Application.DoEvents()
                ' Confirm91 always reads with the API flag False, whatever UsingAPI is set to.
                ReadNumber = Confirm91()
            Loop Until ReadNumber = 91 Or CancelTestClick

            If CancelTestClick <> True Then
                SecondReadValue = ReadNumber
                StopTime = System.DateTime.Now.Ticks

                If (FirstReadValue = 90 AndAlso SecondReadValue = 91) Then
                    ' Dividing by 10,000,000 turns ticks into seconds, e.g. 50,000,000 ticks give
                    ' 5.
                    Duration = (StopTime - StartTime) / 10000000
                    ' Format returns a string that is converted back into the Double, which rounds
                    ' the result to three decimal places.
                    Duration = Format(Duration, "0.000")
                    TextBox1.Text = "Duration: " & Duration.ToString
                End If
                'Restore Read Timeout
                NCDComponent1.ReadTimeOut = CurrentReadTimeout
            End If
        End If

        ' On a cancel in either loop the timeout is restored here instead, so the short polling
        ' timeout is not left in place.
        If CancelTestClick Then
            CancelTestClick = False
            'Restore Read Timeout
            NCDComponent1.ReadTimeOut = CurrentReadTimeout
            TextBox1.Text = "Test Canceled by User."
        End If
        CancelTest.Visible = False
    End Sub

    ''' <summary>
    ''' Sets up eight timers with the same values and then starts them together before timing the
    ''' run.
    ''' </summary>
    Private Sub TestCal2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestCal2.Click
        Dim start As New System.DateTime(2001, 1, 1)
        Dim current As System.DateTime = System.DateTime.Now
        Dim currentticks As Long = current.Ticks - start.Ticks
        Dim elapsedspan As New TimeSpan(currentticks)
        Dim Result As Integer
        Dim timer0val As Integer
        Dim timer1val As Integer
        Dim timerHTR As Integer
        Dim i As Integer

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H86})      'ask controller for current boardinfo ' for testing

        NCDComponent1.Purge()

        'get timer values
        If RadioButton1.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 5
        End If
        If RadioButton2.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 10
        End If
        If RadioButton3.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 30
        End If
        If RadioButton4.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 60
        End If
        If RadioButton5.Checked = True Then
            timer0val = 0
            timer1val = 5
            timerHTR = 0
        End If
        If RadioButton6.Checked = True Then
            timer0val = 0
            timer1val = 10
            timerHTR = 0
        End If
        If RadioButton7.Checked = True Then
            timer0val = 0
            timer1val = 30
            timerHTR = 0
        End If
        If RadioButton8.Checked = True Then
            timer0val = 0
            timer1val = 60
            timerHTR = 0
        End If
        If RadioButton9.Checked = True Then
            timer0val = 5
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton10.Checked = True Then
            timer0val = 10
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton11.Checked = True Then
            timer0val = 24
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton12.Checked = True Then
            timer0val = 48
            timer1val = 0
            timerHTR = 0
        End If

        ' Each timer gets command byte 90 + i and its own index i as the last byte, e.g. i = 3
        ' sends 93 with index 3, and one confirm byte is read before the next is sent.
        For i = 0 To 7
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, 90 + i, timer0val, timer1val, timerHTR, i})     'ask controller to start a timer
            Result = Confirm()
        Next

        ' The two trailing bytes here are &HFF and &H0, while TestCal3 sends &HFF and &HFF after
        ' its sixteen timers.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H83, &HFF, &H0})     'ask controller start them all timing
        MeasureTime()
    End Sub

    ''' <summary>
    ''' Same as TestCal2 but configures sixteen timers, with indexes 0 to 15 and command bytes 90 to
    ''' 105, before the start command and MeasureTime.
    ''' </summary>
    Private Sub TestCal3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TestCal3.Click
        Dim start As New System.DateTime(2001, 1, 1)
        Dim current As System.DateTime = System.DateTime.Now
        Dim currentticks As Long = current.Ticks - start.Ticks
        Dim elapsedspan As New TimeSpan(currentticks)
        Dim Result As Integer
        Dim i As Integer
        Dim timer0val As Integer
        Dim timer1val As Integer
        Dim timerHTR As Integer

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H86})      'ask controller for current boardinfo ' for testing

        'get timer values
        If RadioButton1.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 5
        End If
        If RadioButton2.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 10
        End If
        If RadioButton3.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 30
        End If
        If RadioButton4.Checked = True Then
            timer0val = 0
            timer1val = 0
            timerHTR = 60
        End If
        If RadioButton5.Checked = True Then
            timer0val = 0
            timer1val = 5
            timerHTR = 0
        End If
        If RadioButton6.Checked = True Then
            timer0val = 0
            timer1val = 10
            timerHTR = 0
        End If
        If RadioButton7.Checked = True Then
            timer0val = 0
            timer1val = 30
            timerHTR = 0
        End If
        If RadioButton8.Checked = True Then
            timer0val = 0
            timer1val = 60
            timerHTR = 0
        End If
        If RadioButton9.Checked = True Then
            timer0val = 5
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton10.Checked = True Then
            timer0val = 10
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton11.Checked = True Then
            timer0val = 24
            timer1val = 0
            timerHTR = 0
        End If
        If RadioButton12.Checked = True Then
            timer0val = 48
            timer1val = 0
            timerHTR = 0
        End If

        For i = 0 To 15
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, 90 + i, timer0val, timer1val, timerHTR, i})     'ask controller to start a timer
            Result = Confirm()
        Next

        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H32, &H83, &HFF, &HFF})     'ask controller start them all timing
        MeasureTime()
    End Sub

    ''' <summary>
    ''' Has no declared return type, so it returns an Object holding the byte read, which callers
    ''' convert to Integer or Long, and with ReadTimeOut at 1 it can come back without the expected
    ''' byte.
    ''' </summary>
    Function Confirm()
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)      'grab confirm
    End Function

    Function Confirm91()
        Confirm91 = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, False)      'grab confirm
    End Function

    ''' <summary>
    ''' Scroll and ValueChanged both refresh TextBox3 and the caption, so either path of moving the
    ''' slider keeps the display in step.
    ''' </summary>
    Private Sub TimeCalSlider_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles TimeCalSlider.Scroll
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub

    Private Sub TimeCalSlider_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimeCalSlider.ValueChanged
        TextBox3.Text = TimeCalSlider.Value.ToString
        GroupBox1.Text = "Calibrate the Timer: 1 Second = " & TimeCalSlider.Value.ToString & " Counts."
    End Sub

    Private Sub CancelTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelTest.Click
        ' Only sets the flag; MeasureTime notices it on its next pass through a wait loop and does
        ' the cleanup there.
        CancelTestClick = True
    End Sub
End Class
