''' <summary>
''' Opened by the entry "AD8 8-Channel Analog to Digital Conversion Command Set"; only the members its callers use.
''' </summary>
Public Class frmAD8
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "AD8 8-Channel Analog to Digital Conversion Command Set"
    End Sub
End Class
