''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: SCAN"; only the members its callers use.
''' </summary>
Public Class frmSCAN_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: SCAN"
    End Sub
End Class
