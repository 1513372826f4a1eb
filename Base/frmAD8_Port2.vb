''' <summary>
''' Opened by the entry "AD8 8-Channel Analog to Digital Conversion Command Set (Port 2)"; only the members its callers use.
''' </summary>
Public Class frmAD8_Port2
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "AD8 8-Channel Analog to Digital Conversion Command Set (Port 2)"
    End Sub
End Class
