' Sends a text message as one UDP datagram to a configured endpoint, after encoding it with the
' chosen text encoding. Callers set the address, port and encoding through the properties and then
' call SendMessage. SendMessage encodes the string into a byte array and passes it to
' SendUDPMessage. That method opens a new socket for each message, connects it to the current
' endpoint, sends, and closes it.
Imports System
Imports System.Net.Sockets
Imports System.Net
Imports System.Text.Encoding

Namespace Common.UDP
Public Class Sender
    Inherits System.ComponentModel.Component

    Private _Protocol As ProtocolType = ProtocolType.Udp
    ''' <summary>
    ''' Until a caller sets ClientAddress, ClientPort or Client, the target is IPAddress.Any on port
    ''' 8999.
    ''' </summary>
    Private _ClientAddress As IPAddress = IPAddress.Any
    Private _ClientPort As Integer = 8999
    Private _data As Byte() = New Byte() {}
    Private _Encode As EncodingType = EncodingType.ASCII
    Public Property Protocol() As ProtocolType
        Get
            Return _Protocol
        End Get
        Set(ByVal Value As ProtocolType)
            ' Any protocol other than UDP is rejected, so the Udp branch in SendMessage is the
            ' only one ever taken.
            If Value = ProtocolType.Udp Then
                _Protocol = Value
            Else
                Throw New ProtocolNotSupportedException()
            End If
        End Set
    End Property

    Public Property Client() As IPEndPoint
        Get
            ' Each read builds a new endpoint from the two backing fields, so changing the
            ' returned object does not change the sender.
            Return New IPEndPoint(_ClientAddress, _ClientPort)
        End Get
        Set(ByVal Value As IPEndPoint)
            _ClientAddress = Value.Address
            _ClientPort = Value.Port
        End Set
    End Property

    Public Property ClientAddress() As IPAddress
        Get
            Return _ClientAddress
        End Get
        Set(ByVal Value As IPAddress)
            _ClientAddress = Value
        End Set
    End Property

    Public Property ClientPort() As Integer
        Get
            Return _ClientPort
        End Get
        Set(ByVal Value As Integer)
            _ClientPort = Value
        End Set
    End Property

    Public Property Encode() As EncodingType
        Get
            Return _Encode
        End Get
        Set(ByVal Value As EncodingType)
            _Encode = Value
        End Set
    End Property

    Public Sub SendMessage(ByVal message As String)
        Select Case Encode
            Case EncodingType.Default
                _data = [Default].GetBytes(message)
            Case EncodingType.ASCII
                _data = ASCII.GetBytes(message)
            Case EncodingType.Unicode
                _data = Unicode.GetBytes(message)
            Case EncodingType.UTF7
                _data = UTF7.GetBytes(message)
            Case EncodingType.UTF8
                _data = UTF8.GetBytes(message)
            ' An EncodingType value not handled above throws before anything is sent.
            Case Else
                Throw New BadEncodingException()
        End Select

        Try
            Select Case Protocol
                Case ProtocolType.Udp
                    SendUDPMessage(_data)
            End Select
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Function SendUDPMessage(ByVal _data() As Byte) As Integer
        Dim udpClient As UdpClient = Nothing
        Dim length As Integer = 0
        Try
            udpClient = New UdpClient
            udpClient.Connect(Client)
            ' The return value is the number of bytes sent, and SendMessage discards it.
            length = udpClient.Send(_data, _data.Length)
        Catch ex As Exception
            Throw ex
        Finally
            If (Not udpClient Is Nothing) Then
                udpClient.Close()
            End If
            Try
                GC.Collect()
            Catch ex As Exception
            End Try
        End Try
        Return length
    End Function
End Class
End Namespace
