' One sound device for all: no two tests play at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' xUnit builds a new instance for each test, so every test gets its own shown form and ends by
''' stopping the sound and disposing it. Results are read from the sound recording, not from the
''' form.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    ''' <summary>Stops any sound; Press lets its last half second pass before the next test measures.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Press("Button2")
        form.Dispose()
    End Sub

    ''' <summary>Types the texts into the named fields, clicks the button as a user does, and lets it sound.</summary>
    Private Function Press(ByVal button As String, ByVal ParamArray fields As String()) As Long
        ' Fields come as name and text pairs. An odd count fails on the last name at fields(i +
        ' 1).
        For i As Integer = 0 To fields.Length - 1 Step 2
            form.Controls(fields(i)).Text = fields(i + 1)
        Next
        ' The mark is taken after the texts are set but before the click, so only sound from this
        ' click is read back from it.
        Dim mark As Long = Recording.Mark()
        CType(form.Controls(button), Button).PerformClick()
        ' The 1.5 seconds cover the longest tone these tests ask for: 1500 ms from Generate.
        Threading.Thread.Sleep(1500)
        Return mark
    End Function

    <Fact>
    Public Sub The_program_starts_and_keeps_its_window_open()
        ' The path is quoted for mono. If the program exits within 5 seconds, WaitForExit returns
        ' True and the test fails; otherwise it is killed.
        Using program As Process = Process.Start("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "InfraUltraSoundGenerator200.exe") & """")
            Assert.False(program.WaitForExit(5000))
            program.Kill()
        End Using
    End Sub

    <Theory>
    <InlineData("5", 5)>
    <InlineData("30", 30000)>
    Public Sub Play_sends_the_sine_that_the_text_names(ByVal text As String, ByVal hertz As Double)
        ' The tolerance is 1% either way: for "30", any reading from 29700 to 30300 Hz passes.
        Dim stretch As Short() = FirstStretch(Press("Button1", "TextBox1", text))
        Assert.InRange(Frequency(stretch), hertz * 0.99, hertz * 1.01)
    End Sub

    <Fact>
    Public Sub Play_with_a_text_that_names_no_recording_plays_nothing()
        Assert.Empty(FirstStretch(Press("Button1", "TextBox1", "01")))
    End Sub

    <Fact>
    Public Sub Stop_stops_the_sound()
        Press("Button1", "TextBox1", "10")
        Press("Button2")
        ' This mark is taken after Stop's own 1.5-second wait, so the next 1.5 seconds must record
        ' nothing above the quiet threshold.
        Dim mark As Long = Recording.Mark()
        Threading.Thread.Sleep(1500)
        Assert.Empty(FirstStretch(mark))
    End Sub

    <Fact>
    Public Sub Test_plays_the_test_tone()
        Dim stretch As Short() = FirstStretch(Press("Button3"))
        Assert.InRange(Frequency(stretch), 990, 1010)
        Assert.InRange(Seconds(stretch), 0.8, 1.05)
    End Sub

    <Fact>
    Public Sub Generate_plays_a_tone_of_the_typed_frequency_and_duration()
        ' A duration of 1500 ms is checked at 1.3–1.6 seconds, and 25000 Hz at plus or minus 1%.
        Dim stretch As Short() = FirstStretch(Press("generate", "dur", "1500", "freq", "25000", "ampl", "50"))
        Assert.InRange(Frequency(stretch), 24750, 25250)
        Assert.InRange(Seconds(stretch), 1.3, 1.6)
    End Sub

    <Fact>
    Public Sub Generate_with_double_the_amplitude_doubles_the_peak()
        Dim quiet As Integer = Peak(FirstStretch(Press("generate", "dur", "1000", "freq", "440", "ampl", "20")))
        Dim loud As Integer = Peak(FirstStretch(Press("generate", "dur", "1000", "freq", "440", "ampl", "40")))
        ' In VB, / on two Integers gives a Double, so a ratio such as 1.97 is kept rather than
        ' truncated.
        Assert.InRange(loud / quiet, 1.95, 2.05)
    End Sub

    <Fact>
    Public Sub Generate_with_an_empty_field_plays_nothing()
        Assert.Empty(FirstStretch(Press("generate", "dur", "1000", "freq", "", "ampl", "50")))
    End Sub
End Class
