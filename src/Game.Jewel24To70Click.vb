' Handles clicks on jewel controls 24 through 70 of the Game form, with one Click handler per
' control, each bound to its control by its Handles clause. Every handler compares its own slot
' value in Storage with Storage.BlastJewel, and only on a match does it do anything. On a match it
' plays the click sound if SoundFX is on, adds 25 to both Storage.Score and
' ScoreProgressBar.Value, and calls its own GenerateJewel routine. It then calls CheckWin and
' UpdateInfo, in that order. Storage is the shared state that all these handlers read and write,
' and the score and the bar are raised separately by the same amount, so they stay in step only
' while every path that changes one also changes the other.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause fixes this handler to Jewel_24, so sender and e are never read and the
    ''' check is always against slot 24.
    ''' </summary>
    Private Sub Jewel_24_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_24.Click
        ' Only a jewel whose stored slot value equals the current BlastJewel value scores.
        ' Otherwise the whole body is skipped, so the click gives no sound, no points and no
        ' penalty.
        If Storage.RandJSlot24 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                ' Background mode returns at once, so the score update below runs while the sound
                ' is still playing rather than waiting for it to finish.
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: with Score at 100, a matching click leaves it at 125, and two
            ' matching clicks in a row leave it at 150.
            Storage.Score = Storage.Score + 25
            ' The bar is raised on its own by the same 25 so it mirrors the score. A ProgressBar
            ' only accepts a Value between its Minimum and Maximum, so its Maximum must leave room
            ' for each increment.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' This is called only after a match, so an unmatched click leaves slot 24 as it was.
            ' It runs before CheckWin, so any check sees the refreshed slot.
            GenerateJewel24()
            ' This runs after the score is raised, so anything it reads from Storage.Score already
            ' includes these 25 points.
            CheckWin()
            ' This is called last so the displayed information reflects both the new score and the
            ' refreshed slot.
            UpdateInfo()
        End If

    End Sub

    ''' <summary>
    ''' This follows the same pattern as the slot 24 handler but is bound to Jewel_25 and
    ''' RandJSlot25. The slot checked and the generator called must carry the same number, or one
    ''' jewel would score while another is refreshed.
    ''' </summary>
    Private Sub Jewel_25_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_25.Click
        If Storage.RandJSlot25 = Storage.BlastJewel Then
            ' SoundFX governs only the sound, and the scoring below happens whether it is True or
            ' False.
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 25 gets a new value here only on a match, and it happens before CheckWin so any
            ' check sees the replaced value.
            GenerateJewel25()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' WinForms raises Click on the UI thread, so this handler and its siblings run one at a time
    ''' and their updates to Storage never interleave.
    ''' </summary>
    Private Sub Jewel_26_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_26.Click
        ' The comparison uses the BlastJewel value current at click time, so the same jewel can
        ' score on one click and not on a later one if BlastJewel has changed in between.
        If Storage.RandJSlot26 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Every slot earns the same fixed 25 points, whatever its number.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel26()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_27 and checks RandJSlot27.
    ''' </summary>
    Private Sub Jewel_27_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_27.Click
        ' A mismatch exits immediately, so repeated wrong clicks on slot 27 leave Score and the
        ' bar exactly as they were.
        If Storage.RandJSlot27 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The slot is refreshed before the win check, so a win decision sees the board after
            ' this jewel has been replaced.
            GenerateJewel27()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_28 and checks RandJSlot28.
    ''' </summary>
    Private Sub Jewel_28_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_28.Click
        If Storage.RandJSlot28 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: three matching clicks from a Score of 0 give 75, and the bar reaches
            ' 75 by the same steps.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel28()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_29 and checks RandJSlot29.
    ''' </summary>
    Private Sub Jewel_29_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_29.Click
        If Storage.RandJSlot29 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 29 is regenerated, and no other slot is touched by this handler.
            GenerateJewel29()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_30 and checks RandJSlot30.
    ''' </summary>
    Private Sub Jewel_30_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_30.Click
        If Storage.RandJSlot30 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel30()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_31 and checks RandJSlot31.
    ''' </summary>
    Private Sub Jewel_31_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_31.Click
        If Storage.RandJSlot31 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Score and the bar value are separate numbers, and this handler keeps them equal only
            ' because both lines add the same 25.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel31()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_32 and checks RandJSlot32.
    ''' </summary>
    Private Sub Jewel_32_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_32.Click
        If Storage.RandJSlot32 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel32()
            CheckWin()
            ' UpdateInfo comes after CheckWin, so any state CheckWin changes is also shown.
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_33 and checks RandJSlot33.
    ''' </summary>
    Private Sub Jewel_33_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_33.Click
        If Storage.RandJSlot33 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' GenerateJewel33 is the only call that depends on the slot number. CheckWin and
            ' UpdateInfo are shared by every handler.
            GenerateJewel33()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_34 and checks RandJSlot34.
    ''' </summary>
    Private Sub Jewel_34_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_34.Click
        If Storage.RandJSlot34 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: from a Score of 200, a match on slot 34 gives 225.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel34()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_35 and checks RandJSlot35.
    ''' </summary>
    Private Sub Jewel_35_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_35.Click
        If Storage.RandJSlot35 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel35()
            ' CheckWin runs on every successful click, not on misses, so a win can only be
            ' detected right after points are added.
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_36 and checks RandJSlot36.
    ''' </summary>
    Private Sub Jewel_36_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_36.Click
        If Storage.RandJSlot36 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The increment must stay the same as in the line above, or the bar and Score drift
            ' apart by the difference on each match.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel36()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_37 and checks RandJSlot37.
    ''' </summary>
    Private Sub Jewel_37_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_37.Click
        If Storage.RandJSlot37 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Regenerating slot 37 only inside the match branch keeps non-matching jewels stable
            ' between clicks.
            GenerateJewel37()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_38 and checks RandJSlot38.
    ''' </summary>
    Private Sub Jewel_38_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_38.Click
        If Storage.RandJSlot38 = Storage.BlastJewel Then
            ' A comparison with True is the same as testing SoundFX directly. When it is False the
            ' click is silent but still scores.
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel38()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_39 and checks RandJSlot39.
    ''' </summary>
    Private Sub Jewel_39_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_39.Click
        If Storage.RandJSlot39 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: eight matches from 0, on any mix of slots, give 200 on both Score
            ' and the bar.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel39()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_40 and checks RandJSlot40.
    ''' </summary>
    Private Sub Jewel_40_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_40.Click
        If Storage.RandJSlot40 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 40 is refreshed ahead of CheckWin and UpdateInfo so both see its new value.
            GenerateJewel40()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_41 and checks RandJSlot41.
    ''' </summary>
    Private Sub Jewel_41_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_41.Click
        If Storage.RandJSlot41 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar accepts the new value only if it is no higher than its Maximum, so the total
            ' points reachable must fit that range.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel41()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_42 and checks RandJSlot42.
    ''' </summary>
    Private Sub Jewel_42_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_42.Click
        If Storage.RandJSlot42 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' This call is specific to slot 42, and swapping it for another slot's generator would
            ' refresh the wrong jewel.
            GenerateJewel42()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_43 and checks RandJSlot43.
    ''' </summary>
    Private Sub Jewel_43_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_43.Click
        If Storage.RandJSlot43 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Storage.Score is shared by all these handlers, so points from every slot add to one
            ' total.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel43()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_44 and checks RandJSlot44.
    ''' </summary>
    Private Sub Jewel_44_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_44.Click
        If Storage.RandJSlot44 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel44()
            ' The win check follows the score change, so a click that pushes the score over any
            ' threshold is noticed on that same click.
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_45 and checks RandJSlot45.
    ''' </summary>
    Private Sub Jewel_45_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_45.Click
        If Storage.RandJSlot45 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 45 gets a new value only after it has scored.
            GenerateJewel45()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_46 and checks RandJSlot46.
    ''' </summary>
    Private Sub Jewel_46_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_46.Click
        If Storage.RandJSlot46 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: a Score of 475 becomes 500 after this match.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel46()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_47 and checks RandJSlot47.
    ''' </summary>
    Private Sub Jewel_47_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_47.Click
        If Storage.RandJSlot47 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel47()
            ' Win detection is shared: whichever slot is clicked, the same CheckWin runs.
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_48 and checks RandJSlot48.
    ''' </summary>
    Private Sub Jewel_48_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_48.Click
        If Storage.RandJSlot48 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The slot 48 generator runs once per matching click.
            GenerateJewel48()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_49 and checks RandJSlot49.
    ''' </summary>
    Private Sub Jewel_49_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_49.Click
        If Storage.RandJSlot49 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel49()
            CheckWin()
            ' The display is refreshed only after a match, so a missed click does not redraw the
            ' information.
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_50 and checks RandJSlot50.
    ''' </summary>
    Private Sub Jewel_50_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_50.Click
        If Storage.RandJSlot50 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar gets exactly the same 25 as Score, so after n matches both have risen by 25
            ' times n.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel50()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_51 and checks RandJSlot51.
    ''' </summary>
    Private Sub Jewel_51_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_51.Click
        If Storage.RandJSlot51 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 51 is replaced here, and the comparison above read its old value.
            GenerateJewel51()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_52 and checks RandJSlot52.
    ''' </summary>
    Private Sub Jewel_52_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_52.Click
        If Storage.RandJSlot52 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The refresh comes before CheckWin, so a win test that looks at the board sees slot
            ' 52 already replaced.
            GenerateJewel52()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_53 and checks RandJSlot53.
    ''' </summary>
    Private Sub Jewel_53_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_53.Click
        If Storage.RandJSlot53 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: 40 matches from 0 give a Score of 1000.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel53()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_54 and checks RandJSlot54.
    ''' </summary>
    Private Sub Jewel_54_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_54.Click
        If Storage.RandJSlot54 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The slot number in this call matches both the control and the Storage field checked
            ' above.
            GenerateJewel54()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_55 and checks RandJSlot55.
    ''' </summary>
    Private Sub Jewel_55_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_55.Click
        If Storage.RandJSlot55 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel55()
            CheckWin()
            ' This runs after every state change in this handler, so the shown information is
            ' never one step behind.
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_56 and checks RandJSlot56.
    ''' </summary>
    Private Sub Jewel_56_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_56.Click
        If Storage.RandJSlot56 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar mirrors Score only through this increment, and it is not read back from
            ' Storage.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel56()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_57 and checks RandJSlot57.
    ''' </summary>
    Private Sub Jewel_57_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_57.Click
        If Storage.RandJSlot57 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 57 is regenerated only on a match, so a mismatched jewel keeps its value for
            ' the next comparison.
            GenerateJewel57()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_58 and checks RandJSlot58.
    ''' </summary>
    Private Sub Jewel_58_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_58.Click
        If Storage.RandJSlot58 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Each successful click adds exactly 25, and there is no bonus for consecutive
            ' matches.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel58()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_59 and checks RandJSlot59.
    ''' </summary>
    Private Sub Jewel_59_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_59.Click
        If Storage.RandJSlot59 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel59()
            ' CheckWin is reached only inside the match branch, after the slot refresh.
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_60 and checks RandJSlot60.
    ''' </summary>
    Private Sub Jewel_60_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_60.Click
        If Storage.RandJSlot60 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' Worked example: if the bar stands at 975, this match sets it to 1000, so its Maximum
            ' must be at least 1000 at that point.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel60()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_61 and checks RandJSlot61.
    ''' </summary>
    Private Sub Jewel_61_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_61.Click
        If Storage.RandJSlot61 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Only slot 61 is refreshed here, and every other slot keeps its value.
            GenerateJewel61()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_62 and checks RandJSlot62.
    ''' </summary>
    Private Sub Jewel_62_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_62.Click
        If Storage.RandJSlot62 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel62()
            ' The win check sees the updated Score and the refreshed slot 62.
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_63 and checks RandJSlot63.
    ''' </summary>
    Private Sub Jewel_63_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_63.Click
        If Storage.RandJSlot63 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Points from this slot go to the same shared Score as every other jewel.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel63()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_64 and checks RandJSlot64.
    ''' </summary>
    Private Sub Jewel_64_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_64.Click
        If Storage.RandJSlot64 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The slot 64 generator is paired with the RandJSlot64 check above.
            GenerateJewel64()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_65 and checks RandJSlot65.
    ''' </summary>
    Private Sub Jewel_65_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_65.Click
        If Storage.RandJSlot65 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel65()
            ' This runs after GenerateJewel65 so any win test sees the new board.
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_66 and checks RandJSlot66.
    ''' </summary>
    Private Sub Jewel_66_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_66.Click
        If Storage.RandJSlot66 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Worked example: a Score of 50 becomes 75.
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel66()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_67 and checks RandJSlot67.
    ''' </summary>
    Private Sub Jewel_67_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_67.Click
        If Storage.RandJSlot67 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 67 changes only after it has matched and scored.
            GenerateJewel67()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_68 and checks RandJSlot68.
    ''' </summary>
    Private Sub Jewel_68_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_68.Click
        If Storage.RandJSlot68 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel68()
            CheckWin()
            ' The final display refresh comes after scoring, regeneration and the win check.
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is bound to Jewel_69 and checks RandJSlot69.
    ''' </summary>
    Private Sub Jewel_69_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_69.Click
        If Storage.RandJSlot69 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' This replaces only slot 69, so no other jewel's match state changes.
            GenerateJewel69()
            CheckWin()
            UpdateInfo()
        End If
    End Sub

    ''' <summary>
    ''' This is the last of the handlers, bound to Jewel_70 and checking RandJSlot70, and it follows
    ''' the same match, score, regenerate, check and update order as the rest.
    ''' </summary>
    Private Sub Jewel_70_Click(sender As System.Object, e As System.EventArgs) Handles Jewel_70.Click
        If Storage.RandJSlot70 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar is kept equal to Score by adding the same 25 here as well.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' Slot 70 is refreshed before CheckWin, so the win check sees the new value.
            GenerateJewel70()
            CheckWin()
            UpdateInfo()
        End If
    End Sub


End Class
