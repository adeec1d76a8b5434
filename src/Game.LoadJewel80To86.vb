Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows on Jewel_80 the jewel image whose number is stored in RandJSlot80. The stored number
    ''' and the resource name match one to one, so a stored 14 puts My.Resources.Jewel_14 on the
    ''' slot. The picture does not follow the stored value by itself, so call this again after
    ''' RandJSlot80 changes.
    ''' </summary>
    Public Sub LoadJewel80()
        ' Only the numbers 1 to 20 have a case. Anything else, such as 0, a negative number or 21,
        ' matches nothing. The slot then keeps whatever picture it already had, possibly none, and
        ' the stored number stays as it was, with no error raised. Adding a twenty-first jewel
        ' needs a new case in all seven methods, or that number will show nothing.
        Select Case (Me.Storage.RandJSlot80)
            ' Each case sets the picture first and then stores the same number. After the call the
            ' slot shows Jewel_n and the slot property still holds n.
            Case 1
                ' Select Case reads RandJSlot80 once and then tests the cases from the top. The
                ' first case that is equal runs, and the rest are skipped, with no fall-through
                ' into the next case. For a stored 1, this branch puts My.Resources.Jewel_1 on
                ' Jewel_80 and ends the method.
                Jewel_80.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot80 = 1
            Case 2
                ' My.Resources exposes each image as a compiled property. A case that names a
                ' resource missing from the project fails when the project is built, not when the
                ' game runs. Adding a jewel therefore needs the image resource as well as the new
                ' case.
                Jewel_80.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot80 = 2
            Case 3
                Jewel_80.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot80 = 3
            Case 4
                Jewel_80.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot80 = 4
            Case 5
                Jewel_80.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot80 = 5
            Case 6
                Jewel_80.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot80 = 6
            Case 7
                Jewel_80.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot80 = 7
            Case 8
                Jewel_80.BackgroundImage = My.Resources.Jewel_8
                Me.Storage.RandJSlot80 = 8
            Case 9
                Jewel_80.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot80 = 9
            Case 10
                ' A stored 10 lands here and shows Jewel_10. The match is on the whole number's
                ' value, so 10 is never taken by the Case 1 branch above it, even though the
                ' resource names share a leading digit.
                Jewel_80.BackgroundImage = My.Resources.Jewel_10
                Me.Storage.RandJSlot80 = 10
            Case 11
                Jewel_80.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot80 = 11
            Case 12
                Jewel_80.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot80 = 12
            Case 13
                Jewel_80.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot80 = 13
            Case 14
                ' Assigning BackgroundImage replaces whatever image the control held before. After
                ' this branch, Jewel_80 shows only Jewel_14, never that image over an earlier
                ' jewel.
                Jewel_80.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot80 = 14
            Case 15
                Jewel_80.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot80 = 15
            Case 16
                Jewel_80.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot80 = 16
            Case 17
                Jewel_80.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot80 = 17
            Case 18
                Jewel_80.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot80 = 18
            Case 19
                Jewel_80.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot80 = 19
            Case 20
                ' Case 20 is the top of the handled range. A stored 21 passes every branch,
                ' including this one, and Jewel_80 keeps the image from its last successful call.
                Jewel_80.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot80 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel80, for Jewel_81 and RandJSlot81. A stored 3 shows
    ''' My.Resources.Jewel_3. A value outside 1 to 20 leaves both the picture and the number
    ''' unchanged.
    ''' </summary>
    Public Sub LoadJewel81()
        ' The case list must stay in step with the one in LoadJewel80. A number handled in one
        ' method but not the other would show on one slot and leave the other blank.
        Select Case (Me.Storage.RandJSlot81)
            Case 1
                ' This method reads and writes only RandJSlot81 and Jewel_81. The seven methods
                ' can therefore run in any order, and calling one never changes the picture or
                ' number of another slot.
                Jewel_81.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot81 = 1
            Case 2
                Jewel_81.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot81 = 2
            Case 3
                Jewel_81.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot81 = 3
            Case 4
                Jewel_81.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot81 = 4
            Case 5
                ' A stored 5 shows Jewel_5 here, just as it would on Jewel_80. Two slots that hold
                ' the same number show the same jewel image.
                Jewel_81.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot81 = 5
            Case 6
                Jewel_81.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot81 = 6
            Case 7
                Jewel_81.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot81 = 7
            Case 8
                Jewel_81.BackgroundImage = My.Resources.Jewel_8
                Me.Storage.RandJSlot81 = 8
            Case 9
                Jewel_81.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot81 = 9
            Case 10
                ' Each resource name carries the same number as its case, 10 here. Reordering or
                ' renumbering the images means editing this pairing in every one of the seven
                ' methods, or slots holding equal numbers would show different pictures.
                Jewel_81.BackgroundImage = My.Resources.Jewel_10
                Me.Storage.RandJSlot81 = 10
            Case 11
                Jewel_81.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot81 = 11
            Case 12
                Jewel_81.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot81 = 12
            Case 13
                Jewel_81.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot81 = 13
            Case 14
                Jewel_81.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot81 = 14
            Case 15
                Jewel_81.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot81 = 15
            Case 16
                ' Cases 16 to 20 follow the same pattern as the lower ones. Nothing here depends
                ' on neighbouring cases, so a single branch can be changed without affecting how
                ' other numbers display on Jewel_81.
                Jewel_81.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot81 = 16
            Case 17
                Jewel_81.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot81 = 17
            Case 18
                Jewel_81.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot81 = 18
            Case 19
                Jewel_81.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot81 = 19
            Case 20
                ' A stored 20 ends the search here. If RandJSlot81 changed to 20 since the last
                ' call, the old picture stays on screen until this method runs again.
                Jewel_81.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot81 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for Jewel_82 and RandJSlot82. A stored 20 shows My.Resources.Jewel_20, the
    ''' highest number with a picture.
    ''' </summary>
    Public Sub LoadJewel82()
        ' Any value below 1 or above 20 falls through without a match, so Jewel_82 keeps its
        ' earlier picture.
        Select Case (Me.Storage.RandJSlot82)
            Case 1
                ' The cases are whole-number literals. If the property's type allows fractions, a
                ' value such as 2.5 equals none of them and falls through like 0 or 21, leaving
                ' Jewel_82 unchanged.
                Jewel_82.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot82 = 1
            Case 2
                Jewel_82.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot82 = 2
            Case 3
                Jewel_82.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot82 = 3
            Case 4
                Jewel_82.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot82 = 4
            Case 5
                Jewel_82.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot82 = 5
            Case 6
                Jewel_82.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot82 = 6
            Case 7
                Jewel_82.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot82 = 7
            Case 8
                ' A stored 8 reaches this branch after seven failed comparisons. The cost grows
                ' with the number, but with at most twenty tests per call it stays small.
                Jewel_82.BackgroundImage = My.Resources.Jewel_8
                Me.Storage.RandJSlot82 = 8
            Case 9
                Jewel_82.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot82 = 9
            Case 10
                Jewel_82.BackgroundImage = My.Resources.Jewel_10
                Me.Storage.RandJSlot82 = 10
            Case 11
                Jewel_82.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot82 = 11
            Case 12
                Jewel_82.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot82 = 12
            Case 13
                Jewel_82.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot82 = 13
            Case 14
                Jewel_82.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot82 = 14
            Case 15
                Jewel_82.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot82 = 15
            Case 16
                ' Only Jewel_82 receives the image here. Jewel_81 and Jewel_83 keep their own
                ' pictures, even if their stored numbers are also 16.
                Jewel_82.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot82 = 16
            Case 17
                Jewel_82.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot82 = 17
            Case 18
                Jewel_82.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot82 = 18
            Case 19
                Jewel_82.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot82 = 19
            Case 20
                Jewel_82.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot82 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for Jewel_83 and RandJSlot83. A stored 7 shows My.Resources.Jewel_7.
    ''' Out-of-range numbers leave the slot as it was.
    ''' </summary>
    Public Sub LoadJewel83()
        ' RandJSlot83 is read a single time at this point. Assigning to it inside the matching
        ' case writes back the number just matched and does not send control to another case.
        Select Case (Me.Storage.RandJSlot83)
            Case 1
                Jewel_83.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot83 = 1
            Case 2
                Jewel_83.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot83 = 2
            Case 3
                Jewel_83.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot83 = 3
            Case 4
                Jewel_83.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot83 = 4
            Case 5
                Jewel_83.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot83 = 5
            Case 6
                Jewel_83.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot83 = 6
            Case 7
                ' A stored 7 runs this branch and puts My.Resources.Jewel_7 on Jewel_83. This is
                ' the example the summary refers to.
                Jewel_83.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot83 = 7
            Case 8
                Jewel_83.BackgroundImage = My.Resources.Jewel_8
                Me.Storage.RandJSlot83 = 8
            Case 9
                Jewel_83.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot83 = 9
            Case 10
                Jewel_83.BackgroundImage = My.Resources.Jewel_10
                Me.Storage.RandJSlot83 = 10
            Case 11
                Jewel_83.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot83 = 11
            Case 12
                Jewel_83.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot83 = 12
            Case 13
                Jewel_83.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot83 = 13
            Case 14
                ' As in every slot, the number decides only which image is fetched. This method
                ' does not compare it with the other six slots or check whether it differs from
                ' their values.
                Jewel_83.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot83 = 14
            Case 15
                Jewel_83.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot83 = 15
            Case 16
                Jewel_83.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot83 = 16
            Case 17
                Jewel_83.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot83 = 17
            Case 18
                Jewel_83.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot83 = 18
            Case 19
                Jewel_83.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot83 = 19
            Case 20
                ' With 20 stored, Jewel_83 shows Jewel_20. Any larger value, or any value below 1,
                ' matches no case in this list and leaves the slot as it was.
                Jewel_83.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot83 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for Jewel_84 and RandJSlot84. A stored 1 shows My.Resources.Jewel_1, the lowest
    ''' number with a picture.
    ''' </summary>
    Public Sub LoadJewel84()
        ' A value of 0 matches no case here, so a slot whose number was never set keeps an empty
        ' or stale picture.
        Select Case (Me.Storage.RandJSlot84)
            Case 1
                ' For a stored 1, this is the first comparison made, so the lowest number needs a
                ' single test before Jewel_84 receives Jewel_1.
                Jewel_84.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot84 = 1
            Case 2
                Jewel_84.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot84 = 2
            Case 3
                Jewel_84.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot84 = 3
            Case 4
                Jewel_84.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot84 = 4
            Case 5
                Jewel_84.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot84 = 5
            Case 6
                Jewel_84.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot84 = 6
            Case 7
                Jewel_84.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot84 = 7
            Case 8
                Jewel_84.BackgroundImage = My.Resources.Jewel_8
                Me.Storage.RandJSlot84 = 8
            Case 9
                Jewel_84.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot84 = 9
            Case 10
                Jewel_84.BackgroundImage = My.Resources.Jewel_10
                ' A stored 10 shows Jewel_10 on Jewel_84. The image name and the number always
                ' agree, so the slot can be read back either from the property or from which
                ' resource it shows.
                Me.Storage.RandJSlot84 = 10
            Case 11
                Jewel_84.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot84 = 11
            Case 12
                Jewel_84.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot84 = 12
            Case 13
                Jewel_84.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot84 = 13
            Case 14
                Jewel_84.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot84 = 14
            Case 15
                Jewel_84.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot84 = 15
            Case 16
                Jewel_84.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot84 = 16
            Case 17
                Jewel_84.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot84 = 17
            Case 18
                Jewel_84.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot84 = 18
            Case 19
                Jewel_84.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot84 = 19
            Case 20
                ' The highest handled number for Jewel_84. Anything above it, like 0 below the
                ' range, keeps the picture from the previous successful call.
                Jewel_84.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot84 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for Jewel_85 and RandJSlot85. A stored 11 shows My.Resources.Jewel_11. Numbers
    ''' outside 1 to 20 change nothing.
    ''' </summary>
    Public Sub LoadJewel85()
        Select Case (Me.Storage.RandJSlot85)
            ' The same mapping applies to Jewel_85. A stored 1 gives Jewel_1, and the number is
            ' written back to RandJSlot85 after the picture is set.
            Case 1
                Jewel_85.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot85 = 1
            Case 2
                Jewel_85.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot85 = 2
            Case 3
                Jewel_85.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot85 = 3
            Case 4
                Jewel_85.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot85 = 4
            Case 5
                Jewel_85.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot85 = 5
            Case 6
                Jewel_85.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot85 = 6
            Case 7
                Jewel_85.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot85 = 7
            Case 8
                Jewel_85.BackgroundImage = My.Resources.Jewel_8
                Me.Storage.RandJSlot85 = 8
            Case 9
                Jewel_85.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot85 = 9
            Case 10
                Jewel_85.BackgroundImage = My.Resources.Jewel_10
                Me.Storage.RandJSlot85 = 10
            ' A stored 11 runs this branch and shows Jewel_11 on Jewel_85. The eleventh comparison
            ' is the first to succeed.
            Case 11
                Jewel_85.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot85 = 11
            Case 12
                Jewel_85.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot85 = 12
            Case 13
                Jewel_85.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot85 = 13
            Case 14
                Jewel_85.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot85 = 14
            Case 15
                Jewel_85.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot85 = 15
            Case 16
                Jewel_85.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot85 = 16
            Case 17
                Jewel_85.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot85 = 17
            Case 18
                Jewel_85.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot85 = 18
            Case 19
                Jewel_85.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot85 = 19
            Case 20
                ' A stored 20 is the last case tested. A value that fails here leaves Jewel_85
                ' unchanged, and the method returns without raising an error.
                Jewel_85.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot85 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping for Jewel_86 and RandJSlot86, the last of the seven slots. A stored 16 shows
    ''' My.Resources.Jewel_16. Each method touches only its own slot, so all seven are called
    ''' separately to refresh the whole row.
    ''' </summary>
    Public Sub LoadJewel86()
        ' As in the other six methods, an unmatched value leaves both the picture and RandJSlot86
        ' as they were.
        Select Case (Me.Storage.RandJSlot86)
            Case 1
                ' This is the last of the seven slot methods. Refreshing the whole row from the
                ' seven stored numbers means calling each of LoadJewel80 to LoadJewel86 once, and
                ' their order does not matter.
                Jewel_86.BackgroundImage = My.Resources.Jewel_1
                Me.Storage.RandJSlot86 = 1
            Case 2
                Jewel_86.BackgroundImage = My.Resources.Jewel_2
                Me.Storage.RandJSlot86 = 2
            Case 3
                Jewel_86.BackgroundImage = My.Resources.Jewel_3
                Me.Storage.RandJSlot86 = 3
            Case 4
                Jewel_86.BackgroundImage = My.Resources.Jewel_4
                Me.Storage.RandJSlot86 = 4
            Case 5
                Jewel_86.BackgroundImage = My.Resources.Jewel_5
                Me.Storage.RandJSlot86 = 5
            Case 6
                Jewel_86.BackgroundImage = My.Resources.Jewel_6
                Me.Storage.RandJSlot86 = 6
            Case 7
                Jewel_86.BackgroundImage = My.Resources.Jewel_7
                Me.Storage.RandJSlot86 = 7
            Case 8
                Jewel_86.BackgroundImage = My.Resources.Jewel_8
                ' A stored 8 shows Jewel_8 on Jewel_86. Because every method uses the same twenty
                ' resources, the same number yields the same image in any of the seven slots.
                Me.Storage.RandJSlot86 = 8
            Case 9
                Jewel_86.BackgroundImage = My.Resources.Jewel_9
                Me.Storage.RandJSlot86 = 9
            Case 10
                Jewel_86.BackgroundImage = My.Resources.Jewel_10
                Me.Storage.RandJSlot86 = 10
            Case 11
                Jewel_86.BackgroundImage = My.Resources.Jewel_11
                Me.Storage.RandJSlot86 = 11
            Case 12
                Jewel_86.BackgroundImage = My.Resources.Jewel_12
                Me.Storage.RandJSlot86 = 12
            Case 13
                Jewel_86.BackgroundImage = My.Resources.Jewel_13
                Me.Storage.RandJSlot86 = 13
            Case 14
                Jewel_86.BackgroundImage = My.Resources.Jewel_14
                Me.Storage.RandJSlot86 = 14
            Case 15
                Jewel_86.BackgroundImage = My.Resources.Jewel_15
                Me.Storage.RandJSlot86 = 15
            Case 16
                ' A stored 16 runs this branch and puts Jewel_16 on Jewel_86. Changing RandJSlot86
                ' elsewhere to another number has no visible effect until this method is called
                ' again.
                Jewel_86.BackgroundImage = My.Resources.Jewel_16
                Me.Storage.RandJSlot86 = 16
            Case 17
                Jewel_86.BackgroundImage = My.Resources.Jewel_17
                Me.Storage.RandJSlot86 = 17
            Case 18
                Jewel_86.BackgroundImage = My.Resources.Jewel_18
                Me.Storage.RandJSlot86 = 18
            Case 19
                Jewel_86.BackgroundImage = My.Resources.Jewel_19
                Me.Storage.RandJSlot86 = 19
            Case 20
                ' The final case of the final method. A value of 20 shows Jewel_20, and the method
                ' then leaves the Select block with both the picture and RandJSlot86 matching.
                Jewel_86.BackgroundImage = My.Resources.Jewel_20
                Me.Storage.RandJSlot86 = 20
        End Select
    End Sub

End Class
