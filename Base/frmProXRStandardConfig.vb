''' <summary>
''' Opened by the entry "ProXR Standard Device Configuration"; only the members its callers use.
''' </summary>
Public Class frmProXRStandardConfig
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "ProXR Standard Device Configuration"
    End Sub
End Class
