''' <summary>
''' Opened by the entry "I2C Current Monitoring"; only the members its callers use.
''' </summary>
Public Class ACCurrentMonitoring
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "I2C Current Monitoring"
    End Sub
End Class
