''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: PWM Series"; only the members its callers use.
''' </summary>
Public Class frmPWM8x_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: PWM Series"
    End Sub
End Class
