''' <summary>
''' Opened by the entry "PWM Series Command Set"; only the members its callers use.
''' </summary>
Public Class frmPWM8X
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "PWM Series Command Set"
    End Sub
End Class
