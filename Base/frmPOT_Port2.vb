''' <summary>
''' Opened by the entry "UXP Potentiometer Control Command Set (Port 2)"; only the members its callers use.
''' </summary>
Public Class frmPOT_Port2
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "UXP Potentiometer Control Command Set (Port 2)"
    End Sub
End Class
