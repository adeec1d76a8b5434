''' <summary>
''' Plays a level-up animation and then returns to Game. Load plays the sound if SoundFX is set and
''' starts AnimationTimer. Each tick shows the next of three frames, and every third frame counts
''' one cycle. CycleTracker closes the screen after three cycles.
''' </summary>
Public Class Level_Up_Screen
    Private Storage As New Storage
    Private Ticks As Integer = 1
    Private Cycle As Integer


    Private Sub Level_Up_Screen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Storage.SoundFX = True Then
            My.Computer.Audio.Play(My.Resources.Level_Up, AudioPlayMode.Background)
        End If
        AnimationTimer.Start()
    End Sub

#Region "Animations"
    Public Sub CycleTracker()

        If Cycle = 3 Then
            AnimationTimer.Stop()
            Ticks = 1
            Game.Show()
            Me.Close()
        End If

    End Sub

    Private Sub AnimationTimer_Tick(sender As Object, e As EventArgs) Handles AnimationTimer.Tick
        Select Case Ticks
            Case 1
                pbAnim.BackgroundImage = My.Resources.Level_Up_1
                Ticks += 1
            Case 2
                pbAnim.BackgroundImage = My.Resources.Level_Up_2
                Ticks += 1
            Case 3
                pbAnim.BackgroundImage = My.Resources.Level_Up_3
                ' Three cycles of three frames means the screen closes on the ninth tick.
                Cycle += 1
                CycleTracker()
                Ticks = 1
        End Select
    End Sub

#End Region

End Class
