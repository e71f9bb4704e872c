''' <summary>
''' Form whose buttons start, stop and test sound playback. One button passes three numeric boxes to
''' Beep.Play; another maps the text in TextBox1 to an embedded sound resource looped in the
''' background by My.Computer.Audio, and the stop button ends that loop. The form keeps no state of
''' its own, and My.Computer.Audio plays one sound at a time, so starting any sound replaces the one
''' playing.
''' </summary>
Public Class Form1
    Private Sub Generate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles generate.Click
        ' Arguments go amplitude, frequency, duration, unlike the on-screen order. A box that is
        ' empty or not numeric plays nothing; CInt rounds fractions, so "2.5" becomes 2.
        If IsNumeric(ampl.Text) AndAlso IsNumeric(freq.Text) AndAlso IsNumeric(dur.Text) Then
            Beep.Play(CInt(ampl.Text), CInt(freq.Text), CInt(dur.Text))
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is compared as an exact string, so "01", " 5" or "1.0" match nothing. Each
        ' value matches at most one test, so at most one resource starts. Text that matches none
        ' of the twelve values leaves any current loop playing.
        If TextBox1.Text = "1" Then
            My.Computer.Audio.Play(My.Resources._1Hz, AudioPlayMode.BackgroundLoop)

        Else

            If TextBox1.Text = "5" Then My.Computer.Audio.Play(My.Resources._5Hz, AudioPlayMode.BackgroundLoop)

        End If

        If TextBox1.Text = "10" Then
            My.Computer.Audio.Play(My.Resources._10Hz, AudioPlayMode.BackgroundLoop)

        Else

            If TextBox1.Text = "15" Then My.Computer.Audio.Play(My.Resources._15Hz, AudioPlayMode.BackgroundLoop)

        End If

        If TextBox1.Text = "30" Then
            My.Computer.Audio.Play(My.Resources._30KHz, AudioPlayMode.BackgroundLoop)

        Else

            If TextBox1.Text = "40" Then My.Computer.Audio.Play(My.Resources._40KHz, AudioPlayMode.BackgroundLoop)

        End If

        If TextBox1.Text = "50" Then
            My.Computer.Audio.Play(My.Resources._50KHz, AudioPlayMode.BackgroundLoop)

        Else

            If TextBox1.Text = "60" Then My.Computer.Audio.Play(My.Resources._60KHz, AudioPlayMode.BackgroundLoop)

        End If

        If TextBox1.Text = "70" Then
            My.Computer.Audio.Play(My.Resources._70KHz, AudioPlayMode.BackgroundLoop)

        Else

            If TextBox1.Text = "80" Then My.Computer.Audio.Play(My.Resources._80KHz, AudioPlayMode.BackgroundLoop)

        End If

        ' "20" is tested last but still matches only here, so the order of these blocks does not
        ' change which resource plays.
        If TextBox1.Text = "20" Then
            My.Computer.Audio.Play(My.Resources._20KHz, AudioPlayMode.BackgroundLoop)

        Else

            If TextBox1.Text = "90" Then My.Computer.Audio.Play(My.Resources._90KHz, AudioPlayMode.BackgroundLoop)

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Ends the background loop started by Button1, or does nothing if no sound is playing.
        My.Computer.Audio.Stop()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' WaitToComplete blocks the form until the test sound ends, and starting it also stops any
        ' running loop.
        My.Computer.Audio.Play(My.Resources.test, AudioPlayMode.WaitToComplete)
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
