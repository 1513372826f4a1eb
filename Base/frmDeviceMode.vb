''' <summary>
''' Shows the device's mode and switches it between run mode, where the configuration settings are
''' locked, and configuration mode, where they may be changed.
''' </summary>
Public Class frmDeviceMode
    Public NCDComponent1 As NCD.NCDComponent
    Public UsingAPI As Boolean = frmBASE.APISupport

    Private Sub frmDeviceMode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowMode()
    End Sub

    ''' <summary>
    ''' 85 is run mode, 86 configuration mode and 87 security lockdown; -1 means no answer.
    ''' </summary>
    Sub ShowMode()
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21)
        Dim Mode As Integer = NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        If Mode = 85 Then
            lblMode.Text = "Run Mode: Configuration Settings are Locked"
            lblMode.BackColor = Color.Lime
        ElseIf Mode = 86 Then
            lblMode.Text = "Configuration Mode: Settings May be Changed"
            lblMode.BackColor = Color.LightPink
        ElseIf Mode = 87 Then
            lblMode.Text = "Security Lockdown Mode"
            lblMode.BackColor = Color.Red
        Else
            lblMode.Text = "The Controller is not Responding"
            lblMode.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub btnConfiguration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfiguration.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H56, &H78)
        NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ShowMode()
    End Sub

    Private Sub btnRun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRun.Click
        NCDLib.WriteBytesAPI(NCDComponent1, UsingAPI, &HFE, &H21, &H8C, &H63)
        NCDLib.ReadByteAPI(NCDComponent1, UsingAPI)
        ShowMode()
    End Sub
End Class
