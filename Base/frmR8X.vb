''' <summary>
''' Opened by the entry "Pro Series Relay Control Command Set"; only the members its callers use.
''' </summary>
Public Class frmR8X
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Pro Series Relay Control Command Set"
    End Sub
End Class
