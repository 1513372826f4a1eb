''' <summary>
''' The device configuration form under the name frmBASE opens it by on this kind of controller.
''' </summary>
Public Class frmDeviceConfigurationDualFusion
    Inherits frmDeviceConfiguration
End Class
