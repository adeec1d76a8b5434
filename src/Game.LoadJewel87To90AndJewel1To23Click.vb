Option Explicit On

Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Storage.RandJSlot87 must already hold the jewel kind for this slot, from 1 to 20, before
    ''' this is called. There is no Case Else, so any other value, such as 0 or 21, matches no case
    ''' and Jewel_87 keeps the image it had.
    ''' </summary>
    Public Sub LoadJewel87()
        '==================================================
        'LoadJewel87 - SUB
        'Title: Load Jewel
        'Loads a random jewel into the next jewel slot
        '==================================================
        Select Case Storage.RandJSlot87
            ' Each case number maps straight to the resource of the same number, so case 1 shows
            ' Jewel_1 and case 20 shows Jewel_20.
            Case 1
                Jewel_87.BackgroundImage = My.Resources.Jewel_1   'Load random jewel
                Storage.RandJSlot87 = 1  'Overwrite current value
            Case 2
                Jewel_87.BackgroundImage = My.Resources.Jewel_2   'Load random jewel
                Storage.RandJSlot87 = 2  'Overwrite current value
            Case 3
                Jewel_87.BackgroundImage = My.Resources.Jewel_3   'Load random jewel
                Storage.RandJSlot87 = 3  'Overwrite current value
            Case 4
                Jewel_87.BackgroundImage = My.Resources.Jewel_4   'Load random jewel
                Storage.RandJSlot87 = 4  'Overwrite current value
            Case 5
                Jewel_87.BackgroundImage = My.Resources.Jewel_5   'Load random jewel
                Storage.RandJSlot87 = 5  'Overwrite current value
            Case 6
                Jewel_87.BackgroundImage = My.Resources.Jewel_6   'Load random jewel
                Storage.RandJSlot87 = 6  'Overwrite current value
            Case 7
                Jewel_87.BackgroundImage = My.Resources.Jewel_7   'Load random jewel
                Storage.RandJSlot87 = 7  'Overwrite current value
            Case 8
                Jewel_87.BackgroundImage = My.Resources.Jewel_8   'Load random jewel
                Storage.RandJSlot87 = 8  'Overwrite current value
            Case 9
                Jewel_87.BackgroundImage = My.Resources.Jewel_9   'Load random jewel
                Storage.RandJSlot87 = 9  'Overwrite current value
            Case 10
                Jewel_87.BackgroundImage = My.Resources.Jewel_10   'Load random jewel
                Storage.RandJSlot87 = 10  'Overwrite current value
            Case 11
                Jewel_87.BackgroundImage = My.Resources.Jewel_11   'Load random jewel
                Storage.RandJSlot87 = 11  'Overwrite current value
            Case 12
                Jewel_87.BackgroundImage = My.Resources.Jewel_12   'Load random jewel
                Storage.RandJSlot87 = 12  'Overwrite current value
            Case 13
                Jewel_87.BackgroundImage = My.Resources.Jewel_13   'Load random jewel
                Storage.RandJSlot87 = 13  'Overwrite current value
            Case 14
                Jewel_87.BackgroundImage = My.Resources.Jewel_14   'Load random jewel
                Storage.RandJSlot87 = 14  'Overwrite current value
            Case 15
                Jewel_87.BackgroundImage = My.Resources.Jewel_15   'Load random jewel
                Storage.RandJSlot87 = 15  'Overwrite current value
            Case 16
                Jewel_87.BackgroundImage = My.Resources.Jewel_16   'Load random jewel
                Storage.RandJSlot87 = 16  'Overwrite current value
            Case 17
                Jewel_87.BackgroundImage = My.Resources.Jewel_17   'Load random jewel
                Storage.RandJSlot87 = 17  'Overwrite current value
            Case 18
                Jewel_87.BackgroundImage = My.Resources.Jewel_18   'Load random jewel
                Storage.RandJSlot87 = 18  'Overwrite current value
            Case 19
                Jewel_87.BackgroundImage = My.Resources.Jewel_19   'Load random jewel
                Storage.RandJSlot87 = 19  'Overwrite current value
            Case 20
                Jewel_87.BackgroundImage = My.Resources.Jewel_20   'Load random jewel
                Storage.RandJSlot87 = 20  'Overwrite current value

        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel87, for Jewel_88 and Storage.RandJSlot88. A value outside 1 to 20
    ''' leaves the current image in place.
    ''' </summary>
    Public Sub LoadJewel88()
        '==================================================
        'LoadJewel88 - SUB
        'Title: Load Jewel
        'Loads a random jewel into the next jewel slot
        '==================================================
        Select Case Storage.RandJSlot88
            ' Case n loads resource Jewel_n, so the image and the stored kind always name the same
            ' jewel.
            Case 1
                Jewel_88.BackgroundImage = My.Resources.Jewel_1   'Load random jewel
                Storage.RandJSlot88 = 1  'Overwrite current value
            Case 2
                Jewel_88.BackgroundImage = My.Resources.Jewel_2   'Load random jewel
                Storage.RandJSlot88 = 2  'Overwrite current value
            Case 3
                Jewel_88.BackgroundImage = My.Resources.Jewel_3   'Load random jewel
                Storage.RandJSlot88 = 3  'Overwrite current value
            Case 4
                Jewel_88.BackgroundImage = My.Resources.Jewel_4   'Load random jewel
                Storage.RandJSlot88 = 4  'Overwrite current value
            Case 5
                Jewel_88.BackgroundImage = My.Resources.Jewel_5   'Load random jewel
                Storage.RandJSlot88 = 5  'Overwrite current value
            Case 6
                Jewel_88.BackgroundImage = My.Resources.Jewel_6   'Load random jewel
                Storage.RandJSlot88 = 6  'Overwrite current value
            Case 7
                Jewel_88.BackgroundImage = My.Resources.Jewel_7   'Load random jewel
                Storage.RandJSlot88 = 7  'Overwrite current value
            Case 8
                Jewel_88.BackgroundImage = My.Resources.Jewel_8   'Load random jewel
                Storage.RandJSlot88 = 8  'Overwrite current value
            Case 9
                Jewel_88.BackgroundImage = My.Resources.Jewel_9   'Load random jewel
                Storage.RandJSlot88 = 9  'Overwrite current value
            Case 10
                Jewel_88.BackgroundImage = My.Resources.Jewel_10   'Load random jewel
                Storage.RandJSlot88 = 10  'Overwrite current value
            Case 11
                Jewel_88.BackgroundImage = My.Resources.Jewel_11   'Load random jewel
                Storage.RandJSlot88 = 11  'Overwrite current value
            Case 12
                Jewel_88.BackgroundImage = My.Resources.Jewel_12   'Load random jewel
                Storage.RandJSlot88 = 12  'Overwrite current value
            Case 13
                Jewel_88.BackgroundImage = My.Resources.Jewel_13   'Load random jewel
                Storage.RandJSlot88 = 13  'Overwrite current value
            Case 14
                Jewel_88.BackgroundImage = My.Resources.Jewel_14   'Load random jewel
                Storage.RandJSlot88 = 14  'Overwrite current value
            Case 15
                Jewel_88.BackgroundImage = My.Resources.Jewel_15   'Load random jewel
                Storage.RandJSlot88 = 15  'Overwrite current value
            Case 16
                Jewel_88.BackgroundImage = My.Resources.Jewel_16   'Load random jewel
                Storage.RandJSlot88 = 16  'Overwrite current value
            Case 17
                Jewel_88.BackgroundImage = My.Resources.Jewel_17   'Load random jewel
                Storage.RandJSlot88 = 17  'Overwrite current value
            Case 18
                Jewel_88.BackgroundImage = My.Resources.Jewel_18   'Load random jewel
                Storage.RandJSlot88 = 18  'Overwrite current value
            Case 19
                Jewel_88.BackgroundImage = My.Resources.Jewel_19   'Load random jewel
                Storage.RandJSlot88 = 19  'Overwrite current value
            Case 20
                Jewel_88.BackgroundImage = My.Resources.Jewel_20   'Load random jewel
                Storage.RandJSlot88 = 20  'Overwrite current value

        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel87, for Jewel_89 and Storage.RandJSlot89. A value outside 1 to 20
    ''' leaves the current image in place.
    ''' </summary>
    Public Sub LoadJewel89()
        '==================================================
        'LoadJewel89 - SUB
        'Title: Load Jewel
        'Loads a random jewel into the next jewel slot
        '==================================================
        Select Case Storage.RandJSlot89
            ' Case n loads resource Jewel_n, so the image and the stored kind always name the same
            ' jewel.
            Case 1
                Jewel_89.BackgroundImage = My.Resources.Jewel_1   'Load random jewel
                Storage.RandJSlot89 = 1  'Overwrite current value
            Case 2
                Jewel_89.BackgroundImage = My.Resources.Jewel_2   'Load random jewel
                Storage.RandJSlot89 = 2  'Overwrite current value
            Case 3
                Jewel_89.BackgroundImage = My.Resources.Jewel_3   'Load random jewel
                Storage.RandJSlot89 = 3  'Overwrite current value
            Case 4
                Jewel_89.BackgroundImage = My.Resources.Jewel_4   'Load random jewel
                Storage.RandJSlot89 = 4  'Overwrite current value
            Case 5
                Jewel_89.BackgroundImage = My.Resources.Jewel_5   'Load random jewel
                Storage.RandJSlot89 = 5  'Overwrite current value
            Case 6
                Jewel_89.BackgroundImage = My.Resources.Jewel_6   'Load random jewel
                Storage.RandJSlot89 = 6  'Overwrite current value
            Case 7
                Jewel_89.BackgroundImage = My.Resources.Jewel_7   'Load random jewel
                Storage.RandJSlot89 = 7  'Overwrite current value
            Case 8
                Jewel_89.BackgroundImage = My.Resources.Jewel_8   'Load random jewel
                Storage.RandJSlot89 = 8  'Overwrite current value
            Case 9
                Jewel_89.BackgroundImage = My.Resources.Jewel_9   'Load random jewel
                Storage.RandJSlot89 = 9  'Overwrite current value
            Case 10
                Jewel_89.BackgroundImage = My.Resources.Jewel_10   'Load random jewel
                Storage.RandJSlot89 = 10  'Overwrite current value
            Case 11
                Jewel_89.BackgroundImage = My.Resources.Jewel_11   'Load random jewel
                Storage.RandJSlot89 = 11  'Overwrite current value
            Case 12
                Jewel_89.BackgroundImage = My.Resources.Jewel_12   'Load random jewel
                Storage.RandJSlot89 = 12  'Overwrite current value
            Case 13
                Jewel_89.BackgroundImage = My.Resources.Jewel_13   'Load random jewel
                Storage.RandJSlot89 = 13  'Overwrite current value
            Case 14
                Jewel_89.BackgroundImage = My.Resources.Jewel_14   'Load random jewel
                Storage.RandJSlot89 = 14  'Overwrite current value
            Case 15
                Jewel_89.BackgroundImage = My.Resources.Jewel_15   'Load random jewel
                Storage.RandJSlot89 = 15  'Overwrite current value
            Case 16
                Jewel_89.BackgroundImage = My.Resources.Jewel_16   'Load random jewel
                Storage.RandJSlot89 = 16  'Overwrite current value
            Case 17
                Jewel_89.BackgroundImage = My.Resources.Jewel_17   'Load random jewel
                Storage.RandJSlot89 = 17  'Overwrite current value
            Case 18
                Jewel_89.BackgroundImage = My.Resources.Jewel_18   'Load random jewel
                Storage.RandJSlot89 = 18  'Overwrite current value
            Case 19
                Jewel_89.BackgroundImage = My.Resources.Jewel_19   'Load random jewel
                Storage.RandJSlot89 = 19  'Overwrite current value
            Case 20
                Jewel_89.BackgroundImage = My.Resources.Jewel_20   'Load random jewel
                Storage.RandJSlot89 = 20  'Overwrite current value

        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel87, for Jewel_90 and Storage.RandJSlot90. A value outside 1 to 20
    ''' leaves the current image in place.
    ''' </summary>
    Public Sub LoadJewel90()
        '==================================================
        'LoadJewel90 - SUB
        'Title: Load Jewel
        'Loads a random jewel into the next jewel slot
        '==================================================
        Select Case Storage.RandJSlot90
            ' Case n loads resource Jewel_n, so the image and the stored kind always name the same
            ' jewel.
            Case 1
                Jewel_90.BackgroundImage = My.Resources.Jewel_1   'Load random jewel
                Storage.RandJSlot90 = 1  'Overwrite current value
            Case 2
                Jewel_90.BackgroundImage = My.Resources.Jewel_2   'Load random jewel
                Storage.RandJSlot90 = 2  'Overwrite current value
            Case 3
                Jewel_90.BackgroundImage = My.Resources.Jewel_3   'Load random jewel
                Storage.RandJSlot90 = 3  'Overwrite current value
            Case 4
                Jewel_90.BackgroundImage = My.Resources.Jewel_4   'Load random jewel
                Storage.RandJSlot90 = 4  'Overwrite current value
            Case 5
                Jewel_90.BackgroundImage = My.Resources.Jewel_5   'Load random jewel
                Storage.RandJSlot90 = 5  'Overwrite current value
            Case 6
                Jewel_90.BackgroundImage = My.Resources.Jewel_6   'Load random jewel
                Storage.RandJSlot90 = 6  'Overwrite current value
            Case 7
                Jewel_90.BackgroundImage = My.Resources.Jewel_7   'Load random jewel
                Storage.RandJSlot90 = 7  'Overwrite current value
            Case 8
                Jewel_90.BackgroundImage = My.Resources.Jewel_8   'Load random jewel
                Storage.RandJSlot90 = 8  'Overwrite current value
            Case 9
                Jewel_90.BackgroundImage = My.Resources.Jewel_9   'Load random jewel
                Storage.RandJSlot90 = 9  'Overwrite current value
            Case 10
                Jewel_90.BackgroundImage = My.Resources.Jewel_10   'Load random jewel
                Storage.RandJSlot90 = 10  'Overwrite current value
            Case 11
                Jewel_90.BackgroundImage = My.Resources.Jewel_11   'Load random jewel
                Storage.RandJSlot90 = 11  'Overwrite current value
            Case 12
                Jewel_90.BackgroundImage = My.Resources.Jewel_12   'Load random jewel
                Storage.RandJSlot90 = 12  'Overwrite current value
            Case 13
                Jewel_90.BackgroundImage = My.Resources.Jewel_13   'Load random jewel
                Storage.RandJSlot90 = 13  'Overwrite current value
            Case 14
                Jewel_90.BackgroundImage = My.Resources.Jewel_14   'Load random jewel
                Storage.RandJSlot90 = 14  'Overwrite current value
            Case 15
                Jewel_90.BackgroundImage = My.Resources.Jewel_15   'Load random jewel
                Storage.RandJSlot90 = 15  'Overwrite current value
            Case 16
                Jewel_90.BackgroundImage = My.Resources.Jewel_16   'Load random jewel
                Storage.RandJSlot90 = 16  'Overwrite current value
            Case 17
                Jewel_90.BackgroundImage = My.Resources.Jewel_17   'Load random jewel
                Storage.RandJSlot90 = 17  'Overwrite current value
            Case 18
                Jewel_90.BackgroundImage = My.Resources.Jewel_18   'Load random jewel
                Storage.RandJSlot90 = 18  'Overwrite current value
            Case 19
                Jewel_90.BackgroundImage = My.Resources.Jewel_19   'Load random jewel
                Storage.RandJSlot90 = 19  'Overwrite current value
            Case 20
                Jewel_90.BackgroundImage = My.Resources.Jewel_20   'Load random jewel
                Storage.RandJSlot90 = 20  'Overwrite current value

        End Select
    End Sub

    ''' <summary>
    ''' Only a jewel whose stored kind equals Storage.BlastJewel counts; clicking any other jewel
    ''' does nothing at all, with no sound, no penalty and no score change.
    ''' </summary>
    Private Sub Jewel_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_1.Click
        '==================================================
        'Jewel_1_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot1 = Storage.BlastJewel Then
            ' With SoundFX off the match is still scored in full; only the sound is skipped.
            If Storage.SoundFX = True Then
                ' Background mode returns at once, so the click is not held up by the sound; a new
                ' click sound started through My.Computer.Audio cuts off one still playing.
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            ' Score and bar both grow by 25 here, so they only stay equal if they start equal;
            ' from zero, four matches give Score 100 and a bar Value of 100.
            Storage.Score = Storage.Score + 25
            ' The Windows Forms ProgressBar throws ArgumentOutOfRangeException when Value is set
            ' above Maximum, so the bar's Maximum must leave room for this 25 step on every match
            ' the game allows.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The new jewel is generated before CheckWin and UpdateInfo run, so both of them see
            ' the refilled slot and not the jewel that was just clicked.
            GenerateJewel1()      'Generate a link in the jewel chain
            ' CheckWin runs after the score has been raised, so a match that reaches the winning
            ' total is counted on this same click.
            CheckWin()            'Check for win condition
            ' UpdateInfo comes last so the game info shows the score, the bar and the jewel state
            ' after all the changes above.
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 2: only a match on Storage.BlastJewel scores, then the
    ''' slot is refilled, the win is checked and the info is refreshed, in that order.
    ''' </summary>
    Private Sub Jewel_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_2.Click
        '==================================================
        'Jewel_2_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot2 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel2()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 3. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_3.Click
        '==================================================
        'Jewel_3_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot3 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel3()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 4. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_4.Click
        '==================================================
        'Jewel_4_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot4 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel4()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 5. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_5.Click
        '==================================================
        'Jewel_5_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot5 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel5()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 6. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_6.Click
        '==================================================
        'Jewel_6_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot6 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel6()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 7. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_7.Click
        '==================================================
        'Jewel_7_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot7 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel7()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 8. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_8.Click
        '==================================================
        'Jewel_8_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot8 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel8()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 9. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_9.Click
        '==================================================
        'Jewel_9_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot9 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel9()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 10. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_10.Click
        '==================================================
        'Jewel_10_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot10 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel10()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 11. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_11.Click
        '==================================================
        'Jewel_11_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot11 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel11()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 12. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_12.Click
        '==================================================
        'Jewel_12_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot12 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel12()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 13. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_13.Click
        '==================================================
        'Jewel_13_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot13 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel13()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 14. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_14.Click
        '==================================================
        'Jewel_14_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot14 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel14()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 15. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_15.Click
        '==================================================
        'Jewel_15_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot15 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel15()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 16. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_16.Click
        '==================================================
        'Jewel_16_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot16 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel16()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 17. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_17.Click
        '==================================================
        'Jewel_17_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot17 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel17()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 18. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_18.Click
        '==================================================
        'Jewel_18_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot18 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel18()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 19. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_19.Click
        '==================================================
        'Jewel_19_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot19 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel19()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 20. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_20.Click
        '==================================================
        'Jewel_20_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot20 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel20()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 21. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_21.Click
        '==================================================
        'Jewel_21_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot21 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel21()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 22. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_22.Click
        '==================================================
        'Jewel_22_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot22 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            GenerateJewel22()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

    ''' <summary>
    ''' Same rule as Jewel_1_Click, for slot 23. A click that does not match changes nothing.
    ''' </summary>
    Private Sub Jewel_23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Jewel_23.Click
        '==================================================
        'Jewel_23_Click - SUB
        'Title: Jewel Click
        'Calls various subs needed if the correct jewel has been clicked
        '==================================================
        If Storage.RandJSlot23 = Storage.BlastJewel Then
            If Storage.SoundFX = True Then
                My.Computer.Audio.Play(My.Resources.Jewel_Click, AudioPlayMode.Background)
            End If
            Storage.Score = Storage.Score + 25
            ' The bar's Maximum must allow this step of 25, or setting Value throws.
            ScoreProgressBar.Value = ScoreProgressBar.Value + 25
            ' The slot is refilled before CheckWin, as in every other handler, so the win check
            ' sees the new jewel.
            GenerateJewel23()      'Generate a link in the jewel chain
            CheckWin()            'Check for win condition
            UpdateInfo()          'Update game info
        End If
    End Sub

End Class
