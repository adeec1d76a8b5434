Public Class New_Game
    Private Storage As New Storage
    Private Ticks As Integer = 1
    Private Cycle As Integer


    Private Sub New_Game_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AnimationTimer.Start()
    End Sub

#Region "Animations"
    ''' <summary>
    ''' After the third pass the game starts again from level 1 with no score; the sound, music and
    ''' timer settings stay as they were.
    ''' </summary>
    Public Sub CycleTracker()

        If Cycle = 3 Then
            AnimationTimer.Stop()
            Ticks = 1
            Storage.Level = 1
            Storage.Score = 0
            Game.TimerCheck()
            Game.Close()
            Game.Show()
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Shows frames 1, 2 and 3 at the 250 ms interval, three times over.
    ''' </summary>
    Private Sub AnimationTimer_Tick(sender As Object, e As EventArgs) Handles AnimationTimer.Tick
        Select Case Ticks
            Case 1
                pbAnim.BackgroundImage = My.Resources.New_Game_1
                Ticks += 1
            Case 2
                pbAnim.BackgroundImage = My.Resources.New_Game_2
                Ticks += 1
            Case 3
                pbAnim.BackgroundImage = My.Resources.New_Game_3
                Cycle += 1
                CycleTracker()
                Ticks = 1
        End Select
    End Sub

#End Region

End Class
