''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: Pro Series"; only the members its callers use.
''' </summary>
Public Class frmR8xR4x_Quality_V2
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: Pro Series"
    End Sub
End Class
