''' <summary>
''' Opened by the entry "UXP SCAN Series Contact Closure Input Command Set"; only the members its callers use.
''' </summary>
Public Class frmSCANEnhanced
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "UXP SCAN Series Contact Closure Input Command Set"
    End Sub
End Class
