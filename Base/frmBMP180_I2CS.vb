''' <summary>
''' Opened by the entry "BMP180_I2CS"; only the members its callers use.
''' </summary>
Public Class frmBMP180_I2CS
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "BMP180_I2CS"
    End Sub
End Class
