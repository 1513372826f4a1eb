''' <summary>
''' Opened by the entry "Relay State Store and Restore"; only the members its callers use.
''' </summary>
Public Class frmStoreAndRestore
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Relay State Store and Restore"
    End Sub
End Class
