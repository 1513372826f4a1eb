''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: AD8"; only the members its callers use.
''' </summary>
Public Class frmAD8_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: AD8"
    End Sub
End Class
