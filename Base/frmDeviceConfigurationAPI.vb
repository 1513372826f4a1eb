''' <summary>
''' The device configuration form under the name frmBASE opens it by on this kind of controller.
''' </summary>
Public Class frmDeviceConfigurationAPI
    Inherits frmDeviceConfiguration
End Class
