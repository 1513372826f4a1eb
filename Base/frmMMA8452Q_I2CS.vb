''' <summary>
''' Opened by the entry "MMA8452Q_I2CS"; only the members its callers use.
''' </summary>
Public Class frmMMA8452Q_I2CS
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "MMA8452Q_I2CS"
    End Sub
End Class
