''' <summary>
''' Opened by the button "Device Configuration"; only the members its callers use.
''' </summary>
Public Class frmDeviceConfiguration
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Device Configuration"
    End Sub
End Class
