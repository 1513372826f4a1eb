' Opening the form loads device memory and sets up the configuration, then clears FormLoading and
' limits the mode options when GetEE(9) returns 10 or 15. Closing stops both timers and sends a
' fixed four-byte command to the device.
Imports NCD.NCDComponent
Imports System.Threading

Partial Public Class frmKFXSetup
    Inherits System.Windows.Forms.Form

    Private Sub frmKFXSetup_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Timer1.Enabled = False
        Changes_Not_Stored_Timer.Enabled = False

        ' The timers are stopped first, so no tick runs after this final write.
        ConfigurationUtility.NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, New Byte() {&HFE, &H21, &H8C, &H63})

    End Sub

    Private Sub frmKFXSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If UsingAPI Then
            Me.Text += " (API Mode)"
        End If

        BuildArrays()
        ReadMemory()
        LockConfigurationMode()
        CheckMode()
        FormLoading = False

        Dim ver As Integer = CInt(GetEE(9))

        ' With 10 or 15, RAW becomes the only selectable mode of the three.
        If ver = 10 Or ver = 15 Then

            RA.Enabled = False
            API.Enabled = False
            RAW.Checked = True
            TimeSlotInterval.Value = 0
            GroupBox9.Enabled = False

        End If

        If API.Checked = True Or RAW.Checked = True Then
        End If

        RefreshMultipleCommands()

        Timer1.Enabled = True
        ' This timer stays off at the end of loading, whatever the earlier setup steps did to it.
        Changes_Not_Stored_Timer.Enabled = False
        Label34.Visible = False

    End Sub


End Class
