''' <summary>
''' Opened by the entry "Digital I/O Controller (Port 1)"; only the members its callers use.
''' </summary>
Public Class frmFusionDigitalIO_Port1
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Digital I/O Controller (Port 1)"
    End Sub
End Class
