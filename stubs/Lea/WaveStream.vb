' Stands in for Zalrano.Lea.Controls.Media.WaveStream, the maker's WAV file reader: a read-only
' stream over the sound data of a RIFF/WAVE file.

Namespace Zalrano.Lea.Controls.Media

    Public Class WaveStream
        Inherits Stream

        Private mvarStream As Stream
        Private mvarDataPos As Long
        Private mvarDataLength As Long

        ''' <summary>
        ''' Opens a WAV file and reads its header; Read then gives the bytes of the data chunk.
        ''' </summary>
        Public Sub New(ByVal fileName As String)
            mvarStream = New FileStream(fileName, FileMode.Open, FileAccess.Read)
            Dim reader As New BinaryReader(mvarStream)
            If System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4)) <> "RIFF" Then Throw New InvalidDataException("Not a RIFF file: " & fileName)
            reader.ReadInt32()
            If System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4)) <> "WAVE" Then Throw New InvalidDataException("Not a WAVE file: " & fileName)
            Do
                Dim chunkId As String = System.Text.Encoding.ASCII.GetString(reader.ReadBytes(4))
                Dim chunkLength As Integer = reader.ReadInt32()
                If chunkId = "data" Then
                    mvarDataPos = mvarStream.Position
                    mvarDataLength = Math.Min(chunkLength, mvarStream.Length - mvarDataPos)
                    Exit Do
                End If
                ' Other chunks (fmt, LIST ...) are skipped; they are padded to an even length.
                mvarStream.Position += chunkLength + (chunkLength And 1)
            Loop
        End Sub

        Public Overrides ReadOnly Property CanRead() As Boolean
            Get
                Return True
            End Get
        End Property

        Public Overrides ReadOnly Property CanSeek() As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property CanWrite() As Boolean
            Get
                Return False
            End Get
        End Property

        ''' <summary>
        ''' Bytes of sound data.
        ''' </summary>
        Public Overrides ReadOnly Property Length() As Long
            Get
                Return mvarDataLength
            End Get
        End Property

        Public Overrides Property Position() As Long
            Get
                Return mvarStream.Position - mvarDataPos
            End Get
            Set(ByVal value As Long)
                Throw New NotSupportedException
            End Set
        End Property

        Public Overrides Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
            Dim left As Long = mvarDataLength - Position
            If count > left Then count = CInt(left)
            If count <= 0 Then Return 0
            Return mvarStream.Read(buffer, offset, count)
        End Function

        Public Overrides Function Seek(ByVal offset As Long, ByVal origin As SeekOrigin) As Long
            Throw New NotSupportedException
        End Function

        Public Overrides Sub Flush()
        End Sub

        Public Overrides Sub SetLength(ByVal value As Long)
            Throw New NotSupportedException
        End Sub

        Public Overrides Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
            Throw New NotSupportedException
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso mvarStream IsNot Nothing Then
                mvarStream.Close()
                mvarStream = Nothing
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
