''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: Reactor Input"; only the members its callers use.
''' </summary>
Public Class frmReactorAD8_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: Reactor Input"
    End Sub
End Class
