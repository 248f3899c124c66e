Imports Symphony.Interlude.Service.Common.UDP

''' <summary>Status and errors reach the controller as UDP datagrams.</summary>
<TestFixture>
Public Class UdpSenderTests

    <Test>
    Public Sub SendsOneDatagramToTheClientEndpoint()
        ' Port 0 lets the system choose a free loopback port, read back below.
        Using listener As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            ' With a 5-second timeout, Receive throws instead of blocking forever when no datagram
            ' arrives.
            listener.Client.ReceiveTimeout = 5000
            Dim port As Integer = CType(listener.Client.LocalEndPoint, IPEndPoint).Port
            Dim s As New Sender
            s.ClientAddress = IPAddress.Loopback
            s.ClientPort = port
            s.SendMessage("*Service has not been configured")
            Dim from As IPEndPoint = Nothing
            Dim data As Byte() = listener.Receive(from)
            ' The payload is decoded as ASCII and must equal the sent text exactly, with nothing
            ' added.
            Assert.AreEqual("*Service has not been configured", System.Text.Encoding.ASCII.GetString(data))
        End Using
    End Sub

    <Test>
    Public Sub RefusesAProtocolOtherThanUdp()
        Dim s As New Sender
        ' The failure comes from assigning the Protocol property, not from a later send.
        Assert.Throws(Of ProtocolNotSupportedException)(Sub() s.Protocol = ProtocolType.Tcp)
    End Sub

End Class
