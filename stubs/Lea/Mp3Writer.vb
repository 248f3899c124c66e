' Stands in for Zalrano.Lea.Controls.Media.Mp3Writer, the maker's MP3 encoder. The PCM written to
' it is encoded by LAME (Debian's libmp3lame0) and the MP3 frames go to the output stream.
Imports System.Runtime.InteropServices
Imports Zalrano.Lea.Controls.Media.WaveLib

Namespace Zalrano.Lea.Controls.Media

    Public Class Mp3Writer
        Inherits AudioWriter

        Private Const LAME As String = "libmp3lame.so.0"
        Private Const BIT_RATE As Integer = 128
        ' LAME encodes 1152 samples per channel into one frame.
        Private Const SAMPLES_PER_FRAME As Integer = 1152

        <DllImport(LAME)> Private Shared Function lame_init() As IntPtr
        End Function
        <DllImport(LAME)> Private Shared Function lame_set_num_channels(ByVal gfp As IntPtr, ByVal channels As Integer) As Integer
        End Function
        <DllImport(LAME)> Private Shared Function lame_set_in_samplerate(ByVal gfp As IntPtr, ByVal rate As Integer) As Integer
        End Function
        <DllImport(LAME)> Private Shared Function lame_set_brate(ByVal gfp As IntPtr, ByVal kbps As Integer) As Integer
        End Function
        <DllImport(LAME)> Private Shared Function lame_init_params(ByVal gfp As IntPtr) As Integer
        End Function
        <DllImport(LAME)> Private Shared Function lame_encode_buffer_interleaved(ByVal gfp As IntPtr, ByVal pcm() As Short, ByVal samplesPerChannel As Integer, ByVal mp3buf() As Byte, ByVal mp3bufSize As Integer) As Integer
        End Function
        <DllImport(LAME)> Private Shared Function lame_encode_flush(ByVal gfp As IntPtr, ByVal mp3buf() As Byte, ByVal size As Integer) As Integer
        End Function
        <DllImport(LAME)> Private Shared Function lame_close(ByVal gfp As IntPtr) As Integer
        End Function

        Private mvarLame As IntPtr
        ' Bytes of an incomplete sample frame left over from the last Write.
        Private mvarRest As New List(Of Byte)

        ''' <summary>
        ''' Starts an encoder for 16-bit PCM of the given format writing to output.
        ''' </summary>
        Public Sub New(ByVal output As Stream, ByVal inputFormat As WaveFormat)
            MyBase.New(output, inputFormat)
            mvarLame = lame_init()
            lame_set_num_channels(mvarLame, inputFormat.nChannels)
            lame_set_in_samplerate(mvarLame, inputFormat.nSamplesPerSec)
            lame_set_brate(mvarLame, BIT_RATE)
            If lame_init_params(mvarLame) < 0 Then
                lame_close(mvarLame)
                mvarLame = IntPtr.Zero
                Throw New InvalidOperationException("LAME refused the format")
            End If
        End Sub

        Public Overrides ReadOnly Property OptimalBufferSize() As Integer
            Get
                Return SAMPLES_PER_FRAME * mvarInputFormat.nBlockAlign * 4
            End Get
        End Property

        ''' <summary>
        ''' Encodes count bytes of PCM from buffer and writes the MP3 data LAME gives back.
        ''' </summary>
        Public Overrides Sub Write(ByVal buffer() As Byte, ByVal index As Integer, ByVal count As Integer)
            Dim pcmBytes As New List(Of Byte)(mvarRest)
            For i As Integer = index To index + count - 1
                pcmBytes.Add(buffer(i))
            Next
            Dim whole As Integer = pcmBytes.Count - pcmBytes.Count Mod mvarInputFormat.nBlockAlign
            mvarRest = pcmBytes.GetRange(whole, pcmBytes.Count - whole)
            If whole = 0 Then Return

            Dim samples(whole \ 2 - 1) As Short
            System.Buffer.BlockCopy(pcmBytes.ToArray, 0, samples, 0, whole)
            Dim samplesPerChannel As Integer = samples.Length \ mvarInputFormat.nChannels
            ' The size LAME's documentation asks for: 1.25 * samples + 7200.
            Dim mp3(samplesPerChannel * 5 \ 4 + 7200 - 1) As Byte
            Dim written As Integer = lame_encode_buffer_interleaved(mvarLame, samples, samplesPerChannel, mp3, mp3.Length)
            If written < 0 Then Throw New IOException("LAME encoding failed: " & written)
            OutStream.Write(mp3, 0, written)
        End Sub

        ''' <summary>
        ''' Writes LAME's last frames, frees the encoder and closes the output stream.
        ''' </summary>
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If mvarLame <> IntPtr.Zero Then
                Dim mp3(7200 - 1) As Byte
                Dim written As Integer = lame_encode_flush(mvarLame, mp3, mp3.Length)
                If written > 0 Then OutStream.Write(mp3, 0, written)
                lame_close(mvarLame)
                mvarLame = IntPtr.Zero
            End If
            MyBase.Dispose(disposing)
        End Sub

    End Class

End Namespace
