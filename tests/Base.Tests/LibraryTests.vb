Imports System.Net
Imports System.Net.Sockets

Public Class LibraryTests

    ''' <summary>A peer on loopback that answers each packet with the given bytes.</summary>
    Private Function Peer(ByVal answer As Byte()) As TcpListener
        ' Port 0 lets the system pick a free port; callers read the real one back from
        ' LocalEndpoint.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        ' Only one connection is accepted. The callback reads a single byte so the answer goes out
        ' after the request has begun, then writes the whole answer once; an empty answer writes
        ' nothing.
        listener.BeginAcceptTcpClient(Sub(r)
                                          Dim client = listener.EndAcceptTcpClient(r)
                                          Dim s = client.GetStream()
                                          s.ReadByte()
                                          s.Write(answer, 0, answer.Length)
                                      End Sub, Nothing)
        Return listener
    End Function

    ''' <summary>
    ''' Ask sends one framed request to a fresh peer and returns what the framed read made of the
    ''' peer's answer. Nothing means the reply was rejected, and count is the payload length the
    ''' read expects.
    ''' </summary>
    Private Function Ask(ByVal answer As Byte(), ByVal count As Integer) As Byte()
        Dim listener = Peer(answer)
        Dim ncd = Connect(CType(listener.LocalEndpoint, IPEndPoint).Port)
        NCDLib.WriteBytesAPI(ncd, True, 254, 33)
        Dim reply = NCDLib.ReadBytesAPI(ncd, True, count)
        ncd.ClosePort()
        listener.Stop()
        Return reply
    End Function

    <Fact>
    Public Sub FramedReplyIsCheckedAndUnwrapped()
        ' These bytes fit a last byte that is the low byte of the sum of the others: 170+1+85=256
        ' leaves 0. Only the payload 85 comes back.
        Assert.Equal(New Byte() {85}, Ask(New Byte() {170, 1, 85, 0}, 1))
        ' A last byte of 1 no longer matches that sum, so the read yields Nothing.
        Assert.Null(Ask(New Byte() {170, 1, 85, 1}, 1))
        ' Here 170+2+85+0=257 leaves 1, which matches the last byte. The declared length 2 differs
        ' from the count 1 asked for.
        Assert.Null(Ask(New Byte() {170, 2, 85, 0, 1}, 1))
        ' An empty answer also yields Nothing rather than an empty array.
        Assert.Null(Ask(New Byte() {}, 1))
        ' Every Ask sent the same request: 170, length 2, payload 254 33, then 203, the low byte
        ' of 170+2+254+33=459.
        Assert.Equal("170 2 254 33 203 ", NCDLib.GetLastTransmitString())
    End Sub

    <Fact>
    Public Sub ReadByteApiTalksToTheBoard()
        Dim server = StartBoard("fusion")
        Dim ncd = Connect(server.Port)
        NCDLib.WriteBytesAPI(ncd, True, 254, 53, 131)
        Assert.Equal(15, NCDLib.ReadByteAPI(ncd, True))
        ' Once the board's Api flag is cleared, the framed read gives -1. The unframed write and
        ' read below still get 15.
        server.Board.Api = False
        NCDLib.WriteBytesAPI(ncd, True, 254, 53, 131)
        Assert.Equal(-1, NCDLib.ReadByteAPI(ncd, True))
        NCDLib.WriteBytesAPI(ncd, False, 254, 53, 131)
        Assert.Equal(15, NCDLib.ReadByteAPI(ncd, False))
        ncd.ClosePort()
        server.Stop()
    End Sub

    <Fact>
    Public Sub ConversionsAndLimits()
        Assert.Equal("2.50 V", NCDLib.ReactorV2.Translate("8-Bit Analog Voltage", 128, False))
        ' The distance cases share the reading 48, and their expected strings agree: 1 foot is
        ' 30.48 centimeters and 0.3048 meters, printed to two decimals.
        Assert.Equal("1.00 Ft", NCDLib.ReactorV2.Translate("Distance in Feet", 48, False))
        Assert.Equal("30.48 Centimeters", NCDLib.ReactorV2.Translate("Distance in Centimeters", 48, True))
        Assert.Equal("0.30 M", NCDLib.ReactorV2.Translate("Distance in Meters", 48, False))
        Assert.Equal(0, NCDLib.ReactorV2.Translate("Temperature in Celsius", 20, False))
        ' Limit_8BIT clamps 300 down to 255, and Limit_12BIT clamps -5 up to 0.
        Assert.Equal(255, NCDLib.Safe.Limit_8BIT(300))
        Assert.Equal(0, NCDLib.Safe.Limit_12BIT(-5))
        Assert.Equal(7, NCDLib.Safe.Limit_Value(3, 7, 5))
        Assert.True(NCDLib.Safe.FusionFirmwareVersionCheck(2, 10, 3, 0, False))
        Assert.False(NCDLib.Safe.FusionFirmwareVersionCheck(0, 8, 0, 7, False))
    End Sub
End Class
