''' <summary>
''' Opened by the entry "Digital I/O Controller (Port 2)"; only the members its callers use.
''' </summary>
Public Class frmFusionDigitalIO_Port2
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Digital I/O Controller (Port 2)"
    End Sub
End Class
