Public Class Options
    Private Storage As New Storage

    ''' <summary>
    ''' Opens over the running game without pausing it, showing the settings as they stand.
    ''' </summary>
    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        chkSoundFX.Checked = Storage.SoundFX
        chkMusic.Checked = Storage.BackgroundMusic
        rbTimerOff.Checked = Storage.TimerOff
        rbTimerNormal.Checked = Storage.TimerNormal
        rbTimerHard.Checked = Storage.TimerHard
    End Sub

#Region "Sound Option"
    Private Sub chkSoundFX_Click(sender As Object, e As EventArgs) Handles chkSoundFX.Click
        Storage.SoundFX = chkSoundFX.Checked
    End Sub

    Private Sub chkMusic_Click(sender As Object, e As EventArgs) Handles chkMusic.Click
        Storage.BackgroundMusic = chkMusic.Checked
        If Storage.BackgroundMusic = True Then
            Game.AxWindowsMediaPlayer1.Ctlcontrols.play()
        Else
            Game.AxWindowsMediaPlayer1.Ctlcontrols.stop()
        End If
    End Sub
#End Region

#Region "Timer Option"
    ''' <summary>
    ''' The clicked button is the only one checked, so exactly one timer flag is left True. Off stops
    ''' the level clock at its next tick; a new mode's time applies from the next level.
    ''' </summary>
    Private Sub rbTimer_Click(sender As Object, e As EventArgs) Handles rbTimerOff.Click, rbTimerNormal.Click, rbTimerHard.Click
        Storage.TimerOff = rbTimerOff.Checked
        Storage.TimerNormal = rbTimerNormal.Checked
        Storage.TimerHard = rbTimerHard.Checked
    End Sub
#End Region

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
