''' <summary>
''' Drives the Game form through its timers, clicks and public methods, and checks the board, score,
''' clock and level flow against Storage. Storage's fields are shared, since Reset clears them with
''' a null target, so this Storage instance reads the same values the forms write. Tests reach forms
''' through the My.Forms default instances, so a form that has been closed and is read again is a
''' fresh one. Console output is captured so the media player's logged calls can be searched.
''' </summary>
Public Class GameTests
    Private ReadOnly Storage As New Jewel_Master.Storage
    Private ReadOnly Output As New IO.StringWriter
    ' TimerCheck's minutes on Normal for levels 1 to 20.
    Private Shared ReadOnly NormalMinutes As Integer() = {4, 4, 4, 9, 9, 9, 11, 11, 11, 17, 17, 17, 21, 21, 21, 29, 29, 29, 39, 59}

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with no forms open and
    ''' Storage at its defaults, and all console lines from then on land in Output.
    ''' </summary>
    Public Sub New()
        Reset()
        Console.SetOut(Output)
    End Sub

    ''' <summary>
    ''' Showing the default instance raises its Load, which is what sets the defaults checked below.
    ''' </summary>
    Private Function ShowGame() As Jewel_Master.Game
        Forms.Game.Show()
        Return Forms.Game
    End Function

    <Fact>
    Public Sub FirstLoadSetsTheDefaultsStartsTheMusicAndFillsTheBoard()
        Dim game = ShowGame()
        Assert.True(Storage.TimerNormal And Storage.BackgroundMusic And Storage.SoundFX)
        Assert.Equal(1, Storage.Level)
        ' The level-1 Normal clock is NormalMinutes(0), 4, with 59 seconds.
        Assert.Equal("4:59", Storage.TimerMinValue & ":" & Storage.TimerSecValue)
        Assert.Equal("4:59", game.tbJewelTimer.Text)
        Assert.Contains("Ctlcontrols.play()", Output.ToString())
        Assert.Contains("settings.setMode(loop, True)", Output.ToString())
        Assert.True(game.GameTimer.Enabled And game.JewelTimer.Enabled)
        Assert.Equal(500, game.ScoreProgressBar.Maximum)
        AssertShows(game.pbBlastJewel, Storage.BlastJewel)
        For n = 1 To 90
            Assert.InRange(CInt(CallByName(Storage, "RandJSlot" & n, CallType.Get)), 1, 20)
        Next
    End Sub

    ''' <summary>
    ''' Covers all 90 slots against all 20 jewels, 1800 loads, calling each LoadJewelN by name.
    ''' </summary>
    <Fact>
    Public Sub EverySlotShowsTheJewelItHolds()
        Dim game = ShowGame()
        For n = 1 To 90
            For jewel = 1 To 20
                CallByName(Storage, "RandJSlot" & n, CallType.Let, jewel)
                CallByName(game, "LoadJewel" & n, CallType.Method)
                AssertShows(game.Controls("Jewel_" & n), jewel)
            Next
        Next
    End Sub

    ''' <summary>
    ''' The bar is zeroed before each click, so it always reads 25 afterwards, while the score keeps
    ''' adding up, giving 25 times n after slot n: slot 4 gives 100.
    ''' </summary>
    <Fact>
    Public Sub AMatchingSlotScoresAndRefillsAndAnyOtherDoesNothing()
        Dim game = ShowGame()
        ' The clock is set to 2:7 and checked after all the clicks, to show that scoring leaves it
        ' alone.
        Storage.TimerMinValue = 2
        Storage.TimerSecValue = 7
        For n = 1 To 90
            Dim slot = game.Controls("Jewel_" & n)
            Dim before = slot.BackgroundImage
            game.ScoreProgressBar.Value = 0
            CallByName(Storage, "RandJSlot" & n, CallType.Let, Storage.BlastJewel)
            Click(slot)
            Assert.Equal(25 * n, Storage.Score)
            Assert.Equal(25, game.ScoreProgressBar.Value)
            Assert.NotSame(before, slot.BackgroundImage)
        Next
        Assert.Equal(CStr(25 * 90), game.tbScore.Text)
        Assert.Equal("2:7", game.tbJewelTimer.Text)
        ' This picks a jewel other than the target that still falls in 1 to 20: target 20 gives 1,
        ' and target 7 gives 8.
        Storage.RandJSlot1 = Storage.BlastJewel Mod 20 + 1
        Dim unchanged = game.Jewel_1.BackgroundImage
        Click(game.Jewel_1)
        Assert.Equal(25 * 90, Storage.Score)
        Assert.Equal(25, game.ScoreProgressBar.Value)
        Assert.Same(unchanged, game.Jewel_1.BackgroundImage)
    End Sub

    ''' <summary>
    ''' Five ticks keep the same image object, and the sixth replaces it.
    ''' </summary>
    <Fact>
    Public Sub TheTargetChangesOnTheSixthTick()
        Dim game = ShowGame()
        Dim target = game.pbBlastJewel.BackgroundImage
        Tick(game.JewelTimer, 5)
        Assert.Same(target, game.pbBlastJewel.BackgroundImage)
        Tick(game.JewelTimer)
        Assert.NotSame(target, game.pbBlastJewel.BackgroundImage)
    End Sub

    ''' <summary>
    ''' With 1:1 stored, the first tick shows 1:1 in white. The second shows 0:59 in red once the
    ''' minutes reach 0.
    ''' </summary>
    <Fact>
    Public Sub TheClockCountsDownTurnsRedInTheLastMinuteAndStopsWhenOff()
        Dim game = ShowGame()
        Storage.TimerMinValue = 1
        Storage.TimerSecValue = 1
        Tick(game.GameTimer)
        Assert.Equal("1:1", game.tbJewelTimer.Text)
        Assert.Equal(Color.White, game.tbJewelTimer.ForeColor)
        Tick(game.GameTimer)
        Assert.Equal("0:59", game.tbJewelTimer.Text)
        Assert.Equal(Color.Red, game.tbJewelTimer.ForeColor)
        Storage.TimerOff = True
        Tick(game.GameTimer)
        Assert.False(game.GameTimer.Enabled)
    End Sub

    ''' <summary>
    ''' 475 plus the click's 25 reaches 500, the level-1 maximum, so the click wins. The level-up
    ''' screen closes after nine ticks and shows a new Game with level 2's maximum of 1000.
    ''' </summary>
    <Fact>
    Public Sub ReachingTheThresholdOpensTheLevelUpScreenThenTheNextLevel()
        Dim game = ShowGame()
        game.ScoreProgressBar.Value = 475
        Storage.RandJSlot1 = Storage.BlastJewel
        Click(game.Jewel_1)
        Assert.Equal(2, Storage.Level)
        Assert.True(game.IsDisposed)
        Dim levelUp = Forms.Level_Up_Screen
        Assert.True(levelUp.Visible)
        Tick(levelUp.AnimationTimer, 9)
        Assert.True(levelUp.IsDisposed)
        Assert.True(Forms.Game.Visible)
        Assert.Equal(1000, Forms.Game.ScoreProgressBar.Maximum)
    End Sub

    ''' <summary>
    ''' Options opens over a still-visible game. Choosing Off stops the clock at its next tick, and
    ''' unticking music logs the stop call.
    ''' </summary>
    <Fact>
    Public Sub TheOptionsButtonOpensOptionsWhoseSettingsTheGameFollows()
        Dim game = ShowGame()
        Click(game.btnOptions)
        Dim options = Forms.Options
        Assert.True(options.Visible And game.Visible)
        Assert.True(options.rbTimerNormal.Checked And options.chkMusic.Checked And options.chkSoundFX.Checked)
        Click(options.rbTimerOff)
        Assert.True(Storage.TimerOff)
        Assert.False(Storage.TimerNormal Or Storage.TimerHard)
        Tick(game.GameTimer)
        Assert.False(game.GameTimer.Enabled)
        Click(options.chkMusic)
        Assert.False(Storage.BackgroundMusic)
        Assert.Contains("Ctlcontrols.stop()", Output.ToString())
        Click(options.chkSoundFX)
        Assert.False(Storage.SoundFX)
    End Sub

    ''' <summary>
    ''' A tick at 0:0 opens New_Game. Its ninth tick completes the third pass, which resets the
    ''' level and score, sets the clock to 4:59, and replaces the game with a new one.
    ''' </summary>
    <Fact>
    Public Sub TimeOutOpensNewGameThenAFreshBoardAtLevelOne()
        Dim game = ShowGame()
        Storage.Level = 3
        Storage.Score = 900
        Storage.TimerMinValue = 0
        Storage.TimerSecValue = 0
        Tick(game.GameTimer)
        Dim newGame = Forms.New_Game
        Assert.True(newGame.Visible)
        Tick(newGame.AnimationTimer, 9)
        Assert.True(game.IsDisposed And newGame.IsDisposed)
        Assert.True(Forms.Game.Visible)
        Assert.Equal(1, Storage.Level)
        Assert.Equal(0, Storage.Score)
        Assert.Equal("4:59", Storage.TimerMinValue & ":" & Storage.TimerSecValue)
    End Sub

    <Fact>
    Public Sub TheCloseButtonEndsTheProgram()
        Dim game = ShowGame()
        Click(game.btnClose)
        Assert.Equal(0, Application.OpenForms.Count)
    End Sub

    ''' <summary>
    ''' A bar one click short of its maximum leaves the level as it is, while a full bar advances
    ''' it. The new clock is NormalMinutes(level), which is the next level's value: level 3 moves to
    ''' level 4 with 9:59. After level 20 the 0:30 clock stays as set.
    ''' </summary>
    <Fact>
    Public Sub EachLevelsBarEndsAtItsWinningThresholdAndTheNextLevelGetsItsClock()
        Storage.TimerNormal = True
        For level = 1 To 20
            Dim game As New Jewel_Master.Game()
            Storage.Level = level
            Storage.TimerMinValue = 0
            Storage.TimerSecValue = 30
            game.LevelSystem()
            game.ScoreProgressBar.Value = game.ScoreProgressBar.Maximum - 25
            game.CheckWin()
            Assert.Equal(level, Storage.Level)
            game.ScoreProgressBar.Value += 25
            game.CheckWin()
            Assert.Equal(level + 1, Storage.Level)
            Assert.Equal(If(level < 20, NormalMinutes(level) & ":59", "0:30"), Storage.TimerMinValue & ":" & Storage.TimerSecValue)
        Next
    End Sub

    ''' <summary>
    ''' Off wins over a set Normal flag: it clears both Normal and Hard and leaves the seconds at 1.
    ''' </summary>
    <Fact>
    Public Sub TimerCheckGivesEachLevelBandItsMinutesAndOffWins()
        Dim game As New Jewel_Master.Game()
        Dim hard = {3, 3, 3, 6, 6, 6, 9, 9, 9, 14, 14, 14, 19, 19, 19, 24, 24, 24, 34, 39}
        For level = 1 To 20
            Storage.Level = level
            Storage.TimerNormal = True
            game.TimerCheck()
            Assert.Equal(NormalMinutes(level - 1) & ":59", Storage.TimerMinValue & ":" & Storage.TimerSecValue)
            Storage.TimerNormal = False
            Storage.TimerHard = True
            game.TimerCheck()
            Assert.Equal(hard(level - 1) & ":59", Storage.TimerMinValue & ":" & Storage.TimerSecValue)
        Next
        Storage.TimerOff = True
        Storage.TimerNormal = True
        game.TimerCheck()
        Assert.False(Storage.TimerNormal Or Storage.TimerHard)
        Assert.Equal(1, Storage.TimerSecValue)
    End Sub
End Class
