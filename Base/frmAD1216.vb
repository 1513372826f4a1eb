''' <summary>
''' Opened by the entry "UXP AD1216 Analog to Digital Conversion Command Set"; only the members its callers use.
''' </summary>
Public Class frmAD1216
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "UXP AD1216 Analog to Digital Conversion Command Set"
    End Sub
End Class
