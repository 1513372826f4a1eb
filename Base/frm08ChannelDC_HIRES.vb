''' <summary>
''' Opened by the entry "Pulsar Series PWM Output Command Set"; only the members its callers use.
''' </summary>
Public Class frm08ChannelDC_HIRES
    Inherits System.Windows.Forms.Form

    Public NCDComponent1 As NCD.NCDComponent

    Public Sub New()
        Text = "Pulsar Series PWM Output Command Set"
    End Sub
End Class
