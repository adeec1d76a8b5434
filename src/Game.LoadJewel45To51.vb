' Shows a jewel picture on each of seven form controls, Jewel_45 through Jewel_51, chosen by a
' number held in the matching Storage.RandJSlot field for that control. Each LoadJewel method
' reads only its own slot field, maps a value from 1 to 20 onto the resource image with the same
' number, and sets that image as its control's background. The methods share nothing with each
' other except the Storage fields, so they can run in any order. A slot must already hold its
' number before its method is called, because the method only reads that number and never picks
' one. A value outside 1 to 20 leaves both the control and the slot as they were.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Displays the jewel for the Jewel_45 control. For example, if Storage.RandJSlot45 holds 7,
    ''' the Case 6 + 1 branch matches, Jewel_45 shows My.Resources.Jewel_7, and 7 is written back to
    ''' the slot. If the slot holds 0, 21 or any other number outside 1 to 20, no branch runs
    ''' because there is no Case Else, so Jewel_45 keeps whatever image it already had.
    ''' </summary>
    Public Sub LoadJewel45()
        ' Each Case label is a constant sum worked out at compile time, so the labels are simply
        ' the values 1 through 20 in ascending order. Select Case runs the first label equal to
        ' the slot value, so at most one branch runs per call.
        Select Case Storage.RandJSlot45
            ' Every label is written as k + 1 and pairs with resource Jewel_(k+1), so the image
            ' number always equals the slot value; here a slot of 1 shows Jewel_1.
            Case 0 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_1
                ' Writes back the number just matched, so the slot still reads 1 afterwards. The
                ' image on screen and the stored number therefore agree, and any later reader of
                ' the slot sees the jewel number that is shown.
                Storage.RandJSlot45 = 1
            Case 1 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot45 = 2
            Case 2 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot45 = 3
            Case 3 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot45 = 4
            Case 4 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot45 = 5
            Case 5 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot45 = 6
            Case 6 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot45 = 7
            Case 7 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot45 = 8
            Case 8 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot45 = 9
            Case 9 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot45 = 10
            Case 10 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot45 = 11
            Case 11 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot45 = 12
            Case 12 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot45 = 13
            Case 13 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot45 = 14
            Case 14 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot45 = 15
            Case 15 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot45 = 16
            Case 16 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot45 = 17
            Case 17 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot45 = 18
            Case 18 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot45 = 19
            ' The last label, 19 + 1, is the top of the accepted range. Adding a 21st jewel needs
            ' another Case here and in each of the six methods below; otherwise a slot of 21 would
            ' change nothing on that control.
            Case 19 + 1
                Jewel_45.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot45 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping as LoadJewel45, applied to Storage.RandJSlot46 and the Jewel_46 control.
    ''' Example: a slot value of 12 matches Case 11 + 1 and shows My.Resources.Jewel_12. It touches
    ''' no other slot or control, so calling it leaves the neighbouring jewels as they are.
    ''' </summary>
    Public Sub LoadJewel46()
        ' The slot is read once, when the Select starts. The assignment inside the chosen branch
        ' therefore cannot cause a second branch to match.
        Select Case Storage.RandJSlot46
            Case 0 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot46 = 1
            Case 1 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot46 = 2
            Case 2 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot46 = 3
            Case 3 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot46 = 4
            Case 4 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot46 = 5
            Case 5 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot46 = 6
            Case 6 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot46 = 7
            Case 7 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot46 = 8
            Case 8 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot46 = 9
            Case 9 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot46 = 10
            Case 10 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot46 = 11
            Case 11 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot46 = 12
            Case 12 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot46 = 13
            Case 13 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot46 = 14
            Case 14 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot46 = 15
            Case 15 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot46 = 16
            Case 16 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot46 = 17
            Case 17 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot46 = 18
            Case 18 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot46 = 19
            ' Value 20 is handled here; any larger value falls through every label and leaves
            ' Jewel_46 unchanged.
            Case 19 + 1
                Jewel_46.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot46 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Shows the jewel numbered by Storage.RandJSlot47 on the Jewel_47 control. Trace: a slot of 3
    ''' matches Case 2 + 1, Jewel_47 gets My.Resources.Jewel_3, and the slot stays 3. Zero, negative
    ''' and out-of-range values select nothing.
    ''' </summary>
    Public Sub LoadJewel47()
        Select Case Storage.RandJSlot47
            ' The image is assigned before the slot in every branch. If reading the resource
            ' throws, the slot assignment in that branch is never reached.
            Case 0 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot47 = 1
            Case 1 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot47 = 2
            Case 2 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot47 = 3
            Case 3 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot47 = 4
            Case 4 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot47 = 5
            Case 5 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot47 = 6
            Case 6 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot47 = 7
            Case 7 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot47 = 8
            Case 8 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot47 = 9
            Case 9 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot47 = 10
            Case 10 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot47 = 11
            Case 11 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot47 = 12
            Case 12 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot47 = 13
            Case 13 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot47 = 14
            Case 14 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot47 = 15
            Case 15 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot47 = 16
            Case 16 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot47 = 17
            Case 17 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot47 = 18
            Case 18 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot47 = 19
            ' Highest accepted value for this control; 20 shows Jewel_20.
            Case 19 + 1
                Jewel_47.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot47 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Loads the Jewel_48 control from Storage.RandJSlot48. Tracing the ends of the range: 1
    ''' matches Case 0 + 1 and shows Jewel_1, and 20 matches Case 19 + 1 and shows Jewel_20. Keep
    ''' these twenty cases in the same order and numbering as the other methods so that every
    ''' control maps a given slot number to the same picture.
    ''' </summary>
    Public Sub LoadJewel48()
        ' Only Storage.RandJSlot48 decides the outcome; the other slot fields play no part here.
        Select Case Storage.RandJSlot48
            Case 0 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot48 = 1
            Case 1 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot48 = 2
            Case 2 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot48 = 3
            Case 3 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot48 = 4
            Case 4 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot48 = 5
            Case 5 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot48 = 6
            Case 6 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot48 = 7
            Case 7 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot48 = 8
            Case 8 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot48 = 9
            Case 9 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot48 = 10
            Case 10 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot48 = 11
            Case 11 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot48 = 12
            Case 12 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot48 = 13
            Case 13 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot48 = 14
            Case 14 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot48 = 15
            Case 15 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot48 = 16
            Case 16 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot48 = 17
            Case 17 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot48 = 18
            Case 18 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot48 = 19
            Case 19 + 1
                Jewel_48.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot48 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Loads the Jewel_49 control from Storage.RandJSlot49 using the same 1-to-20 table. Calling it
    ''' twice with an unchanged slot sets the same image again and writes the same number back, so
    ''' repeated calls give the same result.
    ''' </summary>
    Public Sub LoadJewel49()
        ' A slot of 15, for example, matches Case 14 + 1 and shows Jewel_15.
        Select Case Storage.RandJSlot49
            Case 0 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot49 = 1
            Case 1 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot49 = 2
            Case 2 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot49 = 3
            Case 3 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot49 = 4
            Case 4 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot49 = 5
            Case 5 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot49 = 6
            Case 6 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot49 = 7
            Case 7 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot49 = 8
            Case 8 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot49 = 9
            Case 9 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot49 = 10
            Case 10 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot49 = 11
            Case 11 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot49 = 12
            Case 12 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot49 = 13
            Case 13 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot49 = 14
            Case 14 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot49 = 15
            Case 15 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot49 = 16
            Case 16 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot49 = 17
            Case 17 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot49 = 18
            Case 18 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot49 = 19
            Case 19 + 1
                Jewel_49.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot49 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Loads the Jewel_50 control from Storage.RandJSlot50. The caller controls which jewel appears
    ''' only through that slot, because this method has no parameters and does not choose a value
    ''' itself.
    ''' </summary>
    Public Sub LoadJewel50()
        ' No branch runs unless the slot equals one of the twenty labels exactly, so an unset or
        ' out-of-range slot leaves Jewel_50 showing its previous image.
        Select Case Storage.RandJSlot50
            Case 0 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot50 = 1
            ' Slot value 2 selects Jewel_2. The label arithmetic, 1 + 1, gives the same number as
            ' the resource suffix.
            Case 1 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot50 = 2
            Case 2 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot50 = 3
            Case 3 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot50 = 4
            Case 4 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot50 = 5
            Case 5 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot50 = 6
            Case 6 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot50 = 7
            Case 7 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot50 = 8
            Case 8 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot50 = 9
            Case 9 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot50 = 10
            Case 10 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot50 = 11
            Case 11 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot50 = 12
            Case 12 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot50 = 13
            Case 13 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot50 = 14
            Case 14 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot50 = 15
            Case 15 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot50 = 16
            Case 16 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot50 = 17
            Case 17 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot50 = 18
            Case 18 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot50 = 19
            Case 19 + 1
                Jewel_50.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot50 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Loads the Jewel_51 control from Storage.RandJSlot51 and is the last of the seven loaders
    ''' here. Example: a slot of 9 matches Case 8 + 1, so Jewel_51 shows My.Resources.Jewel_9 and
    ''' the slot remains 9.
    ''' </summary>
    Public Sub LoadJewel51()
        ' Like the other six methods, the branch is chosen from the slot alone, and only the
        ' Jewel_51 control is changed.
        Select Case Storage.RandJSlot51
            Case 0 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot51 = 1
            Case 1 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot51 = 2
            Case 2 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot51 = 3
            Case 3 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot51 = 4
            Case 4 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot51 = 5
            Case 5 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot51 = 6
            Case 6 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot51 = 7
            Case 7 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot51 = 8
            Case 8 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot51 = 9
            Case 9 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot51 = 10
            Case 10 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot51 = 11
            Case 11 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot51 = 12
            Case 12 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot51 = 13
            Case 13 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot51 = 14
            Case 14 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot51 = 15
            Case 15 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot51 = 16
            Case 16 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot51 = 17
            Case 17 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot51 = 18
            Case 18 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot51 = 19
            ' Final accepted value. A slot above 20 skips every branch, so neither Jewel_51 nor
            ' the slot changes.
            Case 19 + 1
                Jewel_51.BackgroundImage = My.Resources.Jewel_20
                ' Leaves the slot at 20, matching the Jewel_20 image just shown on Jewel_51.
                Storage.RandJSlot51 = 20
        End Select
    End Sub

End Class
