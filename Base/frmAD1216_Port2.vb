''' <summary>
''' Opened by the entry "UXP AD1216 Analog to Digital Conversion Command Set (Port 2)"; only the members its callers use.
''' </summary>
Public Class frmAD1216_Port2
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "UXP AD1216 Analog to Digital Conversion Command Set (Port 2)"
    End Sub
End Class
