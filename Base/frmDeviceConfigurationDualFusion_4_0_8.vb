''' <summary>
''' The device configuration form under the name frmBASE opens it by on this kind of controller.
''' </summary>
Public Class frmDeviceConfigurationDualFusion_4_0_8
    Inherits frmDeviceConfiguration
End Class
