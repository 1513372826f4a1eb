''' <summary>
''' Opened by the entry "Current Monitoring Command Set"; only the members its callers use.
''' </summary>
Public Class frmCMR8
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Current Monitoring Command Set"
    End Sub
End Class
