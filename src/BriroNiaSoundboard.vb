''' <summary>
''' A form whose button click handlers each play one embedded sound resource through
''' My.Computer.Audio. That player handles one sound at a time, so starting any sound cuts off
''' whatever was already playing. Most sounds play once in the background, while the clock tick and
''' cricket repeat until something replaces them. Stop silences playback by playing the blank2
''' resource over the current sound, and Quit closes the form.
''' </summary>
Public Class BriroNiaSoundboard

    Private Sub btnApplause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplause.Click
        My.Computer.Audio.Play(My.Resources.Applause, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' No Audio.Stop call is made here; silencing relies on Play replacing the current sound, so it
    ''' also ends the looping sounds.
    ''' </summary>
    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        'Stops the sounds currently Playing
        My.Computer.Audio.Play(My.Resources.blank2, AudioPlayMode.Background)
    End Sub

    Private Sub btnClockTick2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockTick2.Click
        ' BackgroundLoop repeats this sound until a later Play call, such as the one in the Stop
        ' handler, replaces it.
        My.Computer.Audio.Play(My.Resources.ClockTick2, AudioPlayMode.BackgroundLoop)

    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        'Exit Program
        Close()
    End Sub

    Private Sub btnTYCA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTYCA.Click
        My.Computer.Audio.Play(My.Resources.ThankYouComeAgain, AudioPlayMode.Background)
    End Sub

    Private Sub btnSeeYouInHell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSeeYouInHell.Click
        My.Computer.Audio.Play(My.Resources.SeeYouInHell, AudioPlayMode.Background)
    End Sub

    Private Sub btnCricket_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCricket.Click
        ' This sound loops like the clock tick, so only another button press ends it.
        My.Computer.Audio.Play(My.Resources.Cricket, AudioPlayMode.BackgroundLoop)
    End Sub

    Private Sub btnBell_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBell.Click
        My.Computer.Audio.Play(My.Resources.Bell, AudioPlayMode.Background)
    End Sub

    Private Sub btnBuzzer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuzzer.Click
        My.Computer.Audio.Play(My.Resources.Buzzer, AudioPlayMode.Background)
    End Sub

    Private Sub Foghorn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Foghorn.Click
        My.Computer.Audio.Play(My.Resources.Foghorn, AudioPlayMode.Background)
    End Sub

    Private Sub btnCoins_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCoins.Click
        My.Computer.Audio.Play(My.Resources.Coins, AudioPlayMode.Background)
    End Sub

    Private Sub btnJeopardy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJeopardy.Click
        ' This sound plays once, and pressing any other button before it finishes cuts it off.
        My.Computer.Audio.Play(My.Resources.Jeopardy, AudioPlayMode.Background)
    End Sub
End Class
