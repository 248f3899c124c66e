' Stands in for Zalrano.Lea.Controls.Media.AudioWriter, the maker's base for writers that take
' PCM bytes through BinaryWriter.Write and store them encoded.
Imports Zalrano.Lea.Controls.Media.WaveLib

Namespace Zalrano.Lea.Controls.Media

    Public MustInherit Class AudioWriter
        Inherits BinaryWriter

        Protected mvarInputFormat As WaveFormat

        Protected Sub New(ByVal output As Stream, ByVal inputFormat As WaveFormat)
            MyBase.New(output)
            mvarInputFormat = inputFormat
        End Sub

        ''' <summary>
        ''' The number of PCM bytes best handed to Write at once.
        ''' </summary>
        Public MustOverride ReadOnly Property OptimalBufferSize() As Integer

    End Class

End Namespace
