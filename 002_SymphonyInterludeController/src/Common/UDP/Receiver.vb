Imports System
Imports System.Net.Sockets
Imports System.Net
Imports System.Text.Encoding
Imports System.Threading

Namespace Common.UDP
''' <summary>
''' Receives the datagrams the service's Sender sends to 127.0.0.1 on ClientPort, one message per
''' datagram, and raises AfterReceive for each with the text in Message. The service sends ASCII.
''' AfterReceive is raised on the receiving thread, not on the UI thread.
''' </summary>
Public Class Receiver
    Inherits System.ComponentModel.Component

    Public Event AfterReceive(ByVal sender As Object, ByVal e As System.EventArgs)

    Private _ClientPort As Integer = 8999
    Private _Message As String = ""
    Private _udpClient As UdpClient
    Private _thread As Thread

    Public Property ClientPort() As Integer
        Get
            Return _ClientPort
        End Get
        Set(ByVal Value As Integer)
            _ClientPort = Value
        End Set
    End Property

    ''' <summary>
    ''' The text of the last datagram received.
    ''' </summary>
    Public ReadOnly Property Message() As String
        Get
            Return _Message
        End Get
    End Property

    ''' <summary>
    ''' Binds 127.0.0.1:ClientPort and starts the receiving thread. A port already in use throws
    ''' here.
    ''' </summary>
    Public Sub Start()
        _udpClient = New UdpClient(New IPEndPoint(IPAddress.Loopback, _ClientPort))
        _thread = New Thread(AddressOf ReceiveLoop)
        ' A background thread does not keep the process alive after Application.Exit.
        _thread.IsBackground = True
        _thread.Start()
    End Sub

    ''' <summary>
    ''' Closing the socket ends the pending Receive with an exception, which ends the thread.
    ''' </summary>
    Public Sub [Stop]()
        If (Not _udpClient Is Nothing) Then
            _udpClient.Close()
        End If
    End Sub

    Private Sub ReceiveLoop()
        Dim remote As IPEndPoint = Nothing
        Dim data As Byte()
        Do
            Try
                data = _udpClient.Receive(remote)
            Catch ex As Exception
                Exit Do
            End Try
            _Message = ASCII.GetString(data)
            RaiseEvent AfterReceive(Me, New EventArgs)
        Loop
    End Sub
End Class
End Namespace
