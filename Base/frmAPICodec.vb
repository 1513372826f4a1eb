''' <summary>
''' Opened by the entry "API Codec"; only the members its callers use.
''' </summary>
Public Class frmAPICodec
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "API Codec"
    End Sub
End Class
