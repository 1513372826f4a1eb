''' <summary>
''' Opened by the entry "Taralist Enhanced Event Controller"; only the members its callers use.
''' </summary>
Public Class frmTaralistII
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Taralist Enhanced Event Controller"
    End Sub
End Class
