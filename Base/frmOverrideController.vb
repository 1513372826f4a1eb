''' <summary>
''' Opened by the entry "Taralist Enhanced Override Controller"; only the members its callers use.
''' </summary>
Public Class frmOverrideController
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Taralist Enhanced Override Controller"
    End Sub
End Class
