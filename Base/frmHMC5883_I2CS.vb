''' <summary>
''' Opened by the entry "HMC5883_I2CS"; only the members its callers use.
''' </summary>
Public Class frmHMC5883_I2CS
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "HMC5883_I2CS"
    End Sub
End Class
