' Stand-in for My.Computer.Audio, of which iReader calls only Play(Stream, AudioPlayMode). Under Mono,
' SoundPlayer.PlaySync never returns on a machine with no sound device, so here the clip plays on a
' worker thread that is stopped once the clip's own length has passed.
Namespace My
    Partial Friend Class MyComputer
        Private ReadOnly m_Audio As New ClipAudio
        Public Shadows ReadOnly Property Audio() As ClipAudio
            Get
                Return m_Audio
            End Get
        End Property
    End Class

    Friend Class ClipAudio
        Public Sub Play(ByVal stream As System.IO.Stream, ByVal playMode As AudioPlayMode)
            Dim header(31) As Byte
            stream.Read(header, 0, header.Length)
            stream.Position = 0
            ' Bytes 28 to 31 of a WAV header hold the bytes played a second; 44 bytes precede the samples.
            Dim milliseconds As Integer = CInt((stream.Length - 44) * 1000 \ BitConverter.ToInt32(header, 28))
            Dim player As New System.Media.SoundPlayer(stream)
            Dim worker As New Threading.Thread(AddressOf player.PlaySync)
            worker.Start()
            If Not worker.Join(milliseconds + 200) Then
                player.Stop()
                worker.Join()
            End If
        End Sub
    End Class
End Namespace
