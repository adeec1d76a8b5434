' Shows one of twenty jewel pictures on each of the seven controls Jewel_52 through Jewel_58,
' picking the picture from the number held in the matching Storage slot. Each method reads one
' slot and runs a Select Case over the values 1 to 20. Each case assigns the resource with the
' same number as the control's background and then writes that number back to the slot. The
' methods share no state with each other beyond their own slots, so they can be called in any
' order. A slot must hold its number before its method is called for the picture to reflect it.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads Storage.RandJSlot52 and sets Jewel_52's background to the resource whose number
    ''' matches it. Only this control and this slot are touched, so it can be called alone to redraw
    ''' Jewel_52 after its number changes. For example, a stored 7 selects Jewel_7, paints it on
    ''' Jewel_52, and leaves the slot at 7.
    ''' </summary>
    Public Sub LoadJewel52()
        ' The match is on exact values 1 to 20, and there is no Case Else. A 0, a negative number
        ' or anything above 20 falls through every case, so Jewel_52 keeps its current image and
        ' the stored value stays as it was.
        Select Case Storage.RandJSlot52
            Case 1
                ' Case n is always paired with resource Jewel_n, so the number in the slot doubles
                ' as the picture index. Changing that pairing means changing the same case here
                ' and in the six sibling methods.
                Jewel_52.BackgroundImage = My.Resources.Jewel_1
                ' The value written back equals the value just matched, so after the call the slot
                ' holds the same number it held before. Every branch does this, and none stores a
                ' different number.
                Storage.RandJSlot52 = 1
            Case 2
                Jewel_52.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot52 = 2
            Case 3
                Jewel_52.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot52 = 3
            Case 4
                Jewel_52.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot52 = 4
            Case 5
                Jewel_52.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot52 = 5
            Case 6
                Jewel_52.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot52 = 6
            Case 7
                Jewel_52.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot52 = 7
            Case 8
                Jewel_52.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot52 = 8
            Case 9
                Jewel_52.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot52 = 9
            Case 10
                Jewel_52.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot52 = 10
            Case 11
                Jewel_52.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot52 = 11
            Case 12
                Jewel_52.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot52 = 12
            Case 13
                Jewel_52.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot52 = 13
            Case 14
                Jewel_52.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot52 = 14
            Case 15
                Jewel_52.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot52 = 15
            Case 16
                Jewel_52.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot52 = 16
            Case 17
                Jewel_52.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot52 = 17
            Case 18
                Jewel_52.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot52 = 18
            Case 19
                Jewel_52.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot52 = 19
            ' Case 20 is the highest value this method renders. A twenty-first picture would need
            ' both a new case here and a resource to assign.
            Case 20
                Jewel_52.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot52 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same mapping as LoadJewel52, but bound to Jewel_53 and Storage.RandJSlot53.
    ''' Keeping the suffix of the control and of the slot in step is what ties a stored number to
    ''' the right picture box.
    ''' </summary>
    Public Sub LoadJewel53()
        ' The value 1 is the lowest and 20 the highest that changes anything. A slot holding 0
        ' leaves Jewel_53 showing whatever it showed before.
        Select Case Storage.RandJSlot53
            Case 1
                Jewel_53.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot53 = 1
            Case 2
                Jewel_53.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot53 = 2
            Case 3
                Jewel_53.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot53 = 3
            Case 4
                Jewel_53.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot53 = 4
            Case 5
                Jewel_53.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot53 = 5
            Case 6
                Jewel_53.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot53 = 6
            Case 7
                Jewel_53.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot53 = 7
            Case 8
                Jewel_53.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot53 = 8
            Case 9
                Jewel_53.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot53 = 9
            Case 10
                Jewel_53.BackgroundImage = My.Resources.Jewel_10
                ' Worked example: with Storage.RandJSlot53 equal to 10, cases 1 through 9 fail,
                ' this branch runs, and Jewel_53 shows Jewel_10 while the slot keeps 10.
                Storage.RandJSlot53 = 10
            Case 11
                Jewel_53.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot53 = 11
            Case 12
                Jewel_53.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot53 = 12
            Case 13
                Jewel_53.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot53 = 13
            Case 14
                Jewel_53.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot53 = 14
            Case 15
                Jewel_53.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot53 = 15
            Case 16
                Jewel_53.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot53 = 16
            Case 17
                Jewel_53.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot53 = 17
            Case 18
                Jewel_53.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot53 = 18
            Case 19
                Jewel_53.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot53 = 19
            Case 20
                Jewel_53.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot53 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Handles slot 54 alone, reading Storage.RandJSlot54 and writing Jewel_54.BackgroundImage. It
    ''' takes no arguments and returns nothing, so its only input is Storage as it stands at the
    ''' moment of the call.
    ''' </summary>
    Public Sub LoadJewel54()
        ' Select Case compares the slot against the cases from top to bottom and runs only the
        ' first match. Because the twenty values are distinct, at most one branch runs per call.
        Select Case Storage.RandJSlot54
            Case 1
                Jewel_54.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot54 = 1
            Case 2
                Jewel_54.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot54 = 2
            Case 3
                Jewel_54.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot54 = 3
            Case 4
                Jewel_54.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot54 = 4
            Case 5
                Jewel_54.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot54 = 5
            Case 6
                Jewel_54.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot54 = 6
            Case 7
                Jewel_54.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot54 = 7
            Case 8
                Jewel_54.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot54 = 8
            Case 9
                Jewel_54.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot54 = 9
            Case 10
                Jewel_54.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot54 = 10
            Case 11
                Jewel_54.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot54 = 11
            Case 12
                Jewel_54.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot54 = 12
            Case 13
                Jewel_54.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot54 = 13
            Case 14
                Jewel_54.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot54 = 14
            Case 15
                Jewel_54.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot54 = 15
            Case 16
                Jewel_54.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot54 = 16
            Case 17
                Jewel_54.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot54 = 17
            Case 18
                Jewel_54.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot54 = 18
            Case 19
                Jewel_54.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot54 = 19
            Case 20
                Jewel_54.BackgroundImage = My.Resources.Jewel_20
                ' After this last branch, control leaves the Select and the method returns with no
                ' further work.
                Storage.RandJSlot54 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Handles slot 55 the same way as the methods above. Because it only reads and rewrites the
    ''' same number, calling it twice in a row paints the same picture both times and leaves Storage
    ''' as it found it.
    ''' </summary>
    Public Sub LoadJewel55()
        ' The cases cover the range 1 to 20 with no gaps, so any whole number in that range yields
        ' a picture. A value outside the range raises no exception here and sets no default image.
        Select Case Storage.RandJSlot55
            Case 1
                Jewel_55.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot55 = 1
            Case 2
                Jewel_55.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot55 = 2
            Case 3
                Jewel_55.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot55 = 3
            Case 4
                Jewel_55.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot55 = 4
            Case 5
                Jewel_55.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot55 = 5
            Case 6
                Jewel_55.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot55 = 6
            Case 7
                Jewel_55.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot55 = 7
            Case 8
                Jewel_55.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot55 = 8
            Case 9
                Jewel_55.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot55 = 9
            Case 10
                Jewel_55.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot55 = 10
            Case 11
                Jewel_55.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot55 = 11
            Case 12
                Jewel_55.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot55 = 12
            Case 13
                Jewel_55.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot55 = 13
            Case 14
                Jewel_55.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot55 = 14
            Case 15
                Jewel_55.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot55 = 15
            Case 16
                Jewel_55.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot55 = 16
            Case 17
                Jewel_55.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot55 = 17
            Case 18
                Jewel_55.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot55 = 18
            Case 19
                Jewel_55.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot55 = 19
            Case 20
                ' Jewel_20 is the last resource this method can reach. A slot value of 20 passes
                ' the nineteen earlier cases to land here.
                Jewel_55.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot55 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Updates Jewel_56 from Storage.RandJSlot56. Like its siblings, it sets only the background
    ''' image, so every other property of the control is left to the rest of the form.
    ''' </summary>
    Public Sub LoadJewel56()
        ' Example trace: a stored 3 fails Case 1 and Case 2, matches Case 3, paints Jewel_3 on
        ' Jewel_56 and stores 3. A stored 25 matches nothing, and the call ends with no change.
        Select Case Storage.RandJSlot56
            Case 1
                Jewel_56.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot56 = 1
            Case 2
                Jewel_56.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot56 = 2
            Case 3
                Jewel_56.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot56 = 3
            Case 4
                Jewel_56.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot56 = 4
            Case 5
                Jewel_56.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot56 = 5
            Case 6
                Jewel_56.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot56 = 6
            Case 7
                Jewel_56.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot56 = 7
            Case 8
                Jewel_56.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot56 = 8
            Case 9
                Jewel_56.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot56 = 9
            Case 10
                Jewel_56.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot56 = 10
            Case 11
                Jewel_56.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot56 = 11
            Case 12
                Jewel_56.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot56 = 12
            Case 13
                Jewel_56.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot56 = 13
            Case 14
                Jewel_56.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot56 = 14
            Case 15
                Jewel_56.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot56 = 15
            Case 16
                Jewel_56.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot56 = 16
            Case 17
                Jewel_56.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot56 = 17
            Case 18
                Jewel_56.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot56 = 18
            Case 19
                Jewel_56.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot56 = 19
            Case 20
                Jewel_56.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot56 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Handles slot 57. The whole effect of a call is one background-image assignment on Jewel_57,
    ''' plus a rewrite of Storage.RandJSlot57 with the number it already had.
    ''' </summary>
    Public Sub LoadJewel57()
        ' The picture is chosen only from the stored number, so two slots holding the same number
        ' show the same resource. For example, if slots 57 and 58 both hold 4, Jewel_57 and
        ' Jewel_58 both show Jewel_4.
        Select Case Storage.RandJSlot57
            Case 1
                Jewel_57.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot57 = 1
            Case 2
                Jewel_57.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot57 = 2
            Case 3
                Jewel_57.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot57 = 3
            Case 4
                Jewel_57.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot57 = 4
            Case 5
                Jewel_57.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot57 = 5
            Case 6
                Jewel_57.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot57 = 6
            Case 7
                Jewel_57.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot57 = 7
            Case 8
                Jewel_57.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot57 = 8
            Case 9
                Jewel_57.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot57 = 9
            Case 10
                Jewel_57.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot57 = 10
            Case 11
                Jewel_57.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot57 = 11
            Case 12
                Jewel_57.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot57 = 12
            Case 13
                Jewel_57.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot57 = 13
            Case 14
                Jewel_57.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot57 = 14
            Case 15
                Jewel_57.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot57 = 15
            Case 16
                Jewel_57.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot57 = 16
            Case 17
                Jewel_57.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot57 = 17
            Case 18
                Jewel_57.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot57 = 18
            Case 19
                Jewel_57.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot57 = 19
            Case 20
                Jewel_57.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot57 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Handles the last of the seven controls, Jewel_58, and Storage.RandJSlot58. Together with the
    ''' other six methods it covers Jewel_52 through Jewel_58, and each method owns exactly one
    ''' control and one slot.
    ''' </summary>
    Public Sub LoadJewel58()
        ' An out-of-range value here has the same effect as in every sibling: all branches are
        ' skipped, and Jewel_58 keeps whatever image it had, which may be one set by an earlier
        ' call.
        Select Case Storage.RandJSlot58
            Case 1
                Jewel_58.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot58 = 1
            Case 2
                Jewel_58.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot58 = 2
            Case 3
                Jewel_58.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot58 = 3
            Case 4
                Jewel_58.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot58 = 4
            Case 5
                Jewel_58.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot58 = 5
            Case 6
                Jewel_58.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot58 = 6
            Case 7
                Jewel_58.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot58 = 7
            Case 8
                Jewel_58.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot58 = 8
            Case 9
                Jewel_58.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot58 = 9
            Case 10
                Jewel_58.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot58 = 10
            Case 11
                Jewel_58.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot58 = 11
            Case 12
                Jewel_58.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot58 = 12
            Case 13
                Jewel_58.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot58 = 13
            Case 14
                Jewel_58.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot58 = 14
            Case 15
                Jewel_58.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot58 = 15
            Case 16
                Jewel_58.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot58 = 16
            Case 17
                Jewel_58.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot58 = 17
            Case 18
                Jewel_58.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot58 = 18
            Case 19
                Jewel_58.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot58 = 19
            Case 20
                ' With a stored 20, this final branch assigns Jewel_20 to Jewel_58, and the slot
                ' keeps 20.
                Jewel_58.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot58 = 20
        End Select
    End Sub

End Class
