''' <summary>Reads back what the sound device stand-in (stubs/sound-card) recorded.</summary>
Module Recording
    Const Rate As Integer = 384000
    ReadOnly Path As String = Environment.GetEnvironmentVariable("SOUND_CARD_RECORDING")

    ''' <summary>Where the recording stands now, on a sample boundary.</summary>
    Function Mark() As Long
        Return New FileInfo(Path).Length And Not 1L
    End Function

    ''' <summary>
    ''' The first stretch of sound recorded since mark: from the first loud sample to the last one
    ''' before 2 milliseconds of quiet. Empty when nothing sounded.
    ''' </summary>
    Function FirstStretch(ByVal mark As Long) As Short()
        Dim bytes As Byte()
        Using file As New FileStream(Path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            file.Position = mark
            bytes = New Byte(CInt(file.Length - mark) - 1) {}
            file.Read(bytes, 0, bytes.Length)
        End Using
        Dim samples(bytes.Length \ 2 - 1) As Short
        Buffer.BlockCopy(bytes, 0, samples, 0, samples.Length * 2)
        Dim first As Integer = -1, last As Integer = -1
        For i As Integer = 0 To samples.Length - 1
            If Math.Abs(CInt(samples(i))) > 100 Then
                If first < 0 Then first = i
                If last >= 0 AndAlso i - last > Rate \ 500 Then Exit For
                last = i
            End If
        Next
        If first < 0 Then Return New Short() {}
        Return samples.Skip(first).Take(last - first + 1).ToArray()
    End Function

    ''' <summary>
    ''' Frequency in hertz, from the usual spacing of the stretch's zero crossings. Spacings far from
    ''' the median are left out: Mono's looping jumps back to the recording's start before its end,
    ''' and a dropout of the device leaves a long one.
    ''' </summary>
    Function Frequency(ByVal stretch As Short()) As Double
        Dim spacings As New List(Of Integer)
        Dim last As Integer = -1
        For i As Integer = 1 To stretch.Length - 1
            If (stretch(i - 1) < 0) <> (stretch(i) < 0) Then
                If last >= 0 Then spacings.Add(i - last)
                last = i
            End If
        Next
        spacings.Sort()
        Dim median As Integer = spacings(spacings.Count \ 2)
        Dim usual As Integer() = spacings.Where(Function(n) n > median \ 2 AndAlso n < median * 3 \ 2).ToArray()
        Return usual.Length / 2 * Rate / usual.Sum()
    End Function

    Function Seconds(ByVal stretch As Short()) As Double
        Return stretch.Length / Rate
    End Function

    Function Peak(ByVal stretch As Short()) As Integer
        Return stretch.Max(Function(sample) Math.Abs(CInt(sample)))
    End Function
End Module
