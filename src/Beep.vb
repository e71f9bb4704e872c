Public Class Beep
    ''' <summary>
    ''' Plays a sine tone of frequency hertz for duration milliseconds, as mono 16-bit PCM at the
    ''' recordings' 384 kHz rate. Amplitude is a percentage of full scale: 0 is silence, 100 the
    ''' loudest clean tone, and above 100 the wave clips.
    ''' </summary>
    Public Shared Sub Play(ByVal amplitude As Integer, ByVal frequency As Integer, ByVal duration As Integer)
        Const rate As Integer = 384000
        Dim samples As Integer = CInt(CLng(rate) * duration \ 1000)
        Dim wave As New System.IO.MemoryStream()
        Dim writer As New System.IO.BinaryWriter(wave)
        writer.Write("RIFF".ToCharArray())
        writer.Write(36 + samples * 2)
        writer.Write("WAVEfmt ".ToCharArray())
        writer.Write(16)
        writer.Write(CShort(1))
        writer.Write(CShort(1))
        writer.Write(rate)
        writer.Write(rate * 2)
        writer.Write(CShort(2))
        writer.Write(CShort(16))
        writer.Write("data".ToCharArray())
        writer.Write(samples * 2)
        For i As Integer = 0 To samples - 1
            Dim value As Double = amplitude * 327.67 * Math.Sin(2 * Math.PI * frequency * i / rate)
            writer.Write(CShort(Math.Max(-32768, Math.Min(32767, value))))
        Next
        My.Computer.Audio.Play(wave.ToArray(), AudioPlayMode.WaitToComplete)
    End Sub
End Class
