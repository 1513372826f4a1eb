''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: ProXR"; only the members its callers use.
''' </summary>
Public Class frmProXR_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: ProXR"
    End Sub
End Class
