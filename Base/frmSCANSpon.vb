''' <summary>
''' Opened by the entry "UXP SCAN Series Data Stream Output Controller"; only the members its callers use.
''' </summary>
Public Class frmSCANSpon
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "UXP SCAN Series Data Stream Output Controller"
    End Sub
End Class
