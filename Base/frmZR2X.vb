''' <summary>
''' Opened by the entry "R1x/R2x/ZR1x/ZR2x Series Devices"; only the members its callers use.
''' </summary>
Public Class frmZR2X
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "R1x/R2x/ZR1x/ZR2x Series Devices"
    End Sub
End Class
