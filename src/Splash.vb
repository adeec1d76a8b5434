''' <summary>
''' Runs a timed splash sequence: loading the form starts SplashTimer, and each tick advances a step
''' counter that reveals three labels in turn and plays sounds. After the last step it opens
''' Main_Menu and closes itself. Music separately starts the looping background track, at most once
''' per instance.
''' </summary>
Public Class Splash
    Dim tick As Integer = 1
    Dim Runonce As Boolean

    Private Sub SplashTimer_Tick(sender As System.Object, e As System.EventArgs) Handles SplashTimer.Tick

        ' Steps with no action only advance the counter, so lbl2 appears five ticks after lbl1,
        ' lbl3 six ticks later, and the hand-off comes eight ticks after that.
        Select Case tick
            Case 1
                lbl1.Visible = True
                My.Computer.Audio.Play(My.Resources.Splash, AudioPlayMode.Background)
                tick = tick + 1
            Case 2
                tick = tick + 1
            Case 3
                tick = tick + 1
            Case 4
                tick = tick + 1
            Case 5
                tick = tick + 1
            Case 6
                lbl2.Visible = True
                tick = tick + 1
            Case 7
                tick = tick + 1
            Case 8
                tick = tick + 1
            Case 9
                tick = tick + 1
            Case 10
                tick = tick + 1
            Case 11
                tick = tick + 1
            Case 12
                lbl3.Visible = True
                ' My.Computer.Audio plays one sound at a time, so this cuts off the Splash sound
                ' if it is still playing.
                My.Computer.Audio.Play(My.Resources.Jewel_Flash, AudioPlayMode.Background)
                tick = tick + 1
            Case 13
                tick = tick + 1
            Case 14
                tick = tick + 1
            Case 15
                tick = tick + 1
            Case 16
                tick = tick + 1
            Case 17
                tick = tick + 1
            Case 18
                tick = tick + 1
            Case 19
                tick = tick + 1
            Case 20
                ' Stopping before Close keeps further ticks from firing, and resetting tick lets
                ' the sequence replay from step 1.
                SplashTimer.Stop()
                tick = 1
                Main_Menu.Show()
                Me.Close()
        End Select

    End Sub
    Public Sub Music()
        ' Runonce keeps repeat calls from restarting the loop.
        If Runonce = False Then
            Runonce = True
            My.Computer.Audio.Play(My.Resources.Jewel_Master_Background, AudioPlayMode.BackgroundLoop)
        End If
    End Sub

    Private Sub Splash_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        SplashTimer.Start()
    End Sub

End Class
