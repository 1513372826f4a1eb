''' <summary>
''' Opened by the entry "AD5693_I2CDAC"; only the members its callers use.
''' </summary>
Public Class frmAD5693_I2CDAC
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "AD5693_I2CDAC"
    End Sub
End Class
