''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: AD1216"; only the members its callers use.
''' </summary>
Public Class frmAD1216_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: AD1216"
    End Sub
End Class
