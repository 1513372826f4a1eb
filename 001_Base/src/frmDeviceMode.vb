''' <summary>
''' Opened by the button "Device Mode"; only the members its callers use.
''' </summary>
Public Class frmDeviceMode
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Device Mode"
    End Sub
End Class
