''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: R1x/R2x/ZR1x/ZR2x"; only the members its callers use.
''' </summary>
Public Class frmR1xR2x_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: R1x/R2x/ZR1x/ZR2x"
    End Sub
End Class
