''' <summary>
''' Opened by the button "Device Identification"; only the members its callers use.
''' </summary>
Public Class frmDeviceIdentificationOlderDevices
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Device Identification"
    End Sub
End Class
