' Runs the level countdown shown in tbJewelTimer. TimerCheck keeps one timer mode from the Storage
' flags and loads a minutes-and-seconds budget for the current level. GameTimer_Tick then
' decrements those same Storage values once per tick and turns the text red for the final minute.
' At zero it stops and shows New_Game. The tick counts down whatever TimerCheck last loaded.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

    Private Sub GameTimer_Tick(sender As Object, e As EventArgs) Handles GameTimer.Tick
        If Storage.TimerOff = True Then
            GameTimer.Stop()
        End If
        If Storage.TimerNormal = True Or Storage.TimerHard = True Then
            ' The values are not zero-padded, so four minutes and five seconds reads 4:5.
            tbJewelTimer.Text = Storage.TimerMinValue & ":" & Storage.TimerSecValue
            ' Seconds only reach 59 with zero minutes just after the rollover below, so red marks
            ' the start of the final minute.
            If Storage.TimerMinValue = 0 And Storage.TimerSecValue >= 59 Then
                tbJewelTimer.ForeColor = Color.Red
            End If
            ' Zero is tested before decrementing, so 0:0 shows for one tick before the stop.
            ' Setting the colour back to black readies it for the next countdown.
            If Storage.TimerMinValue <= 0 And Storage.TimerSecValue <= 0 Then
                GameTimer.Stop()
                tbJewelTimer.ForeColor = Color.Black
                New_Game.Show()
            Else
                Storage.TimerSecValue -= 1
            End If
            ' From 4:1 the decrement gives 4:0, which rolls straight to 3:59, so X:0 is never
            ' displayed while minutes remain.
            If Storage.TimerSecValue = 0 And Storage.TimerMinValue >= 1 Then
                Storage.TimerMinValue -= 1
                Storage.TimerSecValue = 59
            End If
        End If
    End Sub
    ''' <summary>
    ''' Flags are checked Off, then Normal, then Hard. The first one that is set wins, and the
    ''' others are cleared.
    ''' </summary>
    Public Sub TimerCheck()
        If Storage.TimerOff = True Then
            Storage.TimerNormal = False
            Storage.TimerHard = False
            ' Minutes are left untouched.
            Storage.TimerSecValue = 1
        ElseIf Storage.TimerNormal = True Then
            Storage.TimerOff = False
            Storage.TimerHard = False
            ' Budgets rise with each three-level band; for example, Level 5 gives 9:59 here. A
            ' level outside 1 to 20 matches no branch and keeps the old values.
            If Storage.Level >= 1 And Storage.Level <= 3 Then 'Level_Predefine 
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 4
            ElseIf Storage.Level >= 4 And Storage.Level <= 6 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 9
            ElseIf Storage.Level >= 7 And Storage.Level <= 9 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 11
            ElseIf Storage.Level >= 10 And Storage.Level <= 12 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 17
            ElseIf Storage.Level >= 13 And Storage.Level <= 15 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 21
            ElseIf Storage.Level >= 16 And Storage.Level <= 18 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 29
            ElseIf Storage.Level = 19 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 39
            ElseIf Storage.Level = 20 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 59
            End If
        ElseIf Storage.TimerHard = True Then
            Storage.TimerOff = False
            Storage.TimerNormal = False
            ' These are the same bands with shorter budgets: Level 5 gives 6:59.
            If Storage.Level >= 1 And Storage.Level <= 3 Then 'Level_Predefine 
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 3
            ElseIf Storage.Level >= 4 And Storage.Level <= 6 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 6
            ElseIf Storage.Level >= 7 And Storage.Level <= 9 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 9
            ElseIf Storage.Level >= 10 And Storage.Level <= 12 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 14
            ElseIf Storage.Level >= 13 And Storage.Level <= 15 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 19
            ElseIf Storage.Level >= 16 And Storage.Level <= 18 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 24
            ElseIf Storage.Level = 19 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 34
            ElseIf Storage.Level = 20 Then 'Level_Predefine
                Storage.TimerSecValue = 59
                Storage.TimerMinValue = 39
            End If
        End If
    End Sub
End Class
