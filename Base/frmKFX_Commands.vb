''' <summary>
''' Builds a short command byte sequence from the form's controls and copies it into the public Data
''' array when OK is clicked. Any change to the action list or to a value control calls
''' BuildCommand. BuildCommand shows only the frames the chosen action uses, calls RefreshBytes to
''' set how many bytes are shown, and writes each byte into the text boxes from Byte2 onward. The
''' text of those boxes is the state shared between building a command and OK_Click, which converts
''' them into Data. LimitGroupValue caps the group size against the relay number for the group and
''' timed actions.
''' </summary>
Public Class frmKFX_Commands
    ''' <summary>
    ''' Has twelve elements, indexes 0 to 11. OK_Click fills indexes 1 through 10 from Byte1 through
    ''' Byte10, so Data(n) mirrors box Byte n and Data(1) holds the count.
    ''' </summary>
    Public Data(11) As Byte

    ''' <summary>
    ''' Each action is tested by its own If rather than ElseIf, but the titles differ, so at most
    ''' one branch runs. A selection that matches no title leaves the frames and byte boxes as the
    ''' previous build left them. Changing a control's Value or Maximum here can raise that
    ''' control's ValueChanged handler and run this method again, which then rebuilds from the
    ''' adjusted values.
    ''' </summary>
    Public Sub BuildCommand()
        ' Only the flasher actions below raise the first relay to 1; every other action starts at 0.
        SetRelay.Minimum = 0
        ' This action sets the count in Byte1 to 0 and zeroes Byte2 through Byte9; Byte10 keeps
        ' whatever text it had.
        If TriggerEvent.SelectedItem = "Do Nothing" Then
            'Set Command Interface
            CommandFrame.Visible = False
            RelayBankFrame.Visible = False
            RelayFrame.Visible = False
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(0)
            Byte2.Text = 0
            Byte3.Text = 0
            Byte4.Text = 0
            Byte5.Text = 0
            Byte6.Text = 0
            Byte7.Text = 0
            Byte8.Text = 0
            Byte9.Text = 0
        End If
        ' Byte3 holds 108 plus the relay number, so relay 3 gives 111. The relay is clamped to 7
        ' first, so the sum stays within 108 to 115. The bank goes in Byte4, which is why the bank
        ' frame is shown.
        If TriggerEvent.SelectedItem = "Turn a Relay On" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = True
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(3)
            With Me
                If .SetRelay.Value > 7 Then .SetRelay.Value = 7
                .SetRelay.Maximum = 7
                Byte2.Text = 254.ToString
                Byte3.Text = (108 + SetRelay.Value).ToString
                Byte4.Text = .SetBank.Value.ToString
            End With
        End If
        ' Same layout as turning a relay on, but with base 100, so relay 3 gives 103 instead of
        ' 111.
        If TriggerEvent.SelectedItem = "Turn a Relay Off" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = True
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(3)
            With Me
                If .SetRelay.Value > 7 Then .SetRelay.Value = 7
                .SetRelay.Maximum = 7
                Byte2.Text = 254.ToString
                Byte3.Text = (100 + SetRelay.Value).ToString
                Byte4.Text = .SetBank.Value.ToString
            End With
        End If
        ' Five bytes follow the count. The relay number itself, up to 255, goes in Byte4. The bank
        ' frame is hidden because no byte of this action uses the bank.
        If TriggerEvent.SelectedItem = "Toggle a Relay" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = False
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(5)
            With Me
                If .SetRelay.Value > 255 Then .SetRelay.Value = 255
                .SetRelay.Maximum = 255
                Byte2.Text = 254.ToString
                Byte3.Text = 47.ToString
                Byte4.Text = .SetRelay.Value.ToString
                Byte5.Text = 0.ToString
                Byte6.Text = 1.ToString
            End With
        End If
        ' The relay range becomes 1 to 16 and the relay goes directly into Byte4. Byte5 is the
        ' only difference between the flasher on and off actions: 1 here and 0 in the next branch.
        If TriggerEvent.SelectedItem = "Relay Flasher On" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = False
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(4)
            With Me
                If .SetRelay.Value > 16 Then .SetRelay.Value = 16
                If .SetRelay.Value < 0 Then .SetRelay.Value = 1
                .SetRelay.Minimum = 1
                .SetRelay.Maximum = 16
                Byte2.Text = 254.ToString
                Byte3.Text = 45.ToString
                Byte4.Text = .SetRelay.Value.ToString
                Byte5.Text = 1.ToString
            End With
        End If
        If TriggerEvent.SelectedItem = "Relay Flasher Off" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = False
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(4)
            With Me
                If .SetRelay.Value > 16 Then .SetRelay.Value = 16
                If .SetRelay.Value < 0 Then .SetRelay.Value = 1
                .SetRelay.Minimum = 1
                .SetRelay.Maximum = 16
                Byte2.Text = 254.ToString
                Byte3.Text = 45.ToString
                Byte4.Text = .SetRelay.Value.ToString
                Byte5.Text = 0.ToString
            End With
        End If
        ' Uses the same bytes as turning on a single relay, with the group size added in Byte5.
        ' LimitGroupValue runs after the relay clamp, so the group maximum is worked out from the
        ' final relay value.
        If TriggerEvent.SelectedItem = "Turn On a Group of Relays" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = True
            RelayFrame.Visible = True
            GroupingFrame.Visible = True
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(4)
            With Me
                If .SetRelay.Value > 7 Then .SetRelay.Value = 7
                .SetRelay.Maximum = 7
                LimitGroupValue()
                Byte2.Text = 254.ToString
                Byte3.Text = (108 + SetRelay.Value).ToString
                Byte4.Text = .SetBank.Value.ToString
                Byte5.Text = SetGroup.Value.ToString
            End With
        End If
        If TriggerEvent.SelectedItem = "Turn Off a Group of Relays" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = True
            RelayFrame.Visible = True
            GroupingFrame.Visible = True
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(4)
            With Me
                If .SetRelay.Value > 7 Then .SetRelay.Value = 7
                .SetRelay.Maximum = 7
                LimitGroupValue()
                Byte2.Text = 254.ToString
                Byte3.Text = (100 + SetRelay.Value).ToString
                Byte4.Text = .SetBank.Value.ToString
                Byte5.Text = SetGroup.Value.ToString
            End With
        End If
        ' Seven bytes follow the count, so boxes Byte2 to Byte8 are shown. The relay number goes
        ' last, in Byte8.
        If TriggerEvent.SelectedItem = "Activate a Relay for a Period of Time" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = False
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = True
            TimerFrame.Visible = True
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(7)
            With Me
                If .SetRelay.Value > 255 Then .SetRelay.Value = 255
                .SetRelay.Maximum = 255
                ' LimitGroupValue only acts for relays 0 to 7. With relays 8 to 255, SetGroup
                ' keeps its range, and none of this action's bytes read SetGroup.
                LimitGroupValue()
                Byte2.Text = 254.ToString
                Byte3.Text = 50.ToString
                ' Byte4 is 50 plus the timer value, so timer 2 gives 52. The pulse action below
                ' uses base 70 and would give 72 for the same timer.
                Byte4.Text = (50 + SetTimer.Value).ToString
                ' Hours, minutes and seconds can each reach 255.
                Byte5.Text = SetHours.Value.ToString
                Byte6.Text = SetMinutes.Value.ToString
                Byte7.Text = SetSeconds.Value.ToString
                Byte8.Text = SetRelay.Value.ToString
            End With
        End If
        ' Identical to the activate action except that the base for Byte4 is 70 instead of 50.
        If TriggerEvent.SelectedItem = "Pulse a Relay after a Period of Time" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = False
            RelayFrame.Visible = True
            GroupingFrame.Visible = False
            TimeFrame.Visible = True
            TimerFrame.Visible = True
            ByteFrame.Visible = False
            'Refresh Commands
            RefreshBytes(7)
            With Me
                If .SetRelay.Value > 255 Then .SetRelay.Value = 255
                .SetRelay.Maximum = 255
                LimitGroupValue()
                Byte2.Text = 254.ToString
                Byte3.Text = 50.ToString
                Byte4.Text = (70 + SetTimer.Value).ToString
                Byte5.Text = SetHours.Value.ToString
                Byte6.Text = SetMinutes.Value.ToString
                Byte7.Text = SetSeconds.Value.ToString
                Byte8.Text = SetRelay.Value.ToString
            End With
        End If
        ' The data byte goes in Byte4 and the bank in Byte5. This is the reverse of the relay on
        ' and off actions, where the bank sits in Byte4. SetRelay's range is left as the previous
        ' action set it.
        If TriggerEvent.SelectedItem = "Send a Byte of Data to a Relay Bank" Then
            'Set Command Interface
            CommandFrame.Visible = True
            RelayBankFrame.Visible = True
            RelayFrame.Visible = False
            GroupingFrame.Visible = False
            TimeFrame.Visible = False
            TimerFrame.Visible = False
            ByteFrame.Visible = True
            'Refresh Commands
            RefreshBytes(4)
            With Me
                Byte2.Text = 254.ToString
                Byte3.Text = 140.ToString
                Byte4.Text = .SetByte.Value.ToString
                Byte5.Text = .SetBank.Value.ToString
            End With
        End If
    End Sub

    ''' <summary>
    ''' Keeps SetRelay plus SetGroup at or below 7 by setting the group maximum to 7 minus the
    ''' relay. For example, relay 5 gives a maximum of 2, and a group of 4 drops to 2. Each branch
    ''' lowers the value before the maximum, so the value never sits above the new limit. Relay
    ''' values outside 0 to 7 match no branch and leave SetGroup unchanged.
    ''' </summary>
    Public Sub LimitGroupValue()
        If SetRelay.Value = 0 Then
            If SetGroup.Value > 7 Then SetGroup.Value = 7
            SetGroup.Maximum = 7
        End If
        If SetRelay.Value = 1 Then
            If SetGroup.Value > 6 Then SetGroup.Value = 6
            SetGroup.Maximum = 6
        End If
        If SetRelay.Value = 2 Then
            If SetGroup.Value > 5 Then SetGroup.Value = 5
            SetGroup.Maximum = 5
        End If
        If SetRelay.Value = 3 Then
            If SetGroup.Value > 4 Then SetGroup.Value = 4
            SetGroup.Maximum = 4
        End If
        If SetRelay.Value = 4 Then
            If SetGroup.Value > 3 Then SetGroup.Value = 3
            SetGroup.Maximum = 3
        End If
        If SetRelay.Value = 5 Then
            If SetGroup.Value > 2 Then SetGroup.Value = 2
            SetGroup.Maximum = 2
        End If
        If SetRelay.Value = 6 Then
            If SetGroup.Value > 1 Then SetGroup.Value = 1
            SetGroup.Maximum = 1
        End If
        If SetRelay.Value = 7 Then
            If SetGroup.Value > 0 Then SetGroup.Value = 0
            SetGroup.Maximum = 0
        End If
    End Sub

    ''' <summary>
    ''' Byte1 shows how many bytes follow, and boxes Byte2 through Byte(n+1) are made visible; for
    ''' example, a count of 3 shows Byte1 to Byte4. Counts above 9 are cut to 9, so Byte10 is the
    ''' last box. A negative count leaves every box hidden. Only visibility changes here; hidden
    ''' boxes keep their text.
    ''' </summary>
    Public Sub RefreshBytes(ByVal TotalBytes As Integer)
        If TotalBytes > 9 Then TotalBytes = 9
        Byte1.Text = TotalBytes.ToString
        ' All boxes are hidden first so that a shorter command following a longer one does not
        ' leave extra boxes showing.
        Byte1.Visible = False
        Byte2.Visible = False
        Byte3.Visible = False
        Byte4.Visible = False
        Byte5.Visible = False
        Byte6.Visible = False
        Byte7.Visible = False
        Byte8.Visible = False
        Byte9.Visible = False
        Byte10.Visible = False
        If TotalBytes >= 0 Then Byte1.Visible = True
        If TotalBytes >= 1 Then Byte2.Visible = True
        If TotalBytes >= 2 Then Byte3.Visible = True
        If TotalBytes >= 3 Then Byte4.Visible = True
        If TotalBytes >= 4 Then Byte5.Visible = True
        If TotalBytes >= 5 Then Byte6.Visible = True
        If TotalBytes >= 6 Then Byte7.Visible = True
        If TotalBytes >= 7 Then Byte8.Visible = True
        If TotalBytes >= 8 Then Byte9.Visible = True
        If TotalBytes >= 9 Then Byte10.Visible = True
    End Sub

