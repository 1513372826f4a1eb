''' <summary>
''' Opened by the entry "ProXR Standard Baud Rate Adjustment"; only the members its callers use.
''' </summary>
Public Class frmRS232Special
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "ProXR Standard Baud Rate Adjustment"
    End Sub
End Class
