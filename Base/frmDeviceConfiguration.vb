''' <summary>
''' Opened by the button "Device Configuration"; opens the timer calibration.
''' </summary>
Public Class frmDeviceConfiguration
    Public NCDComponent1 As NCD.NCDComponent

    Private Sub btnTimerCalibration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTimerCalibration.Click
        Dim frm As New frmTimerCalibration
        frm.NCDComponent1 = NCDComponent1
        frm.ShowDialog()
    End Sub
End Class
