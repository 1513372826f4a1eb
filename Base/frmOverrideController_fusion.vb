''' <summary>
''' Opened by the entry "Fusion Override Controller"; only the members its callers use.
''' </summary>
Public Class frmOverrideController_fusion
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Fusion Override Controller"
    End Sub
End Class
