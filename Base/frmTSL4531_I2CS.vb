''' <summary>
''' Opened by the entry "TSL4531_I2CS"; only the members its callers use.
''' </summary>
Public Class frmTSL4531_I2CS
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "TSL4531_I2CS"
    End Sub
End Class
