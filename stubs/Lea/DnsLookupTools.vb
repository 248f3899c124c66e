' Stands in for Zalrano.Lea.Controls.UIClasses.DnsLookupTools (DnsEx, MX_Record, DnsReplyCode),
' the maker's DNS client used by the SMTP client to find a domain's mail servers. This one sends
' a plain DNS query over UDP to the machine's DNS servers.
Imports System.Net
Imports System.Net.NetworkInformation
Imports System.Net.Sockets

Namespace Zalrano.Lea.Controls.UIClasses.DnsLookupTools

    ''' <summary>
    ''' The RCODE of a DNS reply (RFC 1035 4.1.1).
    ''' </summary>
    Public Enum DnsReplyCode
        NoError = 0
        FormatError = 1
        ServerFailure = 2
        NameError = 3
        NotImplemented = 4
        Refused = 5
    End Enum

    Public Class MX_Record
        Private mvarHost As String
        Private mvarPreference As Integer

        Public Sub New(ByVal host As String, ByVal preference As Integer)
            mvarHost = host
            mvarPreference = preference
        End Sub

        Public ReadOnly Property Host() As String
            Get
                Return mvarHost
            End Get
        End Property

        Public ReadOnly Property Preference() As Integer
            Get
                Return mvarPreference
            End Get
        End Property
    End Class

    Public Class DnsEx

        Private Const DNS_PORT As Integer = 53
        Private Const TYPE_MX As Integer = 15
        Private Const CLASS_IN As Integer = 1
        Private Const TIMEOUT_MS As Integer = 5000

        Private mvarServers As New List(Of IPAddress)

        ''' <summary>
        ''' Takes the DNS servers the machine's network settings name (on Linux /etc/resolv.conf).
        ''' </summary>
        Public Sub SetDnsServers()
            mvarServers.Clear()
            For Each nic As NetworkInterface In NetworkInterface.GetAllNetworkInterfaces
                For Each address As IPAddress In nic.GetIPProperties.DnsAddresses
                    If Not mvarServers.Contains(address) Then mvarServers.Add(address)
                Next
            Next
        End Sub

        ''' <summary>
        ''' Asks the servers in turn for the MX records of domain. records gets them sorted by
        ''' preference. A server that does not answer in time gives ServerFailure when none other
        ''' answers.
        ''' </summary>
        Public Function GetMXRecords(ByVal domain As String, ByRef records() As MX_Record) As DnsReplyCode
            Dim query() As Byte = BuildQuery(domain)
            records = New MX_Record() {}
            For Each server As IPAddress In mvarServers
                Dim reply() As Byte
                Using udp As New UdpClient(server.AddressFamily)
                    udp.Client.ReceiveTimeout = TIMEOUT_MS
                    Dim endPoint As New IPEndPoint(server, DNS_PORT)
                    udp.Send(query, query.Length, endPoint)
                    Try
                        reply = udp.Receive(endPoint)
                    Catch ex As SocketException
                        Continue For
                    End Try
                End Using
                ' The reply must carry the query's ID.
                If reply.Length < 12 OrElse reply(0) <> query(0) OrElse reply(1) <> query(1) Then Continue For
                Dim code As DnsReplyCode = CType(reply(3) And &HF, DnsReplyCode)
                If code = DnsReplyCode.NoError Then records = ReadMXRecords(reply)
                Return code
            Next
            Return DnsReplyCode.ServerFailure
        End Function

        ' Header (random ID, recursion desired, one question) and the question: domain, MX, IN.
        Private Function BuildQuery(ByVal domain As String) As Byte()
            Dim packet As New List(Of Byte)
            Dim id(1) As Byte
            Dim rnd As New Random
            rnd.NextBytes(id)
            packet.AddRange(id)
            packet.AddRange(New Byte() {&H1, &H0, 0, 1, 0, 0, 0, 0, 0, 0})
            For Each label As String In domain.Trim.TrimEnd("."c).Split("."c)
                Dim bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(label)
                packet.Add(CByte(bytes.Length))
                packet.AddRange(bytes)
            Next
            packet.Add(0)
            packet.AddRange(New Byte() {0, TYPE_MX, 0, CLASS_IN})
            Return packet.ToArray
        End Function

        Private Function ReadMXRecords(ByVal reply() As Byte) As MX_Record()
            Dim found As New List(Of MX_Record)
            Dim questions As Integer = ReadUInt16(reply, 4)
            Dim answers As Integer = ReadUInt16(reply, 6)
            Dim pos As Integer = 12
            For i As Integer = 1 To questions
                ReadName(reply, pos)
                pos += 4
            Next
            For i As Integer = 1 To answers
                ReadName(reply, pos)
                Dim rrType As Integer = ReadUInt16(reply, pos)
                Dim rdLength As Integer = ReadUInt16(reply, pos + 8)
                pos += 10
                If rrType = TYPE_MX Then
                    Dim namePos As Integer = pos + 2
                    found.Add(New MX_Record(ReadName(reply, namePos), ReadUInt16(reply, pos)))
                End If
                pos += rdLength
            Next
            found.Sort(Function(a, b) a.Preference.CompareTo(b.Preference))
            Return found.ToArray
        End Function

        ' Reads a domain name at pos, following compression pointers; pos ends after the name.
        Private Function ReadName(ByVal reply() As Byte, ByRef pos As Integer) As String
            Dim labels As New List(Of String)
            Dim p As Integer = pos
            Dim jumped As Boolean = False
            Do
                Dim length As Integer = reply(p)
                If length = 0 Then
                    p += 1
                    Exit Do
                ElseIf (length And &HC0) = &HC0 Then
                    If Not jumped Then pos = p + 2
                    jumped = True
                    p = ((length And &H3F) << 8) Or reply(p + 1)
                Else
                    labels.Add(System.Text.Encoding.ASCII.GetString(reply, p + 1, length))
                    p += length + 1
                End If
            Loop
            If Not jumped Then pos = p
            Return String.Join(".", labels.ToArray)
        End Function

        Private Function ReadUInt16(ByVal reply() As Byte, ByVal pos As Integer) As Integer
            Return (CInt(reply(pos)) << 8) Or reply(pos + 1)
        End Function

    End Class

End Namespace
