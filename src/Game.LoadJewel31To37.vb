' Seven public methods map the numbers held in Storage.RandJSlot31 through Storage.RandJSlot37 to
' jewel pictures on the Game form. Each method reads one slot, picks the resource Jewel_k whose
' suffix equals the slot's value (1 to 20), and sets it as the BackgroundImage of the control with
' the same number, Jewel_31 through Jewel_37. Slot N is read only by LoadJewelN, and control
' Jewel_N is written only by it, so the seven methods share no state and can be called in any
' order. Each slot must hold its number before its method runs. A value outside 1 to 20 matches no
' branch and leaves the control's picture unchanged.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Brings control Jewel_31 in line with Storage.RandJSlot31. It reads the slot once, chooses
    ''' the resource whose number equals it, and assigns that image. It takes no arguments and
    ''' returns nothing, so the caller must set RandJSlot31 first. Calling it again without changing
    ''' the slot shows the same image.
    ''' </summary>
    Public Sub LoadJewel31()
        ' Select Case evaluates Storage.RandJSlot31 once and runs at most one branch. There is no
        ' Case Else, so a value such as 0 or 21 leaves Jewel_31 showing its previous background
        ' and leaves Storage as it was.
        Select Case Storage.RandJSlot31
            ' Worked case: with RandJSlot31 = 1, only this branch runs. Jewel_31 then shows the
            ' Jewel_1 resource, and the slot still reads 1 afterward.
            Case 1
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_1
                ' Each branch writes back the number it just matched, so Storage.RandJSlot31 ends
                ' with the same value it started with. The only visible effect of the method is
                ' the image change.
                Storage.RandJSlot31 = 1
            Case 2
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot31 = 2
            Case 3
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot31 = 3
            Case 4
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot31 = 4
            Case 5
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot31 = 5
            Case 6
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot31 = 6
            Case 7
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot31 = 7
            Case 8
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot31 = 8
            Case 9
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot31 = 9
            Case 10
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot31 = 10
            Case 11
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot31 = 11
            Case 12
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot31 = 12
            Case 13
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot31 = 13
            Case 14
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot31 = 14
            Case 15
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot31 = 15
            Case 16
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot31 = 16
            Case 17
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot31 = 17
            Case 18
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot31 = 18
            Case 19
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot31 = 19
            ' Twenty is the highest value handled here. Showing a further jewel number would need
            ' a new branch in this method and in each sibling method, since none of them loops
            ' over the resources.
            Case 20
                Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot31 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Applies the same mapping as LoadJewel31, but to Storage.RandJSlot32 and control Jewel_32. It
    ''' touches no other slot or control, so calling it before or after the other LoadJewel methods
    ''' gives the same result.
    ''' </summary>
    Public Sub LoadJewel32()
        ' The branch is chosen by equality with the slot value. For RandJSlot32 = 12, only the
        ' Case 12 arm runs, and Jewel_32 gets the Jewel_12 resource.
        Select Case Storage.RandJSlot32
            Case 1
                ' Assigning BackgroundImage makes the control redraw with the new picture. In
                ' every arm, the case label and the Jewel_k suffix are the same number, and they
                ' must stay equal when an arm is edited.
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_1
                Storage.RandJSlot32 = 1
            Case 2
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot32 = 2
            Case 3
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot32 = 3
            Case 4
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot32 = 4
            Case 5
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot32 = 5
            Case 6
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot32 = 6
            Case 7
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot32 = 7
            Case 8
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot32 = 8
            Case 9
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot32 = 9
            Case 10
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot32 = 10
            Case 11
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot32 = 11
            Case 12
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot32 = 12
            Case 13
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot32 = 13
            Case 14
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot32 = 14
            Case 15
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot32 = 15
            Case 16
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot32 = 16
            Case 17
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot32 = 17
            Case 18
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot32 = 18
            Case 19
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot32 = 19
            ' This is the last arm. A slot value of 21 passes through the Select without a match
            ' and raises no error, so nothing reports that the picture was not updated.
            Case 20
                Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot32 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Shows the jewel chosen for slot 33: it reads Storage.RandJSlot33 and sets Jewel_33's
    ''' background to the resource with that number. Storage is read before anything is assigned, so
    ''' the value must be in place when this runs.
    ''' </summary>
    Public Sub LoadJewel33()
        ' For RandJSlot33 = 5, only the fifth arm runs: Jewel_33 gets Jewel_5, and the slot is
        ' assigned 5 again.
        Select Case Storage.RandJSlot33
            Case 1
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_1
                ' This write-back, like each one below it, stores the constant that was just
                ' matched rather than a new number. As a result, the method never changes which
                ' jewel slot 33 holds.
                Storage.RandJSlot33 = 1
            Case 2
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot33 = 2
            Case 3
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot33 = 3
            Case 4
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot33 = 4
            Case 5
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot33 = 5
            Case 6
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot33 = 6
            Case 7
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot33 = 7
            Case 8
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot33 = 8
            Case 9
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot33 = 9
            Case 10
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot33 = 10
            Case 11
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot33 = 11
            Case 12
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot33 = 12
            Case 13
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot33 = 13
            Case 14
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot33 = 14
            Case 15
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot33 = 15
            Case 16
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot33 = 16
            Case 17
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot33 = 17
            Case 18
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot33 = 18
            Case 19
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot33 = 19
            ' The top of the handled range is 20. Values above it, or below 1, fall out of the
            ' Select, and Jewel_33 keeps whatever picture it had.
            Case 20
                Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot33 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Refreshes control Jewel_34 from Storage.RandJSlot34 using the same twenty-way mapping as the
    ''' methods above. Its result depends only on that one slot, so repeated calls with an unchanged
    ''' slot assign the same resource each time.
    ''' </summary>
    Public Sub LoadJewel34()
        ' Any number that is not one of the twenty labels, including a slot value of 0, turns the
        ' whole Select into a no-op for Jewel_34.
        Select Case Storage.RandJSlot34
            Case 1
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_1
                Storage.RandJSlot34 = 1
            Case 2
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot34 = 2
            Case 3
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot34 = 3
            Case 4
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot34 = 4
            Case 5
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot34 = 5
            Case 6
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot34 = 6
            Case 7
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot34 = 7
            Case 8
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot34 = 8
            ' Worked case: RandJSlot34 = 9 skips arms 1 to 8, runs this arm, and sets Jewel_34 to
            ' the Jewel_9 picture. The slot stays 9.
            Case 9
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot34 = 9
            Case 10
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot34 = 10
            Case 11
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot34 = 11
            Case 12
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot34 = 12
            Case 13
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot34 = 13
            Case 14
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot34 = 14
            Case 15
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot34 = 15
            Case 16
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot34 = 16
            Case 17
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot34 = 17
            Case 18
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot34 = 18
            Case 19
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot34 = 19
            ' Final arm for slot 34. After this point the method has either changed Jewel_34's
            ' picture once or done nothing.
            Case 20
                Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot34 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Sets the picture of control Jewel_35 from the number in Storage.RandJSlot35. Whatever code
    ''' stores that number must do so before calling this method; otherwise the control keeps its
    ''' previous background.
    ''' </summary>
    Public Sub LoadJewel35()
        ' Only Storage.RandJSlot35 drives this Select. Jewel_35 is the only control it can change,
        ' and the other six slots are neither read nor written.
        Select Case Storage.RandJSlot35
            Case 1
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_1
                Storage.RandJSlot35 = 1
            Case 2
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot35 = 2
            Case 3
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot35 = 3
            Case 4
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot35 = 4
            Case 5
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot35 = 5
            Case 6
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot35 = 6
            Case 7
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot35 = 7
            Case 8
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot35 = 8
            Case 9
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot35 = 9
            ' Example: when RandJSlot35 holds 10, this arm assigns the Jewel_10 resource and
            ' rewrites 10 to the slot, so a later read of the slot still sees 10.
            Case 10
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot35 = 10
            Case 11
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot35 = 11
            Case 12
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot35 = 12
            Case 13
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot35 = 13
            Case 14
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot35 = 14
            Case 15
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot35 = 15
            Case 16
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot35 = 16
            Case 17
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot35 = 17
            Case 18
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot35 = 18
            Case 19
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot35 = 19
            ' With 20 as the last label, the method covers exactly the twenty resources Jewel_1 to
            ' Jewel_20 and nothing more.
            Case 20
                Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot35 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Updates control Jewel_36 so that it shows the resource numbered by Storage.RandJSlot36. Like
    ''' its siblings, it performs one read, at most one image assignment and one write-back of an
    ''' unchanged value.
    ''' </summary>
    Public Sub LoadJewel36()
        ' Select Case compares the slot against each label from 1 upward and stops at the first
        ' match. Because the labels are distinct, exactly one arm runs for any value from 1 to 20.
        Select Case Storage.RandJSlot36
            Case 1
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_1
                Storage.RandJSlot36 = 1
            Case 2
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot36 = 2
            Case 3
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot36 = 3
            Case 4
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot36 = 4
            Case 5
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot36 = 5
            Case 6
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot36 = 6
            Case 7
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot36 = 7
            Case 8
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot36 = 8
            Case 9
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot36 = 9
            Case 10
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot36 = 10
            Case 11
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot36 = 11
            Case 12
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot36 = 12
            ' Traced for RandJSlot36 = 13: Jewel_36.BackgroundImage becomes the Jewel_13 resource,
            ' and Storage.RandJSlot36 is set to 13, the value it already held.
            Case 13
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot36 = 13
            Case 14
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot36 = 14
            Case 15
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot36 = 15
            Case 16
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot36 = 16
            Case 17
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot36 = 17
            Case 18
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot36 = 18
            Case 19
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot36 = 19
            ' This is the last handled value for slot 36. An unhandled value leaves both the
            ' control and Storage.RandJSlot36 untouched.
            Case 20
                Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot36 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Sets the picture for control Jewel_37 from Storage.RandJSlot37. Its mapping is identical to
    ''' LoadJewel31 through LoadJewel36, so any change to the numbering must be made in all seven
    ''' methods to keep the controls consistent.
    ''' </summary>
    Public Sub LoadJewel37()
        ' There is no fallback branch. If RandJSlot37 holds anything other than 1 to 20, Jewel_37
        ' is not touched.
        Select Case Storage.RandJSlot37
            Case 1
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_1
                Storage.RandJSlot37 = 1
            Case 2
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_2
                Storage.RandJSlot37 = 2
            Case 3
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_3
                Storage.RandJSlot37 = 3
            Case 4
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_4
                Storage.RandJSlot37 = 4
            Case 5
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_5
                Storage.RandJSlot37 = 5
            Case 6
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_6
                Storage.RandJSlot37 = 6
            Case 7
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_7
                Storage.RandJSlot37 = 7
            Case 8
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_8
                Storage.RandJSlot37 = 8
            Case 9
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_9
                Storage.RandJSlot37 = 9
            Case 10
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_10
                Storage.RandJSlot37 = 10
            Case 11
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_11
                Storage.RandJSlot37 = 11
            Case 12
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_12
                Storage.RandJSlot37 = 12
            ' Worked case: with RandJSlot37 = 13, this arm runs, Jewel_37 shows Jewel_13, and the
            ' slot remains 13.
            Case 13
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_13
                Storage.RandJSlot37 = 13
            Case 14
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_14
                Storage.RandJSlot37 = 14
            Case 15
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_15
                Storage.RandJSlot37 = 15
            Case 16
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_16
                Storage.RandJSlot37 = 16
            Case 17
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_17
                Storage.RandJSlot37 = 17
            Case 18
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_18
                Storage.RandJSlot37 = 18
            Case 19
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_19
                Storage.RandJSlot37 = 19
            ' This is the last arm of the last method. For a value of 20, Jewel_37 shows the
            ' Jewel_20 resource, and the slot keeps 20.
            Case 20
                Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_20
                Storage.RandJSlot37 = 20
        End Select
    End Sub
End Class
