''' <summary>
''' Opened by the entry "AVA Security Command Set"; only the members its callers use.
''' </summary>
Public Class frmDeviceSecurity
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "AVA Security Command Set"
    End Sub
End Class
