''' <summary>
''' Opened by the button "Activate Device"; only the members its callers use.
''' </summary>
Public Class frmDeviceConfigurationDualFusionActivation
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Activate Device"
    End Sub
End Class
