''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: Fusion Series Controllers"; only the members its callers use.
''' </summary>
Public Class frmFusion_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: Fusion Series Controllers"
    End Sub
End Class
