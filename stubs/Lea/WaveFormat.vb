' Stands in for Zalrano.Lea.Controls.Media.WaveLib.WaveFormat, the maker's PCM format
' description (the WAVEFORMATEX fields).

Namespace Zalrano.Lea.Controls.Media.WaveLib

    Public Class WaveFormat
        Public wFormatTag As Short
        Public nChannels As Short
        Public nSamplesPerSec As Integer
        Public nAvgBytesPerSec As Integer
        Public nBlockAlign As Short
        Public wBitsPerSample As Short

        ''' <summary>
        ''' A PCM format: samples per second, bits per sample, channels.
        ''' </summary>
        Public Sub New(ByVal rate As Integer, ByVal bits As Integer, ByVal channels As Integer)
            wFormatTag = 1
            nChannels = CShort(channels)
            nSamplesPerSec = rate
            wBitsPerSample = CShort(bits)
            nBlockAlign = CShort(channels * (bits \ 8))
            nAvgBytesPerSec = nSamplesPerSec * nBlockAlign
        End Sub
    End Class

End Namespace
