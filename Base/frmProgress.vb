''' <summary>
''' The progress window frmBASE shows while it searches for the baud rate and loads the device's
''' settings. ProgressBar1 runs from 0 to 20, so a value above that is ignored and hides nothing.
''' </summary>
Public Class frmProgress
    Inherits System.Windows.Forms.Form

    Friend WithEvents ProgressBar1 As New System.Windows.Forms.ProgressBar With {.Maximum = 20, .Location = New System.Drawing.Point(12, 56), .Size = New System.Drawing.Size(360, 23)}
    Friend WithEvents Label1 As New System.Windows.Forms.Label With {.Location = New System.Drawing.Point(12, 9), .Size = New System.Drawing.Size(360, 18)}
    Friend WithEvents Label2 As New System.Windows.Forms.Label With {.Location = New System.Drawing.Point(12, 31), .Size = New System.Drawing.Size(360, 18)}

    Public Sub New()
        Text = "Please Wait"
        ClientSize = New System.Drawing.Size(384, 91)
        FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Controls.AddRange({ProgressBar1, Label1, Label2})
    End Sub
End Class
