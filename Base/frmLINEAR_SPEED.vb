''' <summary>
''' Opened by the entry "Linear Actuator with Speed Control Command Set"; only the members its callers use.
''' </summary>
Public Class frmLINEAR_SPEED
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Linear Actuator with Speed Control Command Set"
    End Sub
End Class
