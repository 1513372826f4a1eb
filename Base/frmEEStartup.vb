''' <summary>
''' Opened by the entry "I2C Powerup Initialization"; only the members its callers use.
''' </summary>
Public Class frmEEStartup
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "I2C Powerup Initialization"
    End Sub
End Class
