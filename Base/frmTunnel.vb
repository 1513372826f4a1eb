''' <summary>
''' Opened by the entry "Remote Access (Tunneling to Nearby Wireless Devices)": sends bytes through
''' the wireless module on port 2 to a device's 64-bit radio address and shows the address and data
''' of the frame that comes back. Bytes are written as decimal numbers separated by spaces.
''' </summary>
Public Class frmTunnel
    Public NCDComponent1 As NCD.NCDComponent

    Private Function ParseBytes(ByVal Text As String) As Byte()
        Return Text.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) CByte(s)).ToArray()
    End Function

    Private Function ShowBytes(ByVal Data As Array) As String
        Return String.Join(" ", Data.Cast(Of Byte).Select(Function(b) b.ToString).ToArray())
    End Function

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        NCDLib.Wireless.S3B_API.Send(NCDComponent1, ParseBytes(Address.Text), ParseBytes(TXData.Text))
        Dim Answer As NCDLib.Wireless.S3B_API.ZigBeeData = NCDLib.Wireless.S3B_API.Receive(NCDComponent1)
        If Answer.Valid Then
            RXAddress.Text = ShowBytes(Answer.Addr)
            RXData.Text = ShowBytes(Answer.Data)
        Else
            RXAddress.Text = "No Answer"
            RXData.Text = ""
        End If
    End Sub
End Class
