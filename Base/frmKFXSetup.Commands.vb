' Drives the command-mapping part of the KeyFob setup form. It relabels eight command slots
' according to how many keyfob buttons are chosen, polls the device for eight values, and fills
' per-channel command counts and data. RefreshMultipleCommands and the Ref and ADValues handlers
' all enable Changes_Not_Stored_Timer, whose tick toggles Label34 so that it blinks; nothing here
' turns that timer off. Each Setup button calls CreateData with one TX count control and its
' matching list of text controls, using closed slots for odd Setup numbers and open slots for even
' ones.
Imports ConfigurationUtility

Partial Public Class frmKFXSetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the slot labels KF1-KF8 and KL1-KL8 from AllowMultipleCommands and
    ''' KeyFobButtons.SelectedIndex, and starts the blinking unsaved-changes indicator because the
    ''' mapping has changed.
    ''' </summary>
    Public Sub RefreshMultipleCommands()
        If AllowMultipleCommands.Value = 0 Then
            Label32.Text = "Do Not Allow Multiple Commands"
        Else
            Label32.Text = "Allow Multiple Commands per Button"
        End If
        Changes_Not_Stored_Timer.Enabled = True
        ' With multiple commands off, each of the eight slots belongs to its own button, numbered
        ' 1 to 8.
        If AllowMultipleCommands.Value = 0 Then
            KF1.Text = "KeyFob Button 1"
            KF2.Text = "KeyFob Button 2"
            KF3.Text = "KeyFob Button 3"
            KF4.Text = "KeyFob Button 4"
            KF5.Text = "KeyFob Button 5"
            KF6.Text = "KeyFob Button 6"
            KF7.Text = "KeyFob Button 7"
            KF8.Text = "KeyFob Button 8"

            KL1.Text = "1"
            KL2.Text = "2"
            KL3.Text = "3"
            KL4.Text = "4"
            KL5.Text = "5"
            KL6.Text = "6"
            KL7.Text = "7"
            KL8.Text = "8"
        Else
            ' With multiple commands on, SelectedIndex n shares the eight slots among n+1 buttons,
            ' filling the earlier buttons first. Index 0 gives all eight slots to button 1, index
            ' 1 gives 4+4, index 2 gives 3+3+2 and index 3 gives 2+2+2+2. An index with no
            ' matching block leaves the labels as they were.
            If KeyFobButtons.SelectedIndex = 0 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 1"
                KF4.Text = "KeyFob Button 1"
                KF5.Text = "KeyFob Button 1"
                KF6.Text = "KeyFob Button 1"
                KF7.Text = "KeyFob Button 1"
                KF8.Text = "KeyFob Button 1"

                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "1"
                KL4.Text = "1"
                KL5.Text = "1"
                KL6.Text = "1"
                KL7.Text = "1"
                KL8.Text = "1"
            End If
            If KeyFobButtons.SelectedIndex = 1 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 1"
                KF4.Text = "KeyFob Button 1"
                KF5.Text = "KeyFob Button 2"
                KF6.Text = "KeyFob Button 2"
                KF7.Text = "KeyFob Button 2"
                KF8.Text = "KeyFob Button 2"

                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "1"
                KL4.Text = "1"
                KL5.Text = "2"
                KL6.Text = "2"
                KL7.Text = "2"
                KL8.Text = "2"
            End If
            If KeyFobButtons.SelectedIndex = 2 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 1"
                KF4.Text = "KeyFob Button 2"
                KF5.Text = "KeyFob Button 2"
                KF6.Text = "KeyFob Button 2"
                KF7.Text = "KeyFob Button 3"
                KF8.Text = "KeyFob Button 3"

                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "1"
                KL4.Text = "2"
                KL5.Text = "2"
                KL6.Text = "2"
                KL7.Text = "3"
                KL8.Text = "3"
            End If
            If KeyFobButtons.SelectedIndex = 3 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 2"
                KF4.Text = "KeyFob Button 2"
                KF5.Text = "KeyFob Button 3"
                KF6.Text = "KeyFob Button 3"
                KF7.Text = "KeyFob Button 4"
                KF8.Text = "KeyFob Button 4"

                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "2"
                KL4.Text = "2"
                KL5.Text = "3"
                KL6.Text = "3"
                KL7.Text = "4"
                KL8.Text = "4"
            End If
            ' Index 4 splits the slots 2+2+2+1+1 over five buttons, so buttons 4 and 5 get one
            ' slot each.
            If KeyFobButtons.SelectedIndex = 4 Then
                KF1.Text = "KeyFob Button 1"
                KF2.Text = "KeyFob Button 1"
                KF3.Text = "KeyFob Button 2"
                KF4.Text = "KeyFob Button 2"
                KF5.Text = "KeyFob Button 3"
                KF6.Text = "KeyFob Button 3"
                KF7.Text = "KeyFob Button 4"
                KF8.Text = "KeyFob Button 5"

                KL1.Text = "1"
                KL2.Text = "1"
                KL3.Text = "2"
                KL4.Text = "2"
                KL5.Text = "3"
                KL6.Text = "3"
                KL7.Text = "4"
                KL8.Text = "5"
            End If
        End If
        ' This check runs after the labels are written, so for index 5 it forces
        ' AllowMultipleCommands to 0 and locks it, but the labels set above used the Value as it
        ' was before this reset.
        If KeyFobButtons.SelectedIndex = 5 Then
            AllowMultipleCommands.Enabled = False
            AllowMultipleCommands.Value = 0
        Else
            ' Any other index re-enables the control but keeps its current Value.
            AllowMultipleCommands.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Polls the device by sending a two-byte request and reading eight bytes back, one per AD
    ''' indicator.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &HA6})
        Dim RxData() As Byte
        RxData = NCDLib.ReadBytesAPI(NCDComponent1, UsingAPI, 8)
        ' A Nothing reply leaves AD1-AD8 unchanged. A non-Nothing reply must hold at least eight
        ' bytes, since indexes 0 through 7 are read; byte k goes to AD(k+1) after passing through
        ' NCDLib.Safe.Limit_8BIT.
        If Not RxData Is Nothing Then
            AD1.Value = NCDLib.Safe.Limit_8BIT(RxData(0))
            AD2.Value = NCDLib.Safe.Limit_8BIT(RxData(1))
            AD3.Value = NCDLib.Safe.Limit_8BIT(RxData(2))
            AD4.Value = NCDLib.Safe.Limit_8BIT(RxData(3))
            AD5.Value = NCDLib.Safe.Limit_8BIT(RxData(4))
            AD6.Value = NCDLib.Safe.Limit_8BIT(RxData(5))
            AD7.Value = NCDLib.Safe.Limit_8BIT(RxData(6))
            AD8.Value = NCDLib.Safe.Limit_8BIT(RxData(7))
        End If
    End Sub

    ''' <summary>
    ''' Toggles Label34 on each tick, so the label blinks at the timer's interval for as long as the
    ''' timer stays enabled.
    ''' </summary>
    Private Sub Changes_Not_Stored_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Changes_Not_Stored_Timer.Tick
        If Label34.Visible = False Then
            Label34.Visible = True
        Else
            Label34.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Any change to a reference option starts the blinking unsaved-changes indicator; Ref2 through
    ''' Ref8 and ADValues do the same.
    ''' </summary>
    Private Sub Ref1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref1.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub ADValues_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ADValues.ValueChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref2.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref3.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref4.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref5.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref6.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref7.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Ref8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ref8.CheckedChanged
        Changes_Not_Stored_Timer.Enabled = True
    End Sub
    Private Sub Label32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label32.Click

    End Sub
    ''' <summary>
    ''' Presets all sixteen closed/open command counts to 3. NumericUpDown throws
    ''' ArgumentOutOfRangeException if 3 lies outside a control's Minimum..Maximum.
    ''' </summary>
    Private Sub Set3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set3.Click
        TX1C.Value = 3
        TX1O.Value = 3
        TX2C.Value = 3
        TX2O.Value = 3
        TX3C.Value = 3
        TX3O.Value = 3
        TX4C.Value = 3
        TX4O.Value = 3
        TX5C.Value = 3
        TX5O.Value = 3
        TX6C.Value = 3
        TX6O.Value = 3
        TX7C.Value = 3
        TX7O.Value = 3
        TX8C.Value = 3
        TX8O.Value = 3
    End Sub
    ''' <summary>
    ''' Works like Set3_Click but with 9. The text-control lists are not touched, so a count can
    ''' differ from the number of slots actually filled.
    ''' </summary>
    Private Sub Set9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Set9.Click
        TX1C.Value = 9
        TX1O.Value = 9
        TX2C.Value = 9
        TX2O.Value = 9
        TX3C.Value = 9
        TX3O.Value = 9
        TX4C.Value = 9
        TX4O.Value = 9
        TX5C.Value = 9
        TX5O.Value = 9
        TX6C.Value = 9
        TX6O.Value = 9
        TX7C.Value = 9
        TX7O.Value = 9
        TX8C.Value = 9
        TX8O.Value = 9
    End Sub
    ''' <summary>
    ''' Shows frmKFX_Commands modally. On OK, Data(1) becomes the count in num, and the entries
    ''' after it fill the first Data(1) text controls of textArr.
    ''' </summary>
    Private Sub CreateData(ByVal num As NumericUpDown, ByVal textArr As ArrayList)
        Dim frm As New frmKFX_Commands
        Dim i As Integer
        If (frm.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' Data(1) must fit num's Minimum..Maximum, and textArr must hold at least Data(1)
            ' controls, or the assignment or the indexing throws. A count of 0 skips the loop, and
            ' controls past the count keep their old text.
            num.Value = frm.Data(1)
            ' The loop runs Data(1) times. With Data(1)=3 it copies Data(2) to Data(4) into
            ' textArr(0) to textArr(2).
            For i = 0 To frm.Data(1) - 1
                ' Items come from an ArrayList as Object and are used late-bound through .Text, so
                ' each item must expose a Text property.
                textArr(i).Text = frm.Data(i + 2).ToString
            Next
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here
        ' after its Data has been read, on OK and on cancel alike.
        frm.Dispose()
        Refresh()
    End Sub
    ''' <summary>
    ''' Setup buttons pair up per channel: Setup(2k-1) edits channel k's closed count and list, and
    ''' Setup(2k) edits the open ones. For example, Setup5 (k=3) edits TX3C and
    ''' OutputChannel_3_Closed.
    ''' </summary>
    Private Sub Setup1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup1.Click
        CreateData(TX1C, OutputChannel_1_Closed)
    End Sub

    Private Sub Setup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup2.Click
        CreateData(TX1O, OutputChannel_1_Open)
    End Sub

    Private Sub Setup3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup3.Click
        CreateData(TX2C, OutputChannel_2_Closed)
    End Sub

    Private Sub Setup4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup4.Click
        CreateData(TX2O, OutputChannel_2_Open)
    End Sub

    Private Sub Setup5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup5.Click
        CreateData(TX3C, OutputChannel_3_Closed)
    End Sub

    Private Sub Setup6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup6.Click
        CreateData(TX3O, OutputChannel_3_Open)
    End Sub

    Private Sub Setup7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup7.Click
        CreateData(TX4C, OutputChannel_4_Closed)
    End Sub

    Private Sub Setup8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup8.Click
        CreateData(TX4O, OutputChannel_4_Open)
    End Sub

    Private Sub Setup9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup9.Click
        CreateData(TX5C, OutputChannel_5_Closed)
    End Sub

    Private Sub Setup10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup10.Click
        CreateData(TX5O, OutputChannel_5_Open)
    End Sub

    Private Sub Setup11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup11.Click
        CreateData(TX6C, OutputChannel_6_Closed)
    End Sub

    Private Sub Setup12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup12.Click
        CreateData(TX6O, OutputChannel_6_Open)
    End Sub

    Private Sub Setup13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup13.Click
        CreateData(TX7C, OutputChannel_7_Closed)
    End Sub

    Private Sub Setup14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup14.Click
        CreateData(TX7O, OutputChannel_7_Open)
    End Sub

    Private Sub Setup15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup15.Click
        CreateData(TX8C, OutputChannel_8_Closed)
    End Sub

    ''' <summary>
    ''' Setup16 is 2×8, so it edits channel 8's open count TX8O and the list OutputChannel_8_Open.
    ''' </summary>
    Private Sub Setup16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Setup16.Click
        CreateData(TX8O, OutputChannel_8_Open)
    End Sub

End Class
