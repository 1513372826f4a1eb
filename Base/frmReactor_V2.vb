''' <summary>
''' Opened by the entry "Reactor Generation II Automatic Relay Controller"; only the members its callers use.
''' </summary>
Public Class frmReactor_V2
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Reactor Generation II Automatic Relay Controller"
    End Sub
End Class
