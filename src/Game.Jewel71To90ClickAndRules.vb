Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Jewel_71 to Jewel_90 all follow the same steps. A change to scoring or sound must be made in
    ''' every handler.
    ''' </summary>
    Private Sub Jewel_71_Click(sender As Object, e As EventArgs) Handles Jewel_71.Click
        ' A click scores only when this slot's jewel equals the current target. A wrong click does
        ' nothing and costs nothing.
        If Storage.RandJSlot71 = Storage.BlastJewel Then
            ' The click sound plays only on a match, before any state changes. Background mode
            ' returns at once, so scoring does not wait for the clip to finish.
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            ' Score is the running total across levels and is never reset here. Only the progress
            ' bar starts over each level.
            Storage.Score = Storage.Score + 25
            ' The bar counts only this level's points, and setting Value above Maximum throws.
            ' Every threshold in LevelSystem is a multiple of 25, so the bar lands exactly on
            ' Maximum and CheckWin resets it to 0 before the next +25. Example: level 1 needs 500
            ' / 25 = 20 matches.
            ScoreProgressBar.Value += 25
            ' The matched slot is regenerated before CheckWin runs. This happens on every match,
            ' including the one that ends the level and closes the form.
            GenerateJewel71()
            ' CheckWin may close this form. UpdateInfo still runs afterwards, on the closing form.
            CheckWin()
            ' On a match that ends the level, tbLevel already shows the raised number here,
            ' because CheckWin incremented Storage.Level before returning.
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Same steps as Jewel_71_Click, keyed to RandJSlot72 and GenerateJewel72. The Handles clause
    ''' is the only link to the Jewel_72 control, so renaming the control means editing this clause
    ''' too.
    ''' </summary>
    Private Sub Jewel_72_Click(sender As Object, e As EventArgs) Handles Jewel_72.Click
        ' The test uses whatever BlastJewel holds at click time. A jewel that matched before the
        ' last JewelTimer switch may no longer score.
        If Storage.RandJSlot72 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ' At level 1 the bar goes 0, 25, 50 … 475 over 19 matches. The 20th match brings it to
            ' 500, which CheckWin then treats as the win.
            ScoreProgressBar.Value += 25
            GenerateJewel72()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is the slot 73 copy of the handler. Only the slot field, the control in Handles and the
    ''' Generate call differ from Jewel_71_Click.
    ''' </summary>
    Private Sub Jewel_73_Click(sender As Object, e As EventArgs) Handles Jewel_73.Click
        If Storage.RandJSlot73 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ' The bar must move before CheckWin below, because CheckWin tests
            ' ScoreProgressBar.Value, not Storage.Score.
            ScoreProgressBar.Value += 25
            GenerateJewel73()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 74 handler. A click on a non-matching jewel skips the whole If, so it plays no sound,
    ''' adds no score and regenerates nothing.
    ''' </summary>
    Private Sub Jewel_74_Click(sender As Object, e As EventArgs) Handles Jewel_74.Click
        If Storage.RandJSlot74 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            ' Storage.Score keeps growing across levels. Clearing levels 1 and 2 through these
            ' handlers adds 500 + 1000 = 1500 to it.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel74()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 75 handler, reading RandJSlot75 and calling GenerateJewel75 on a match.
    ''' </summary>
    Private Sub Jewel_75_Click(sender As Object, e As EventArgs) Handles Jewel_75.Click
        If Storage.RandJSlot75 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            ' LoadAllJewels calls this same GenerateJewel75 for slot 75 at load, and the handler
            ' reuses it after a match.
            GenerateJewel75()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 76 handler. Nothing blocks rapid clicks, so each click tests the slot's current value
    ''' again after the previous regeneration.
    ''' </summary>
    Private Sub Jewel_76_Click(sender As Object, e As EventArgs) Handles Jewel_76.Click
        If Storage.RandJSlot76 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel76()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 77 handler, with the same flow as Jewel_71_Click.
    ''' </summary>
    Private Sub Jewel_77_Click(sender As Object, e As EventArgs) Handles Jewel_77.Click
        If Storage.RandJSlot77 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel77()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 78 handler. Level 2's threshold of 1000 takes 1000 / 25 = 40 matches, counted over all
    ''' slots together rather than per slot.
    ''' </summary>
    Private Sub Jewel_78_Click(sender As Object, e As EventArgs) Handles Jewel_78.Click
        If Storage.RandJSlot78 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel78()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 79 handler. Only RandJSlot79 is compared, so other slots holding the target have no
    ''' effect on this click.
    ''' </summary>
    Private Sub Jewel_79_Click(sender As Object, e As EventArgs) Handles Jewel_79.Click
        If Storage.RandJSlot79 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel79()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 80 handler. The order is sound, score, bar, regenerate, CheckWin, UpdateInfo, the same
    ''' order used by every handler in this run.
    ''' </summary>
    Private Sub Jewel_80_Click(sender As Object, e As EventArgs) Handles Jewel_80.Click
        If Storage.RandJSlot80 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel80()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 81 handler. At level 3 the 2500 threshold means 100 matches.
    ''' </summary>
    Private Sub Jewel_81_Click(sender As Object, e As EventArgs) Handles Jewel_81.Click
        If Storage.RandJSlot81 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel81()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 82 handler, same steps, tied to Jewel_82 through its Handles clause.
    ''' </summary>
    Private Sub Jewel_82_Click(sender As Object, e As EventArgs) Handles Jewel_82.Click
        If Storage.RandJSlot82 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel82()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 83 handler. A match adds 25 to both Score and the bar, so the two stay in step within
    ''' one level.
    ''' </summary>
    Private Sub Jewel_83_Click(sender As Object, e As EventArgs) Handles Jewel_83.Click
        If Storage.RandJSlot83 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel83()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 84 handler. Level 5's 7000 threshold needs 7000 / 25 = 280 matches.
    ''' </summary>
    Private Sub Jewel_84_Click(sender As Object, e As EventArgs) Handles Jewel_84.Click
        If Storage.RandJSlot84 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel84()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 85 handler, reading RandJSlot85 and calling GenerateJewel85.
    ''' </summary>
    Private Sub Jewel_85_Click(sender As Object, e As EventArgs) Handles Jewel_85.Click
        If Storage.RandJSlot85 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel85()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 86 handler. CheckWin runs only after a match, so a wrong click can never end a level.
    ''' </summary>
    Private Sub Jewel_86_Click(sender As Object, e As EventArgs) Handles Jewel_86.Click
        If Storage.RandJSlot86 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel86()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 87 handler, same steps as Jewel_71_Click.
    ''' </summary>
    Private Sub Jewel_87_Click(sender As Object, e As EventArgs) Handles Jewel_87.Click
        If Storage.RandJSlot87 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel87()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 88 handler. Level 10's 22000 threshold needs 880 matches.
    ''' </summary>
    Private Sub Jewel_88_Click(sender As Object, e As EventArgs) Handles Jewel_88.Click
        If Storage.RandJSlot88 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel88()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 89 handler, reading RandJSlot89 and calling GenerateJewel89.
    ''' </summary>
    Private Sub Jewel_89_Click(sender As Object, e As EventArgs) Handles Jewel_89.Click
        If Storage.RandJSlot89 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel89()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' Slot 90 handler, the last in this run. Level 20's 55000 threshold needs 2200 matches.
    ''' </summary>
    Private Sub Jewel_90_Click(sender As Object, e As EventArgs) Handles Jewel_90.Click
        If Storage.RandJSlot90 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value += 25
            GenerateJewel90()
            CheckWin()
            UpdateInfo()
        End If
    End Sub


    ''' <summary>
    ''' JewelTimer's Interval is not set in this handler, so the switch period is six Intervals. For
    ''' example, an Interval of 1000 ms switches the target every 6 seconds.
    ''' </summary>
    Private Sub JewelTimer_Tick(sender As Object, e As EventArgs) Handles JewelTimer.Tick
        ' JewelTicks starts at 5 and counts down, so the target changes every sixth tick, the first
        ' six ticks after load. Example: ticks read 5, 4, 3, 2, 1, and the sixth finds 0 and
        ' switches.
        If JewelTicks = 0 Then
            ' Stopping and starting again restarts the interval, so the next countdown is timed
            ' from this switch.
            JewelTimer.Stop()
            ' The counter is reset before the timer restarts, so the next countdown starts again
            ' from 5.
            JewelTicks = 5
            ' The switch sound depends only on SoundFX, the same flag that gates the click sound.
            If Storage.SoundFX = True Then My.Computer.Audio.Play(My.Resources.Jewel_Switch, AudioPlayMode.Background)
            JewelTimer.Start()
            ' The new target is chosen after the timer restarts. From this call on, every click
            ' handler compares its slot against the new BlastJewel.
            GenerateBlastJewel()
            Exit Sub
        Else
            ' Ticks with a non-zero counter only count down and change nothing else.
            JewelTicks = JewelTicks - 1
        End If
    End Sub

    ''' <summary>
    ''' Load order: the bar range is set before any click can add to it, and every slot is filled
    ''' before JewelTimer starts switching targets.
    ''' </summary>
    Private Sub Game_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Load Game Settings on First Load
        If Storage.OldGame = False Then
            ' These defaults apply only while OldGame is False. Later loads keep whatever settings
            ' and Level Storage already holds, including a level raised by CheckWin.
            Storage.TimerNormal = True
            Storage.BackgroundMusic = True
            Storage.SoundFX = True
            ' Level 1 here pairs with the Maximum of 500 that LevelSystem sets later in this
            ' handler.
            Storage.Level = 1
            ' TimerCheck comes after Level is set, the same order CheckWin uses after raising the
            ' level.
            TimerCheck()
            ' OldGame is set last, so this block is skipped on every load while OldGame stays
            ' True.
            Storage.OldGame = True
        End If

        'TURN BACKGROUND MUSIC ON IF SETTING IS ON
        If Storage.BackgroundMusic = True Then
            ' play() starts whatever media the control already holds, because no media is assigned
            ' in this handler.
            AxWindowsMediaPlayer1.Ctlcontrols.play()
            ' Looping is set each time the form loads with music on. With music off, nothing here
            ' starts or stops the player.
            AxWindowsMediaPlayer1.settings.setMode("loop", True)
        End If

        'START GAME TIMER
        GameTimer.Start()
        'Set Up Level System
        LevelSystem()
        'Update Information
        UpdateInfo()
        'LOAD ALL THE JEWELS
        LoadAllJewels()
        'START THE STARTING TIMER
        JewelTimer.Start()
    End Sub


    ''' <summary>
    ''' Reads Storage and writes three text boxes, nothing more, so it can be called after any
    ''' Storage change. Game_Load and the click handlers call it. Seconds are not padded, so 2
    ''' minutes 5 seconds shows as 2:5.
    ''' </summary>
    Sub UpdateInfo()
        ' The timer label shows the level clock as m:s, as GameTimer_Tick does.
        tbJewelTimer.Text = Storage.TimerMinValue & ":" & Storage.TimerSecValue
        ' Score and Level are numbers assigned to Text through implicit conversion.
        tbScore.Text = Storage.Score
        ' The level shown here is the one CheckWin may just have raised, or the default 1 set on
        ' first load.
        tbLevel.Text = Storage.Level
    End Sub

    ''' <summary>
    ''' The target is chosen first, then all ninety slots, 1 to 90, are filled.
    ''' </summary>
    Sub LoadAllJewels()
        'LOAD INITIAL BLAST JEWEL
        GenerateBlastJewel()
        'LOAD JEWELS
        GenerateJewel1()
        GenerateJewel2()
        GenerateJewel3()
        GenerateJewel4()
        GenerateJewel5()
        GenerateJewel6()
        GenerateJewel7()
        GenerateJewel8()
        GenerateJewel9()
        GenerateJewel10()
        GenerateJewel11()
        GenerateJewel12()
        GenerateJewel13()
        GenerateJewel14()
        GenerateJewel15()
        GenerateJewel16()
        GenerateJewel17()
        GenerateJewel18()
        GenerateJewel19()
        GenerateJewel20()
        GenerateJewel21()
        GenerateJewel22()
        GenerateJewel23()
        GenerateJewel24()
        GenerateJewel25()
        GenerateJewel26()
        GenerateJewel27()
        GenerateJewel28()
        GenerateJewel29()
        GenerateJewel30()
        GenerateJewel31()
        GenerateJewel32()
        GenerateJewel33()
        GenerateJewel34()
        GenerateJewel35()
        GenerateJewel36()
        GenerateJewel37()
        GenerateJewel38()
        GenerateJewel39()
        GenerateJewel40()
        GenerateJewel41()
        GenerateJewel42()
        GenerateJewel43()
        GenerateJewel44()
        GenerateJewel45()
        GenerateJewel46()
        GenerateJewel47()
        GenerateJewel48()
        GenerateJewel49()
        GenerateJewel50()
        GenerateJewel51()
        GenerateJewel52()
        GenerateJewel53()
        GenerateJewel54()
        GenerateJewel55()
        GenerateJewel56()
        GenerateJewel57()
        GenerateJewel58()
        GenerateJewel59()
        GenerateJewel60()
        GenerateJewel61()
        GenerateJewel62()
        GenerateJewel63()
        GenerateJewel64()
        GenerateJewel65()
        GenerateJewel66()
        GenerateJewel67()
        GenerateJewel68()
        GenerateJewel69()
        GenerateJewel70()
        ' Slots 71 to 90 use the same GenerateJewel methods their click handlers call after a
        ' match.
        GenerateJewel71()
        GenerateJewel72()
        GenerateJewel73()
        GenerateJewel74()
        GenerateJewel75()
        GenerateJewel76()
        GenerateJewel77()
        GenerateJewel78()
        GenerateJewel79()
        GenerateJewel80()
        GenerateJewel81()
        GenerateJewel82()
        GenerateJewel83()
        GenerateJewel84()
        GenerateJewel85()
        GenerateJewel86()
        GenerateJewel87()
        GenerateJewel88()
        GenerateJewel89()
        ' The last slot is filled here, and only then does Game_Load start JewelTimer.
        GenerateJewel90()
    End Sub

    ''' <summary>
    ''' Sets the bar range for the current level. Each Maximum must match the threshold CheckWin
    ''' tests for the same level, so change both tables together. A Maximum below its threshold
    ''' would make the +25 in the click handlers throw before the win is reached. Levels outside 1
    ''' to 20 leave the range as it was.
    ''' </summary>
    Sub LevelSystem()
        'Level 1
        If Storage.Level = 1 Then
            ' Minimum is set to 0 for every level, so the bar always counts this level's points
            ' from zero. Level 1's range of 500 takes 20 matches.
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 500
            'LEVEL 2
        ElseIf Storage.Level = 2 Then
            ScoreProgressBar.Minimum = 0
            ' Level 2 doubles the range to 1000, which is 40 matches.
            ScoreProgressBar.Maximum = 1000
            'LEVEL 3
        ElseIf Storage.Level = 3 Then
            ScoreProgressBar.Minimum = 0
            ' Level 3's range of 2500 is 100 matches.
            ScoreProgressBar.Maximum = 2500
            'LEVEL 4
        ElseIf Storage.Level = 4 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 5000
            'LEVEL 5
        ElseIf Storage.Level = 5 Then
            ScoreProgressBar.Minimum = 0
            ' Level 5's range of 7000 is 280 matches.
            ScoreProgressBar.Maximum = 7000
            'LEVEL 6
        ElseIf Storage.Level = 6 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 10000
            'LEVEL 7
        ElseIf Storage.Level = 7 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 12000
            'LEVEL 8
        ElseIf Storage.Level = 8 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 15000
            'LEVEL 9
        ElseIf Storage.Level = 9 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 20000
            'LEVEL 10
        ElseIf Storage.Level = 10 Then
            ScoreProgressBar.Minimum = 0
            ' Level 10's range of 22000 is 880 matches.
            ScoreProgressBar.Maximum = 22000
            'LEVEL 11
        ElseIf Storage.Level = 11 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 27000
            'LEVEL 12
        ElseIf Storage.Level = 12 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 30000
            'LEVEL 13
        ElseIf Storage.Level = 13 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 33000
            'LEVEL 14
        ElseIf Storage.Level = 14 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 35000
            'LEVEL 15
        ElseIf Storage.Level = 15 Then
            ScoreProgressBar.Minimum = 0
            ' Level 15's range of 38000 is 1520 matches.
            ScoreProgressBar.Maximum = 38000
            'LEVEL 16
        ElseIf Storage.Level = 16 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 40000
            'LEVEL 17
        ElseIf Storage.Level = 17 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 44000
            'LEVEL 18
        ElseIf Storage.Level = 18 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 48000
            'LEVEL 19
        ElseIf Storage.Level = 19 Then
            ScoreProgressBar.Minimum = 0
            ScoreProgressBar.Maximum = 51000
            'LEVEL 20
        ElseIf Storage.Level = 20 Then
            ScoreProgressBar.Minimum = 0
            ' Level 20 has the largest range, 55000, or 2200 matches.
            ScoreProgressBar.Maximum = 55000
        End If
    End Sub

    ''' <summary>
    ''' A level ends when the bar reaches that level's threshold. The steps run in order: raise the
    ''' level, reset the bar, set the new level's clock (TimerCheck), show the level-up screen, then
    ''' close this form. After level 20 the level becomes 21, which has no entry here or in
    ''' LevelSystem.
    ''' </summary>
    Sub CheckWin()
        'LEVEL 1
        If Storage.Level = 1 Then
            ' The branches are ElseIf, so only one runs per call. Raising Level inside this branch
            ' does not let the level 2 test run in the same call.
            If ScoreProgressBar.Value >= 500 Then
                ' Level is raised before TimerCheck, so TimerCheck reads the new level, the same
                ' order Game_Load uses.
                Storage.Level = Storage.Level + 1
                ' Zero is within range at every level because each Minimum is 0.
                ScoreProgressBar.Value = 0
                TimerCheck()
                ' Show is modeless, so this call returns at once and Close follows straight away.
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 2
        ElseIf Storage.Level = 2 Then
            ' Level 2 ends at 1000, after 40 matches.
            If ScoreProgressBar.Value >= 1000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 3
        ElseIf Storage.Level = 3 Then
            If ScoreProgressBar.Value >= 2500 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 4
        ElseIf Storage.Level = 4 Then
            If ScoreProgressBar.Value >= 5000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 5
        ElseIf Storage.Level = 5 Then
            ' Level 5 ends at 7000, after 280 matches.
            If ScoreProgressBar.Value >= 7000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 6
        ElseIf Storage.Level = 6 Then
            If ScoreProgressBar.Value >= 10000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 7
        ElseIf Storage.Level = 7 Then
            If ScoreProgressBar.Value >= 12000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 8
        ElseIf Storage.Level = 8 Then
            If ScoreProgressBar.Value >= 15000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 9
        ElseIf Storage.Level = 9 Then
            If ScoreProgressBar.Value >= 20000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 10
        ElseIf Storage.Level = 10 Then
            ' Level 10 ends at 22000, after 880 matches.
            If ScoreProgressBar.Value >= 22000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If


            'LEVEL 11
        ElseIf Storage.Level = 11 Then
            ' Level 11's threshold of 27000 is 5000 above level 10's, the same rise as from level
            ' 8 to level 9.
            If ScoreProgressBar.Value >= 27000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 12
        ElseIf Storage.Level = 12 Then
            If ScoreProgressBar.Value >= 30000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 13
        ElseIf Storage.Level = 13 Then
            If ScoreProgressBar.Value >= 33000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 14
        ElseIf Storage.Level = 14 Then
            If ScoreProgressBar.Value >= 35000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 15
        ElseIf Storage.Level = 15 Then
            If ScoreProgressBar.Value >= 38000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 16
        ElseIf Storage.Level = 16 Then
            If ScoreProgressBar.Value >= 40000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 17
        ElseIf Storage.Level = 17 Then
            If ScoreProgressBar.Value >= 44000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 18
        ElseIf Storage.Level = 18 Then
            If ScoreProgressBar.Value >= 48000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
            'LEVEL 19
        ElseIf Storage.Level = 19 Then
            ' Level 19 ends at 51000, after 2040 matches.
            If ScoreProgressBar.Value >= 51000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If

            'LEVEL 20
        ElseIf Storage.Level = 20 Then
            ' Level 20 ends at 55000, after 2200 matches.
            If ScoreProgressBar.Value >= 55000 Then
                Storage.Level = Storage.Level + 1
                ScoreProgressBar.Value = 0
                TimerCheck()
                Level_Up_Screen.Show()
                Me.Close()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens Options without pausing either timer.
    ''' </summary>
    Private Sub btnOptions_Click(sender As Object, e As EventArgs) Handles btnOptions.Click
        ' Show is modeless, so the game form keeps taking jewel clicks while Options is open.
        Options.Show()
    End Sub

    ''' <summary>
    ''' Application.Exit raises FormClosing on each open form, so closing handlers on those forms
    ''' still run.
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Application.Exit closes every open form, not only this one.
        Application.Exit()
    End Sub
End Class
