''' <summary>
''' Opened by the entry "AD8 Relay Activator / Event Generator"; only the members its callers use.
''' </summary>
Public Class frmAD8RelayActivator
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "AD8 Relay Activator / Event Generator"
    End Sub
End Class
