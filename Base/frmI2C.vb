''' <summary>
''' Opened by the entry "I2C Sensor and Peripheral Interface"; only the members its callers use.
''' </summary>
Public Class frmI2C
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "I2C Sensor and Peripheral Interface"
    End Sub
End Class
