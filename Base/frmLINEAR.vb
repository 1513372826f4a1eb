''' <summary>
''' Opened by the entry "Linear Actuator Command Set"; only the members its callers use.
''' </summary>
Public Class frmLINEAR
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Linear Actuator Command Set"
    End Sub
End Class
