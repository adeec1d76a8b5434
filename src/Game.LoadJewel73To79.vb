' Redraws seven board cells, Jewel_73 through Jewel_79, from the numbers already held in
' Storage.RandJSlot73 through Storage.RandJSlot79, with each method pairing one cell with its own
' stored number. A stored number from 1 to 20 picks the resource image with the same suffix, so 7
' shows My.Resources.Jewel_7, and that image becomes the control's BackgroundImage. Nothing here
' chooses or changes the numbers, so whatever code fills Storage must run first. After that, these
' methods can be called in any order and as often as needed, because each reads only its own field
' and writes only its own control.
Imports System.Math
Imports WMPLib

Partial Public Class Game
    Inherits System.Windows.Forms.Form

#Region "Constant Jewel Reload"
    ''' <summary>
    ''' Shows on Jewel_73 the picture matching Storage.RandJSlot73. The field is read once, at the
    ''' Select Case, so a value written to Storage after this call does not appear on screen until
    ''' LoadJewel73 runs again. Calling it twice in a row gives the same picture and the same number
    ''' both times, since nothing here depends on the control's previous image.
    ''' </summary>
    Public Sub LoadJewel73()
        ' Only the values 1 to 20 have a case, and there is no Case Else. A stored 0, 21 or a
        ' negative number therefore skips every branch, and Jewel_73 keeps whatever image it
        ' showed before, with Storage.RandJSlot73 left as it was.
        Select Case Storage.RandJSlot73
            Case 1
                ' In every branch of every method here, the case number and the resource suffix
                ' agree: matching 1 assigns Jewel_1, matching 2 assigns Jewel_2, and so on up to
                ' 20. That agreement is what keeps the stored number and the visible picture in
                ' step, so a new or edited branch has to keep the two numbers equal.
                Jewel_73.BackgroundImage = My.Resources.Jewel_1
                ' This writes back the number the case just matched, so Storage.RandJSlot73 ends
                ' at 1, the value it held on entry. All twenty branches in each of the seven
                ' methods follow this pattern, so after any call the field is unchanged and only
                ' the control's image has moved.
                Storage.RandJSlot73 = 1
            Case 2
                Jewel_73.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot73 = 2
            Case 3
                Jewel_73.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot73 = 3
            Case 4
                Jewel_73.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot73 = 4
            Case 5
                Jewel_73.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot73 = 5
            Case 6
                Jewel_73.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot73 = 6
            Case 7
                Jewel_73.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot73 = 7
            Case 8
                Jewel_73.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot73 = 8
            Case 9
                Jewel_73.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot73 = 9
            Case 10
                Jewel_73.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot73 = 10
            Case 11
                Jewel_73.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot73 = 11
            Case 12
                Jewel_73.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot73 = 12
            Case 13
                Jewel_73.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot73 = 13
            Case 14
                Jewel_73.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot73 = 14
            Case 15
                Jewel_73.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot73 = 15
            Case 16
                Jewel_73.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot73 = 16
            Case 17
                Jewel_73.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot73 = 17
            Case 18
                Jewel_73.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot73 = 18
            Case 19
                Jewel_73.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot73 = 19
            Case 20
                Jewel_73.BackgroundImage = My.Resources.Jewel_20
                ' 20 is the highest value this method handles. The range is fixed by the branches
                ' themselves and is not read from the resources, so a higher number shows nothing
                ' new unless a branch is added for it.
                Storage.RandJSlot73 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub

    ''' <summary>
    ''' Does the same mapping as LoadJewel73, but for the Jewel_74 control and the
    ''' Storage.RandJSlot74 field. For example, a stored 14 falls into Case 14, sets
    ''' Jewel_74.BackgroundImage to My.Resources.Jewel_14, and leaves the field at 14.
    ''' </summary>
    Public Sub LoadJewel74()
        ' The control and the field are paired only by their shared suffix in this method.
        ' Renaming one without the other would draw this cell from another cell's number.
        Select Case Storage.RandJSlot74
            Case 1
                Jewel_74.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot74 = 1
            Case 2
                Jewel_74.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot74 = 2
            Case 3
                Jewel_74.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot74 = 3
            Case 4
                Jewel_74.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot74 = 4
            Case 5
                Jewel_74.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot74 = 5
            Case 6
                Jewel_74.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot74 = 6
            Case 7
                Jewel_74.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot74 = 7
            Case 8
                Jewel_74.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot74 = 8
            Case 9
                Jewel_74.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot74 = 9
            Case 10
                Jewel_74.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot74 = 10
            Case 11
                Jewel_74.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot74 = 11
            Case 12
                Jewel_74.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot74 = 12
            Case 13
                Jewel_74.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot74 = 13
            Case 14
                Jewel_74.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot74 = 14
            Case 15
                Jewel_74.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot74 = 15
            Case 16
                Jewel_74.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot74 = 16
            Case 17
                Jewel_74.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot74 = 17
            Case 18
                Jewel_74.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot74 = 18
            Case 19
                Jewel_74.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot74 = 19
            ' This is the last branch for this cell. A stored 25, for instance, matches none of
            ' the cases above, and Jewel_74 keeps its earlier background.
            Case 20
                Jewel_74.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot74 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub

    ''' <summary>
    ''' Updates the Jewel_75 cell from Storage.RandJSlot75. Tracing a stored 3 through it, Case 3 is
    ''' the only match, so Jewel_75 shows My.Resources.Jewel_3 and the field is written back as 3.
    ''' </summary>
    Public Sub LoadJewel75()
        ' Because a Select Case runs at most one branch, exactly one image is assigned for any
        ' value from 1 to 20, and none is assigned for any other value.
        Select Case Storage.RandJSlot75
            Case 1
                Jewel_75.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot75 = 1
            Case 2
                Jewel_75.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot75 = 2
            Case 3
                Jewel_75.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot75 = 3
            Case 4
                Jewel_75.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot75 = 4
            Case 5
                Jewel_75.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot75 = 5
            Case 6
                Jewel_75.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot75 = 6
            Case 7
                Jewel_75.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot75 = 7
            Case 8
                Jewel_75.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot75 = 8
            Case 9
                Jewel_75.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot75 = 9
            Case 10
                Jewel_75.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot75 = 10
            Case 11
                Jewel_75.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot75 = 11
            Case 12
                Jewel_75.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot75 = 12
            Case 13
                Jewel_75.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot75 = 13
            Case 14
                Jewel_75.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot75 = 14
            Case 15
                Jewel_75.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot75 = 15
            Case 16
                Jewel_75.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot75 = 16
            Case 17
                Jewel_75.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot75 = 17
            Case 18
                Jewel_75.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot75 = 18
            Case 19
                Jewel_75.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot75 = 19
            ' With 20 stored, the match lands here, so Jewel_75 shows My.Resources.Jewel_20, the
            ' last image any branch can choose.
            Case 20
                Jewel_75.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot75 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub

    ''' <summary>
    ''' Updates the Jewel_76 cell from Storage.RandJSlot76 with the same twenty branches. A stored
    ''' 20 takes the final case and shows My.Resources.Jewel_20. A stored 0 takes none, leaving the
    ''' old picture in place.
    ''' </summary>
    Public Sub LoadJewel76()
        ' The number must already be in Storage.RandJSlot76 before this call, because the method
        ' only reads it and never produces a fresh one.
        Select Case Storage.RandJSlot76
            Case 1
                Jewel_76.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot76 = 1
            Case 2
                Jewel_76.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot76 = 2
            Case 3
                Jewel_76.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot76 = 3
            Case 4
                Jewel_76.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot76 = 4
            Case 5
                Jewel_76.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot76 = 5
            Case 6
                Jewel_76.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot76 = 6
            Case 7
                Jewel_76.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot76 = 7
            Case 8
                Jewel_76.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot76 = 8
            Case 9
                Jewel_76.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot76 = 9
            Case 10
                Jewel_76.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot76 = 10
            Case 11
                Jewel_76.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot76 = 11
            Case 12
                Jewel_76.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot76 = 12
            Case 13
                Jewel_76.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot76 = 13
            Case 14
                Jewel_76.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot76 = 14
            Case 15
                ' A stored 15 matches here, so Jewel_76 shows My.Resources.Jewel_15 and the field
                ' stays at 15.
                Jewel_76.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot76 = 15
            Case 16
                Jewel_76.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot76 = 16
            Case 17
                Jewel_76.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot76 = 17
            Case 18
                Jewel_76.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot76 = 18
            Case 19
                Jewel_76.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot76 = 19
            Case 20
                Jewel_76.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot76 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub

    ''' <summary>
    ''' Updates the Jewel_77 cell from Storage.RandJSlot77. For example, a stored 9 runs only Case
    ''' 9, which sets My.Resources.Jewel_9 as the background and writes 9 back to the field.
    ''' </summary>
    Public Sub LoadJewel77()
        ' This method changes only Jewel_77 and Storage.RandJSlot77. Running it before or after
        ' its neighbours therefore gives the same final board.
        Select Case Storage.RandJSlot77
            Case 1
                Jewel_77.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot77 = 1
            Case 2
                Jewel_77.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot77 = 2
            Case 3
                Jewel_77.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot77 = 3
            Case 4
                Jewel_77.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot77 = 4
            Case 5
                Jewel_77.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot77 = 5
            Case 6
                Jewel_77.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot77 = 6
            Case 7
                Jewel_77.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot77 = 7
            Case 8
                Jewel_77.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot77 = 8
            Case 9
                Jewel_77.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot77 = 9
            Case 10
                Jewel_77.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot77 = 10
            Case 11
                Jewel_77.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot77 = 11
            Case 12
                Jewel_77.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot77 = 12
            Case 13
                Jewel_77.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot77 = 13
            Case 14
                Jewel_77.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot77 = 14
            Case 15
                Jewel_77.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot77 = 15
            Case 16
                ' A stored 16 lands here. Jewel_77 takes My.Resources.Jewel_16, and the field
                ' still reads 16 afterwards.
                Jewel_77.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot77 = 16
            Case 17
                Jewel_77.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot77 = 17
            Case 18
                Jewel_77.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot77 = 18
            Case 19
                Jewel_77.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot77 = 19
            Case 20
                Jewel_77.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot77 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub

    ''' <summary>
    ''' Updates the Jewel_78 cell from Storage.RandJSlot78. A stored 11 selects Case 11 and shows
    ''' My.Resources.Jewel_11. A stored 30 falls outside the cases, so this call leaves both the
    ''' control and the field exactly as they were.
    ''' </summary>
    Public Sub LoadJewel78()
        ' The Select compares the stored field against the literal case values 1 through 20,
        ' checked in that order, and stops at the first equal one. Since the values are distinct,
        ' the order does not change which branch runs.
        Select Case Storage.RandJSlot78
            Case 1
                Jewel_78.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot78 = 1
            Case 2
                Jewel_78.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot78 = 2
            Case 3
                Jewel_78.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot78 = 3
            Case 4
                Jewel_78.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot78 = 4
            Case 5
                Jewel_78.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot78 = 5
            Case 6
                Jewel_78.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot78 = 6
            Case 7
                Jewel_78.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot78 = 7
            Case 8
                Jewel_78.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot78 = 8
            Case 9
                Jewel_78.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot78 = 9
            Case 10
                Jewel_78.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot78 = 10
            Case 11
                Jewel_78.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot78 = 11
            Case 12
                Jewel_78.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot78 = 12
            Case 13
                Jewel_78.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot78 = 13
            Case 14
                Jewel_78.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot78 = 14
            Case 15
                Jewel_78.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot78 = 15
            Case 16
                ' A stored 16 matches here. Jewel_78 shows My.Resources.Jewel_16, and the field
                ' keeps its 16.
                Jewel_78.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot78 = 16
            Case 17
                Jewel_78.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot78 = 17
            Case 18
                Jewel_78.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot78 = 18
            Case 19
                Jewel_78.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot78 = 19
            Case 20
                Jewel_78.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot78 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub

    ''' <summary>
    ''' Updates the Jewel_79 cell from Storage.RandJSlot79, the last of the seven cells handled
    ''' here. For example, a stored 5 shows My.Resources.Jewel_5 on Jewel_79, and the field remains
    ''' 5.
    ''' </summary>
    Public Sub LoadJewel79()
        ' As in the six methods above, an unmatched value leaves the earlier image. A cell whose
        ' number was never set to 1 through 20 therefore keeps whatever background it had before.
        Select Case Storage.RandJSlot79
            Case 1
                Jewel_79.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot79 = 1
            Case 2
                Jewel_79.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot79 = 2
            Case 3
                Jewel_79.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot79 = 3
            Case 4
                Jewel_79.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot79 = 4
            Case 5
                Jewel_79.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot79 = 5
            Case 6
                Jewel_79.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot79 = 6
            Case 7
                Jewel_79.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot79 = 7
            Case 8
                Jewel_79.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot79 = 8
            Case 9
                Jewel_79.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot79 = 9
            Case 10
                Jewel_79.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot79 = 10
            Case 11
                Jewel_79.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot79 = 11
            Case 12
                Jewel_79.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot79 = 12
            Case 13
                Jewel_79.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot79 = 13
            Case 14
                Jewel_79.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot79 = 14
            Case 15
                Jewel_79.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot79 = 15
            Case 16
                Jewel_79.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot79 = 16
            Case 17
                Jewel_79.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot79 = 17
            Case 18
                Jewel_79.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot79 = 18
            Case 19
                Jewel_79.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot79 = 19
            ' This is the final branch of the final method: a stored 20 shows
            ' My.Resources.Jewel_20 on Jewel_79. Beyond this there is no fallback, so any other
            ' number ends the call with no change.
            Case 20
                Jewel_79.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot79 = 20
        End Select
        '--------------- Load Jewel ------------------------------
    End Sub
#End Region

End Class
