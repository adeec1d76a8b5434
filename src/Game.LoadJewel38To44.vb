Imports System.Timers
Imports System.Media

Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows in slot 38 the gem whose resource number equals Storage.RandJSlot38. The mapping is
    ''' one to one: a stored 7 shows My.Resources.Jewel_7 and a stored 20 shows
    ''' My.Resources.Jewel_20.
    ''' </summary>
    Sub LoadJewel38()
        ' Only the values 1 to 20 match a case. There is no Case Else, so any other value, such as
        ' 0 or 21, raises no error and leaves Jewel_38 showing whatever BackgroundImage it already
        ' had.
        Select Case Storage.RandJSlot38
            ' Select Case reads Storage.RandJSlot38 once and runs only the first Case equal to it.
            ' The twenty values are distinct, so their order never changes the outcome: a stored 4
            ' fails Cases 1 to 3 and stops at Case 4.
            Case 1
                ' The gem is set as BackgroundImage, so it is laid out by the box's
                ' BackgroundImageLayout and drawn beneath anything in the box's Image property.
                Jewel_38.BackgroundImage = My.Resources.Jewel_1
                ' This stores the same number that selected the branch, so Storage.RandJSlot38 is
                ' still 1 after the call and agrees with the picture just set. Select Case has
                ' already evaluated its expression, so the write cannot send control into another
                ' branch.
                Storage.RandJSlot38 = 1
            Case 2
                ' When the new image differs from the current one, the control raises
                ' BackgroundImageChanged and invalidates itself, so the gem appears at the next
                ' paint without a Refresh call from the caller.
                Jewel_38.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot38 = 2
            Case 3
                Jewel_38.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot38 = 3
            Case 4
                Jewel_38.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot38 = 4
            Case 5
                Jewel_38.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot38 = 5
            Case 6
                ' Each branch sets the picture before it writes the number. If reading the
                ' resource throws, the exception leaves the method before the write, and the
                ' stored value stays at the 6 it already held.
                Jewel_38.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot38 = 6
            Case 7
                Jewel_38.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot38 = 7
            Case 8
                Jewel_38.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot38 = 8
            Case 9
                ' Worked trace: a stored 9 fails Cases 1 to 8 and lands here. The box shows
                ' Jewel_9 and the stored value stays 9. A second call with 9 repeats the same
                ' assignment and changes nothing new.
                Jewel_38.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot38 = 9
            Case 10
                Jewel_38.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot38 = 10
            Case 11
                Jewel_38.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot38 = 11
            Case 12
                ' Jewel_38 is a control, so this assignment must run on the thread that created
                ' the form. A call from a worker thread, such as a System.Timers.Timer Elapsed
                ' handler with no SynchronizingObject, must be marshalled with Invoke first.
                Jewel_38.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot38 = 12
            Case 13
                Jewel_38.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot38 = 13
            Case 14
                Jewel_38.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot38 = 14
            Case 15
                ' Each branch changes exactly one box and one number, Jewel_38 and RandJSlot38.
                ' The boxes and numbers of slots 39 to 44 are not touched, so the seven loaders
                ' give the same result in any order.
                Jewel_38.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot38 = 15
            Case 16
                Jewel_38.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot38 = 16
            Case 17
                Jewel_38.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot38 = 17
            Case 18
                Jewel_38.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot38 = 18
            Case 19
                Jewel_38.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot38 = 19
            ' 20 is the top of the range. A new gem number needs a resource named to match and a
            ' new case in all seven loaders. Without that, a slot holding the new number keeps its
            ' old picture.
            Case 20
                ' To add a gem 21, copy this block and change the Case value, the resource suffix
                ' and the stored number together. A mismatch among the three would show one gem
                ' while storing the number of another.
                Jewel_38.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot38 = 20
        End Select
    End Sub


    ''' <summary>
    ''' Same mapping as LoadJewel38, for slot 39. A RandJSlot39 of 1 to 20 selects Jewel_1 to
    ''' Jewel_20, so a stored 12 shows My.Resources.Jewel_12. Any other value leaves Jewel_39 as it
    ''' was.
    ''' </summary>
    Sub LoadJewel39()
        ' The box Jewel_39 must already be created when a case matches, or setting its
        ' BackgroundImage throws. An unmatched value never touches the box.
        Select Case Storage.RandJSlot39
            ' A stored 16 fails Cases 1 to 15 and runs the Case 16 branch, which shows Jewel_16
            ' and leaves RandJSlot39 at 16. A stored 0 fails all twenty tests, and the method
            ' returns without any assignment.
            Case 1
                Jewel_39.BackgroundImage = My.Resources.Jewel_1
                ' Storing 1 again keeps RandJSlot39 equal to the value that chose this branch, so
                ' any code reading the number after the call gets the same gem the box now shows.
                Storage.RandJSlot39 = 1
            Case 2
                Jewel_39.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot39 = 2
            Case 3
                Jewel_39.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot39 = 3
            Case 4
                Jewel_39.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot39 = 4
            Case 5
                Jewel_39.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot39 = 5
            Case 6
                Jewel_39.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot39 = 6
            Case 7
                Jewel_39.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot39 = 7
            Case 8
                Jewel_39.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot39 = 8
            Case 9
                Jewel_39.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot39 = 9
            Case 10
                Jewel_39.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot39 = 10
            Case 11
                Jewel_39.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot39 = 11
            Case 12
                Jewel_39.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot39 = 12
            Case 13
                ' My.Resources.Jewel_13 is a strongly typed property. A renamed or removed
                ' resource therefore breaks the build at this line rather than failing when the
                ' branch runs.
                Jewel_39.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot39 = 13
            Case 14
                Jewel_39.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot39 = 14
            Case 15
                Jewel_39.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot39 = 15
            Case 16
                Jewel_39.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot39 = 16
            Case 17
                Jewel_39.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot39 = 17
            Case 18
                ' A stored 18 reaches this branch after seventeen failed tests. The box gets
                ' Jewel_18 and RandJSlot39 stays 18, so a second call in a row leaves both as they
                ' are.
                Jewel_39.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot39 = 18
            Case 19
                Jewel_39.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot39 = 19
            Case 20
                ' Slot 39's picture follows RandJSlot39 only at the moment of the call. If the
                ' number is changed later, the box keeps this gem until LoadJewel39 runs again.
                Jewel_39.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot39 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Draws slot 40 from Storage.RandJSlot40 with the same 1 to 20 rule. A stored 3 shows
    ''' My.Resources.Jewel_3. Out-of-range values change nothing.
    ''' </summary>
    Sub LoadJewel40()
        ' A stored 5 fails Cases 1 to 4 and runs Case 5. Jewel_40 shows Jewel_5 and RandJSlot40
        ' stays 5. A negative number matches no case and leaves both alone.
        Select Case Storage.RandJSlot40
            Case 1
                Jewel_40.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot40 = 1
            Case 2
                Jewel_40.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot40 = 2
            Case 3
                ' Only one branch runs per call, so at most one image is assigned to Jewel_40 and
                ' at most one number is written, whatever the stored value is.
                Jewel_40.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot40 = 3
            Case 4
                Jewel_40.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot40 = 4
            Case 5
                Jewel_40.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot40 = 5
            Case 6
                Jewel_40.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot40 = 6
            Case 7
                Jewel_40.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot40 = 7
            Case 8
                Jewel_40.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot40 = 8
            Case 9
                Jewel_40.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot40 = 9
            Case 10
                Jewel_40.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot40 = 10
            Case 11
                ' Worked trace: a stored 11 fails Cases 1 to 10 and runs this branch. The box gets
                ' Jewel_11 and the stored value remains 11.
                Jewel_40.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot40 = 11
            Case 12
                Jewel_40.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot40 = 12
            Case 13
                Jewel_40.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot40 = 13
            Case 14
                Jewel_40.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot40 = 14
            Case 15
                Jewel_40.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot40 = 15
            Case 16
                Jewel_40.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot40 = 16
            Case 17
                Jewel_40.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot40 = 17
            Case 18
                Jewel_40.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot40 = 18
            Case 19
                Jewel_40.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot40 = 19
            Case 20
                ' The method returns nothing. Its whole effect is the picture in Jewel_40 and the
                ' number in Storage.RandJSlot40, which callers must read directly to learn the
                ' result.
                Jewel_40.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot40 = 20
        End Select
    End Sub


    ''' <summary>
    ''' Draws slot 41 from Storage.RandJSlot41. The case number, the resource suffix and the stored
    ''' value are the same number in every branch, so a stored 15 shows My.Resources.Jewel_15.
    ''' </summary>
    Sub LoadJewel41()
        ' RandJSlot41 is read from Storage, so whatever code sets it before this call decides
        ' which gem appears. This loader only displays the number and does not choose it.
        Select Case Storage.RandJSlot41
            Case 1
                Jewel_41.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot41 = 1
            Case 2
                Jewel_41.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot41 = 2
            Case 3
                Jewel_41.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot41 = 3
            Case 4
                ' A stored 4 runs this branch after three failed tests. Jewel_41 shows Jewel_4 and
                ' RandJSlot41 keeps 4.
                Jewel_41.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot41 = 4
            Case 5
                Jewel_41.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot41 = 5
            Case 6
                Jewel_41.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot41 = 6
            Case 7
                Jewel_41.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot41 = 7
            Case 8
                Jewel_41.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot41 = 8
            Case 9
                ' The cases test equality only, with no ranges or Is clauses, so each gem number
                ' needs its own Case line here.
                Jewel_41.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot41 = 9
            Case 10
                Jewel_41.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot41 = 10
            Case 11
                Jewel_41.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot41 = 11
            Case 12
                Jewel_41.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot41 = 12
            Case 13
                Jewel_41.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot41 = 13
            Case 14
                Jewel_41.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot41 = 14
            Case 15
                Jewel_41.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot41 = 15
            Case 16
                Jewel_41.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot41 = 16
            Case 17
                Jewel_41.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot41 = 17
            Case 18
                Jewel_41.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot41 = 18
            Case 19
                Jewel_41.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot41 = 19
            Case 20
                ' Because the number stored here equals the one tested, calling LoadJewel41 twice
                ' in a row gives the same picture and the same stored 20 both times.
                Jewel_41.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot41 = 20
        End Select
    End Sub


    ''' <summary>
    ''' Draws slot 42 from Storage.RandJSlot42. A stored 1 shows My.Resources.Jewel_1. A value
    ''' outside 1 to 20 keeps the previous picture, so the slot may show a gem that no longer
    ''' matches its stored number.
    ''' </summary>
    Sub LoadJewel42()
        ' A stored 8 fails Cases 1 to 7 and runs Case 8, so Jewel_42 shows Jewel_8 and RandJSlot42
        ' stays 8.
        Select Case Storage.RandJSlot42
            Case 1
                Jewel_42.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot42 = 1
            Case 2
                Jewel_42.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot42 = 2
            Case 3
                Jewel_42.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot42 = 3
            Case 4
                Jewel_42.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot42 = 4
            ' The picture comes first and the number second. If the resource read fails, both the
            ' box and the stored 5 stay as they were before the call.
            Case 5
                Jewel_42.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot42 = 5
            Case 6
                Jewel_42.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot42 = 6
            Case 7
                Jewel_42.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot42 = 7
            Case 8
                Jewel_42.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot42 = 8
            Case 9
                Jewel_42.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot42 = 9
            Case 10
                Jewel_42.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot42 = 10
            Case 11
                Jewel_42.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot42 = 11
            Case 12
                Jewel_42.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot42 = 12
            Case 13
                Jewel_42.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot42 = 13
            Case 14
                ' Jewel_42 is a field of the Game form this method runs on, while the number comes
                ' from Storage. Only this form's box changes, but the value it reads is the one
                ' held in Storage.
                Jewel_42.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot42 = 14
            Case 15
                Jewel_42.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot42 = 15
            Case 16
                Jewel_42.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot42 = 16
            Case 17
                Jewel_42.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot42 = 17
            Case 18
                Jewel_42.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot42 = 18
            Case 19
                Jewel_42.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot42 = 19
            Case 20
                ' For a stored 20, all nineteen earlier tests fail before this branch runs. The
                ' result follows the same rule as any other number: Jewel_20 is shown and 20 is
                ' kept.
                Jewel_42.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot42 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Draws slot 43 from Storage.RandJSlot43. A stored 19 shows My.Resources.Jewel_19. As in the
    ''' other loaders, only 1 to 20 change the picture.
    ''' </summary>
    Sub LoadJewel43()
        ' A stored 2 runs Case 2, which shows Jewel_2 and leaves RandJSlot43 at 2.
        Select Case Storage.RandJSlot43
            Case 1
                Jewel_43.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot43 = 1
            Case 2
                Jewel_43.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot43 = 2
            Case 3
                Jewel_43.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot43 = 3
            Case 4
                Jewel_43.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot43 = 4
            Case 5
                Jewel_43.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot43 = 5
            Case 6
                ' As with slot 38, this assignment touches a control, so a call from a thread
                ' other than the form's must be marshalled with Invoke before it reaches here.
                Jewel_43.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot43 = 6
            Case 7
                Jewel_43.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot43 = 7
            Case 8
                Jewel_43.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot43 = 8
            Case 9
                Jewel_43.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot43 = 9
            Case 10
                Jewel_43.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot43 = 10
            Case 11
                Jewel_43.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot43 = 11
            Case 12
                Jewel_43.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot43 = 12
            Case 13
                ' A typo in a resource suffix such as Jewel_13 would fail to compile. A wrong but
                ' existing suffix compiles and shows the wrong gem, so the suffix must match the
                ' Case value by hand.
                Jewel_43.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot43 = 13
            Case 14
                Jewel_43.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot43 = 14
            Case 15
                Jewel_43.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot43 = 15
            Case 16
                Jewel_43.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot43 = 16
            Case 17
                Jewel_43.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot43 = 17
            Case 18
                Jewel_43.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot43 = 18
            Case 19
                Jewel_43.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot43 = 19
            Case 20
                ' Slot 43 keeps this gem until LoadJewel43 runs again. Changing RandJSlot43 alone
                ' does not repaint the box.
                Jewel_43.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot43 = 20
        End Select
    End Sub


    ''' <summary>
    ''' Draws slot 44 from Storage.RandJSlot44. A stored 10 shows My.Resources.Jewel_10. Any change
    ''' to the range or the resource names must be repeated in all seven loaders to keep the slots
    ''' consistent.
    ''' </summary>
    Sub LoadJewel44()
        ' A stored 14 fails Cases 1 to 13 and runs Case 14, giving Jewel_44 the Jewel_14 image and
        ' leaving RandJSlot44 at 14.
        Select Case Storage.RandJSlot44
            Case 1
                Jewel_44.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot44 = 1
            Case 2
                Jewel_44.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot44 = 2
            Case 3
                Jewel_44.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot44 = 3
            Case 4
                Jewel_44.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot44 = 4
            Case 5
                Jewel_44.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot44 = 5
            Case 6
                Jewel_44.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot44 = 6
            Case 7
                Jewel_44.BackgroundImage = My.Resources.Jewel_7
                ' Writing 7 back keeps the stored number and the shown gem in step. The number
                ' cannot change here, because only the value 7 reaches this branch.
                Storage.RandJSlot44 = 7
            Case 8
                Jewel_44.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot44 = 8
            Case 9
                Jewel_44.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot44 = 9
            Case 10
                Jewel_44.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot44 = 10
            Case 11
                Jewel_44.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot44 = 11
            Case 12
                Jewel_44.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot44 = 12
            Case 13
                Jewel_44.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot44 = 13
            Case 14
                Jewel_44.BackgroundImage = My.Resources.Jewel_14
                ' Only Jewel_44 and RandJSlot44 change here, so LoadJewel44 gives the same result
                ' whether it runs before or after the loaders for slots 38 to 43.
                Storage.RandJSlot44 = 14
            Case 15
                Jewel_44.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot44 = 15
            Case 16
                Jewel_44.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot44 = 16
            Case 17
                Jewel_44.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot44 = 17
            Case 18
                Jewel_44.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot44 = 18
            Case 19
                Jewel_44.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot44 = 19
            Case 20
                ' This last branch of the last loader follows the same two steps as every other. A
                ' new gem number must be added here too, or slot 44 alone will keep its old
                ' picture for that number.
                Jewel_44.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot44 = 20
        End Select
    End Sub

End Class
