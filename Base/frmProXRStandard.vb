''' <summary>
''' Opened by the entry "ProXR Standard Relay Control Command Set"; only the members its callers use.
''' </summary>
Public Class frmProXRStandard
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "ProXR Standard Relay Control Command Set"
    End Sub
End Class
