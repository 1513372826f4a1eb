''' <summary>
''' Opened by the button "TLEE Block Viewer"; only the members its callers use.
''' </summary>
Public Class frmTLEEBlockViewer
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "TLEE Block Viewer"
    End Sub
End Class
