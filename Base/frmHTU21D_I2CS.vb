''' <summary>
''' Opened by the entry "HTU21D_I2CS"; only the members its callers use.
''' </summary>
Public Class frmHTU21D_I2CS
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "HTU21D_I2CS"
    End Sub
End Class
