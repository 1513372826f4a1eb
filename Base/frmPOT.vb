' Controls digital potentiometers on an attached NCD controller. Each slider move or button click
' logs a command to the TX label, sends it through WriteBytesAPI, then reads one reply byte with
' Confirm and logs it as RX. TXNew must run first because it resets the log line; TXByte and
' RXByte then append to it. PotSelect picks the channel and PotValue holds the level.
Imports System.IO.Ports
Public Class frmPOT
    Public NCDComponent1 As NCD.NCDComponent
    ''' <summary>
    ''' Copied from frmBASE.APISupport when the form is created and passed to every write and read.
    ''' </summary>
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub PotSelect_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PotSelect.Scroll
        Dat1.Text = PotSelect.Value.ToString
        ' Selections above 31 disable Store and Load, while the live control commands below stay
        ' available.
        If PotSelect.Value > 31 Then
            StorePot.Enabled = False
            LoadPot.Enabled = False
        Else
            StorePot.Enabled = True
            LoadPot.Enabled = True
        End If
    End Sub

    Private Sub PotValue_Scroll(ByVal sender As Object, ByVal e As System.Windows.Forms.ScrollEventArgs) Handles PotValue.Scroll
        Dim Temp As Integer
        Dat2.Text = PotValue.Value.ToString
        ' A single channel gets command 0xAA with channel and value. With SelectAll checked,
        ' command 0xAB sends only the value.
        If SelectAll.Checked = False Then
            TXNew("Control Potentiometer:")
            TXByte(&HFE)
            TXByte(&HAA)
            TXByte(PotSelect.Value)
            TXByte(PotValue.Value)
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAA, PotSelect.Value, PotValue.Value)
            Temp = Confirm()
            RXByte(Temp)
        Else
            TXNew("Control All Potentiometers:")
            TXByte(&HFE)
            TXByte(&HAB)
            TXByte(PotValue.Value)
            ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAB, PotValue.Value)
            Temp = Confirm()
            RXByte(Temp)
        End If
    End Sub

    Private Sub LoadPot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPot.Click
        Dim Temp As Integer
        TXNew("Load Pot:")
        TXByte(&HFE)
        TXByte(&HAD)
        TXByte(PotSelect.Value)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAD, PotSelect.Value)
        Temp = Confirm()
        ' Only a non-negative reply is copied into the slider and its label.
        If Temp >= 0 Then
            PotValue.Value = Temp
            Dat2.Text = Temp.ToString
        End If
        ' The reply is logged even when it is negative.
        RXByte(Temp)
    End Sub

    Private Sub StorePot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StorePot.Click
        Dim Temp As Integer
        TXNew("Save Pot:")
        TXByte(&HFE)
        TXByte(&HAC)
        TXByte(PotSelect.Value)
        TXByte(PotValue.Value)
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &HAC, PotSelect.Value, PotValue.Value)
        Temp = Confirm()
        RXByte(Temp)
    End Sub

    ''' <summary>
    ''' Replaces the whole log text, so each command starts a fresh TX line.
    ''' </summary>
    Public Sub TXNew(ByVal Label As String)
        TX.Text = Label + "  TX: "
    End Sub

    Public Sub TXLabel(ByVal Label As String)
        TX.Text = TX.Text + "  " + Label
    End Sub

    Public Sub TXByte(ByVal Label As Integer)
        If frmBASE.HelpDecimal = True Then
            TX.Text = TX.Text + (Label.ToString) + " "
        Else
            ' Pads to two hex digits: 10 shows as 0x0A, and 200 shows as 0xC8.
            If Int(Label) > 15 Then
                TX.Text = TX.Text + ("0x") + Hex(Int(Label.ToString)).ToString + " "
            Else
                TX.Text = TX.Text + ("0x0") + Hex(Int(Label.ToString)).ToString + " "
            End If
        End If
    End Sub

    Public Sub RXByte(ByVal Label As Integer)
        If frmBASE.HelpDecimal = True Then
            TX.Text = TX.Text + "  RX: " + (Label.ToString)
        Else
            If Int(Label) > 15 Then
                TX.Text = TX.Text + "  RX: 0x" + Hex(Int(Label.ToString)).ToString + " "
            Else
                TX.Text = TX.Text + "  RX: 0x0" + Hex(Int(Label.ToString)).ToString + " "
            End If
        End If
    End Sub

    ''' <summary>
    ''' The result has no declared type, so it comes back as Object. DoEvents lets the form repaint
    ''' the updated log after the reply.
    ''' </summary>
    Public Function Confirm()
        Confirm = ConfigurationUtility.NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        Application.DoEvents()
    End Function

    Private Sub frmPOT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Appends " (API Mode)" to the window title.
        If UsingAPI = True Then Text = Text + " (API Mode)"
    End Sub

    Public Sub LinkTo(ByVal Address As String)
        ' Any exception from launching the address is swallowed, so a failed launch does nothing
        ' visible.
        Dim e As Exception
        Try
            System.Diagnostics.Process.Start(Address)
        Catch e
        End Try
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkTo("http://assets.example/QSG/Potentiometer_Quick_Start_Guide.pdf")
    End Sub
End Class
