''' <summary>
''' Opened by the entry "SSD1306_I2COLED"; only the members its callers use.
''' </summary>
Public Class frmSSD1306
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "SSD1306_I2COLED"
    End Sub
End Class
