''' <summary>
''' Opened by the entry "Quality Control and Diagnostics: Taralist"; only the members its callers use.
''' </summary>
Public Class frmTaralist_Quality
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Quality Control and Diagnostics: Taralist"
    End Sub
End Class
