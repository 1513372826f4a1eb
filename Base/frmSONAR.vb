''' <summary>
''' Opened by the entry "Ultrasonic Distance Measurement (4-Channel)"; only the members its callers use.
''' </summary>
Public Class frmSONAR
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Ultrasonic Distance Measurement (4-Channel)"
    End Sub
End Class
