Public Class MainWindowTests

    Private Function Identify(ByVal profile As String, Optional ByVal setup As Action(Of Board) = Nothing) As Tuple(Of List(Of String), String)
        Dim server = StartBoard(profile)
        If setup IsNot Nothing Then setup(server.Board)
        Dim result As Tuple(Of List(Of String), String) = Nothing
        OnUi(Sub()
                 Dim main = OpenBase(server.Port)
                 result = Tuple.Create(Items(main), main.Text)
                 main.Close()
             End Sub)
        server.Stop()
        Return result
    End Function

    <Fact>
    Public Sub FusionWithTleeListsTheFusionSections()
        Dim r = Identify("fusion")
        Assert.Contains("Remote Access (Tunneling to Nearby Wireless Devices)", r.Item1)
        Assert.Contains("Fusion Master Control Panel", r.Item1)
        Assert.Contains("I2C Device Tester", r.Item1)
        Assert.Contains("4.0.8 + TLEE Expansion", r.Item2)
    End Sub
End Class
