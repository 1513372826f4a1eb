''' <summary>
''' Opened by the entry "Remote Access (Tunneling to Nearby Wireless Devices)"; only the members its callers use.
''' </summary>
Public Class frmTunnel
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Remote Access (Tunneling to Nearby Wireless Devices)"
    End Sub
End Class
