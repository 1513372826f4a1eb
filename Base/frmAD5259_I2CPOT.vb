''' <summary>
''' Opened by the entry "AD5259_I2CPOT"; only the members its callers use.
''' </summary>
Public Class frmAD5259_I2CPOT
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent
    Public logWin As frmI2CDeviceTester

    Public Sub New()
        Text = "AD5259_I2CPOT"
    End Sub
End Class
