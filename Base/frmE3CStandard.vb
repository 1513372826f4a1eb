''' <summary>
''' Opened by the entry "E3C Standard Device Networking"; only the members its callers use.
''' </summary>
Public Class frmE3CStandard
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "E3C Standard Device Networking"
    End Sub
End Class
