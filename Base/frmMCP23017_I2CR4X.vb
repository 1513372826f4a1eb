''' <summary>
''' Opened by the entry "MCP23017_I2CR4X"; only the members its callers use.
''' </summary>
Public Class frmMCP23017_I2CR4X
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "MCP23017_I2CR4X"
    End Sub
End Class
