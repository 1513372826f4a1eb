''' <summary>
''' Opened by the entry "MCP3426_I2CADC"; only the members its callers use.
''' </summary>
Public Class frmMCP3426_I2CADC
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "MCP3426_I2CADC"
    End Sub
End Class
