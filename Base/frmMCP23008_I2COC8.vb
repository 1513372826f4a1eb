''' <summary>
''' Opened by the entry "MCP23008_I2COC"; only the members its callers use.
''' </summary>
Public Class frmMCP23008_I2COC8
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "MCP23008_I2COC"
    End Sub
End Class
