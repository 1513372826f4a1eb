''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: Reactor Relay"; only the members its callers use.
''' </summary>
Public Class frmReactor_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: Reactor Relay"
    End Sub
End Class
