''' <summary>
''' Opened by the entry "TMP100_I2CS"; only the members its callers use.
''' </summary>
Public Class frmTMP100_I2CS
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "TMP100_I2CS"
    End Sub
End Class
