''' <summary>
''' Opened by the entry "I2C Current Monitoring": takes the current monitor's I2C address and
''' channel count and opens its calibration settings.
''' </summary>
Public Class ACCurrentMonitoring

    Public NCDComponent1 As NCD.NCDComponent

    Private Sub Calibrate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Calibrate.Click
        Dim frm As New ACCurrentCalibration
        frm.NCDComponent1 = NCDComponent1
        ' The 7-bit address doubled is the address byte the controller sends on the bus.
        frm.DeviceAddress = Address.Value * 2
        frm.ACChannels = Channels.Value
        frm.ShowDialog()
    End Sub
End Class