#Region "Events"

    ''' <summary>
    ''' Each handler below simply rebuilds the whole command from all current control values, so no
    ''' handler needs to know which byte its control feeds.
    ''' </summary>
    Private Sub TriggerEvent_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TriggerEvent.SelectedIndexChanged
        BuildCommand()
    End Sub

    Private Sub SetBank_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetBank.ValueChanged
        BuildCommand()
    End Sub

#Region "SetRelay"
    Private Sub SetRelay_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetRelay.ValueChanged
        BuildCommand()
    End Sub
#End Region

#Region "SetTime"
    Private Sub SetHours_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetHours.ValueChanged
        BuildCommand()
    End Sub
    Private Sub SetMinutes_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetMinutes.ValueChanged
        BuildCommand()
    End Sub
    Private Sub SetSeconds_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetSeconds.ValueChanged
        BuildCommand()
    End Sub
#End Region

    Private Sub SetByte_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetByte.ValueChanged
        BuildCommand()
    End Sub

    Private Sub SetGroup_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetGroup.ValueChanged
        BuildCommand()
    End Sub

    Private Sub SetTimer_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetTimer.ValueChanged
        BuildCommand()
    End Sub

    ''' <summary>
    ''' Copies all ten boxes, visible or hidden, converting each text with Int. Each box must hold a
    ''' whole number from 0 to 255 for the assignment to a Byte element to succeed. Data(1) tells
    ''' the reader how many of the entries from Data(2) onward belong to the command.
    ''' </summary>
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Data(1) = Int(Byte1.Text)
        Data(2) = Int(Byte2.Text)
        Data(3) = Int(Byte3.Text)
        Data(4) = Int(Byte4.Text)
        Data(5) = Int(Byte5.Text)
        Data(6) = Int(Byte6.Text)
        Data(7) = Int(Byte7.Text)
        Data(8) = Int(Byte8.Text)
        Data(9) = Int(Byte9.Text)
        Data(10) = Int(Byte10.Text)
    End Sub

#End Region

End Class
