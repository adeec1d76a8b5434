' Shows a jewel picture on each of seven form controls, Jewel_10 to Jewel_16, according to a
' number held in the matching Storage field, RandJSlot10 to RandJSlot16. Each LoadJewel method
' reads only its own field and sets only its own control, so the seven methods share no state with
' one another and may be called in any order. The one requirement is that the slot number is
' stored before the call. A number k from 1 to 20 picks the resource image Jewel_k, so a slot
' holding 7 shows Jewel_7. A number outside 1 to 20 matches no case, and the control keeps
' whatever image it already had.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

#Region "Game Code"


    ''' <summary>
    ''' Maps the value in Storage.RandJSlot10 to a background image for the control Jewel_10 through
    ''' a twenty-way Select Case, with one branch per resource image. Nothing is returned; the
    ''' visible result is the control's new BackgroundImage. The resource name is never computed
    ''' from the number, so a twenty-first jewel would need a Case 21 branch added here and in each
    ''' of the six methods below.
    ''' </summary>
    Public Sub LoadJewel10()
        ' The Select has no Case Else, so a slot value of 0, a negative number or anything above
        ' 20 runs no branch. In that case Jewel_10's image is left as it was and
        ' Storage.RandJSlot10 is not written.
        Select Case Storage.RandJSlot10
            Case 1
                Jewel_10.BackgroundImage = My.Resources.Jewel_1
                ' Writes back the number just matched, so after any matching branch
                ' Storage.RandJSlot10 holds the same value it held on entry. A caller reading the
                ' slot after the call therefore gets the number of the image now shown.
                Storage.RandJSlot10 = 1
            Case 2
                Jewel_10.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot10 = 2
            Case 3
                Jewel_10.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot10 = 3
            Case 4
                Jewel_10.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot10 = 4
            Case 5
                Jewel_10.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot10 = 5
            Case 6
                Jewel_10.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot10 = 6
            Case 7
                Jewel_10.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot10 = 7
            Case 8
                Jewel_10.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot10 = 8
            Case 9
                ' Case numbers and resource suffixes move in step: a stored 9 shows Jewel_9.
                ' Keeping that pairing intact is what lets the stored number identify the picture
                ' on screen.
                Jewel_10.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot10 = 9
            Case 10
                Jewel_10.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot10 = 10
            Case 11
                Jewel_10.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot10 = 11
            Case 12
                Jewel_10.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot10 = 12
            Case 13
                Jewel_10.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot10 = 13
            Case 14
                Jewel_10.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot10 = 14
            Case 15
                Jewel_10.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot10 = 15
            Case 16
                Jewel_10.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot10 = 16
            Case 17
                Jewel_10.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot10 = 17
            Case 18
                Jewel_10.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot10 = 18
            Case 19
                Jewel_10.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot10 = 19
            Case 20
                Jewel_10.BackgroundImage = My.Resources.Jewel_20
                ' Twenty is the highest slot value this method accepts; a stored 21 would fall
                ' through the Select with no effect.
                Storage.RandJSlot10 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Does for Jewel_11 and Storage.RandJSlot11 what LoadJewel10 does for slot 10. A number k from
    ''' 1 to 20 becomes resource Jewel_k as the control's BackgroundImage, so a stored 4 shows
    ''' Jewel_4.
    ''' </summary>
    Public Sub LoadJewel11()
        ' Only RandJSlot11 is read here. A value outside 1 to 20 leaves Jewel_11 with its previous
        ' image and raises no error.
        Select Case Storage.RandJSlot11
            Case 1
                Jewel_11.BackgroundImage = My.Resources.Jewel_1
                ' The branch stores the matched number back into RandJSlot11, so the call leaves
                ' the field's value unchanged.
                Storage.RandJSlot11 = 1
            Case 2
                Jewel_11.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot11 = 2
            Case 3
                Jewel_11.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot11 = 3
            Case 4
                Jewel_11.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot11 = 4
            Case 5
                Jewel_11.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot11 = 5
            Case 6
                Jewel_11.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot11 = 6
            Case 7
                Jewel_11.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot11 = 7
            Case 8
                Jewel_11.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot11 = 8
            Case 9
                Jewel_11.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot11 = 9
            Case 10
                Jewel_11.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot11 = 10
            Case 11
                Jewel_11.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot11 = 11
            Case 12
                Jewel_11.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot11 = 12
            Case 13
                Jewel_11.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot11 = 13
            Case 14
                Jewel_11.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot11 = 14
            Case 15
                Jewel_11.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot11 = 15
            Case 16
                Jewel_11.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot11 = 16
            Case 17
                Jewel_11.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot11 = 17
            Case 18
                Jewel_11.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot11 = 18
            Case 19
                Jewel_11.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot11 = 19
            Case 20
                Jewel_11.BackgroundImage = My.Resources.Jewel_20
                ' The top branch of the accepted range; every value from 1 to 20 has exactly one
                ' branch in this method.
                Storage.RandJSlot11 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Loads Jewel_12 from Storage.RandJSlot12 using the same twenty-branch mapping. For example, a
    ''' stored 12 selects My.Resources.Jewel_12, while a stored 3 selects Jewel_3.
    ''' </summary>
    Public Sub LoadJewel12()
        ' Because no branch reports failure, a bad slot number is silent here. A caller that needs
        ' a picture shown must place a value from 1 to 20 in RandJSlot12 first.
        Select Case Storage.RandJSlot12
            Case 1
                Jewel_12.BackgroundImage = My.Resources.Jewel_1
                ' As in the other loaders, the branch rewrites the slot with the value it just
                ' matched.
                Storage.RandJSlot12 = 1
            Case 2
                Jewel_12.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot12 = 2
            Case 3
                Jewel_12.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot12 = 3
            Case 4
                Jewel_12.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot12 = 4
            Case 5
                Jewel_12.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot12 = 5
            Case 6
                Jewel_12.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot12 = 6
            Case 7
                Jewel_12.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot12 = 7
            Case 8
                Jewel_12.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot12 = 8
            Case 9
                Jewel_12.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot12 = 9
            Case 10
                Jewel_12.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot12 = 10
            Case 11
                Jewel_12.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot12 = 11
            Case 12
                Jewel_12.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot12 = 12
            Case 13
                Jewel_12.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot12 = 13
            Case 14
                Jewel_12.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot12 = 14
            Case 15
                Jewel_12.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot12 = 15
            Case 16
                Jewel_12.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot12 = 16
            Case 17
                Jewel_12.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot12 = 17
            Case 18
                Jewel_12.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot12 = 18
            Case 19
                Jewel_12.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot12 = 19
            Case 20
                Jewel_12.BackgroundImage = My.Resources.Jewel_20
                ' The final case of this method; after it runs, RandJSlot12 is still 20 and
                ' Jewel_12 shows Jewel_20.
                Storage.RandJSlot12 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Applies the slot-to-image mapping to the thirteenth control, reading Storage.RandJSlot13 and
    ''' setting Jewel_13.BackgroundImage. This touches neither other slots nor other controls, so it
    ''' can be called alone when only this jewel changes.
    ''' </summary>
    Public Sub LoadJewel13()
        ' Values are compared against the literal cases 1 to 20 in order. Any other value,
        ' including 0, takes no branch and leaves Jewel_13 unchanged.
        Select Case Storage.RandJSlot13
            Case 1
                Jewel_13.BackgroundImage = My.Resources.Jewel_1
                ' Writing the matched number back keeps RandJSlot13 equal to its entry value, so
                ' the field and the shown image agree after the call.
                Storage.RandJSlot13 = 1
            Case 2
                Jewel_13.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot13 = 2
            Case 3
                Jewel_13.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot13 = 3
            Case 4
                Jewel_13.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot13 = 4
            Case 5
                Jewel_13.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot13 = 5
            Case 6
                Jewel_13.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot13 = 6
            Case 7
                Jewel_13.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot13 = 7
            Case 8
                Jewel_13.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot13 = 8
            Case 9
                Jewel_13.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot13 = 9
            Case 10
                Jewel_13.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot13 = 10
            Case 11
                Jewel_13.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot13 = 11
            Case 12
                Jewel_13.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot13 = 12
            Case 13
                Jewel_13.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot13 = 13
            Case 14
                Jewel_13.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot13 = 14
            Case 15
                Jewel_13.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot13 = 15
            Case 16
                Jewel_13.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot13 = 16
            Case 17
                Jewel_13.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot13 = 17
            Case 18
                Jewel_13.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot13 = 18
            Case 19
                Jewel_13.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot13 = 19
            Case 20
                Jewel_13.BackgroundImage = My.Resources.Jewel_20
                ' The last accepted value for slot 13; the resource set used by every loader here
                ' ends at Jewel_20.
                Storage.RandJSlot13 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Gives Jewel_14 the resource image numbered by Storage.RandJSlot14. For example, a slot value
    ''' of 14 shows Jewel_14 and a slot value of 1 shows Jewel_1.
    ''' </summary>
    Public Sub LoadJewel14()
        ' Reads the slot once; the chosen branch both sets the image and stores the same number
        ' again. A value from 1 to 20 must already be in RandJSlot14 for anything to change.
        Select Case Storage.RandJSlot14
            Case 1
                Jewel_14.BackgroundImage = My.Resources.Jewel_1
                ' The rewrite of RandJSlot14 keeps the value the Select just tested, so calling
                ' this method twice in a row shows the same picture both times.
                Storage.RandJSlot14 = 1
            Case 2
                Jewel_14.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot14 = 2
            Case 3
                Jewel_14.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot14 = 3
            Case 4
                Jewel_14.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot14 = 4
            Case 5
                Jewel_14.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot14 = 5
            Case 6
                Jewel_14.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot14 = 6
            Case 7
                Jewel_14.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot14 = 7
            Case 8
                Jewel_14.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot14 = 8
            Case 9
                Jewel_14.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot14 = 9
            Case 10
                Jewel_14.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot14 = 10
            Case 11
                Jewel_14.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot14 = 11
            Case 12
                Jewel_14.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot14 = 12
            Case 13
                Jewel_14.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot14 = 13
            Case 14
                Jewel_14.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot14 = 14
            Case 15
                Jewel_14.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot14 = 15
            Case 16
                Jewel_14.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot14 = 16
            Case 17
                Jewel_14.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot14 = 17
            Case 18
                Jewel_14.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot14 = 18
            Case 19
                Jewel_14.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot14 = 19
            Case 20
                Jewel_14.BackgroundImage = My.Resources.Jewel_20
                ' A stored 20 is handled here. Values above it fall through, and Jewel_14 keeps
                ' its current image.
                Storage.RandJSlot14 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Sets Jewel_15.BackgroundImage from the number held in Storage.RandJSlot15, using the same
    ''' fixed one-to-one table of twenty images as the other loaders.
    ''' </summary>
    Public Sub LoadJewel15()
        ' With no Case Else, the method's effect depends wholly on RandJSlot15 holding a value
        ' from 1 to 20. Otherwise the call does nothing at all.
        Select Case Storage.RandJSlot15
            Case 1
                Jewel_15.BackgroundImage = My.Resources.Jewel_1
                ' Writing back the tested value keeps RandJSlot15 and the displayed image
                ' consistent after the call.
                Storage.RandJSlot15 = 1
            Case 2
                Jewel_15.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot15 = 2
            Case 3
                Jewel_15.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot15 = 3
            Case 4
                Jewel_15.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot15 = 4
            Case 5
                Jewel_15.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot15 = 5
            Case 6
                Jewel_15.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot15 = 6
            Case 7
                Jewel_15.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot15 = 7
            Case 8
                Jewel_15.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot15 = 8
            Case 9
                Jewel_15.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot15 = 9
            Case 10
                Jewel_15.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot15 = 10
            Case 11
                Jewel_15.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot15 = 11
            Case 12
                Jewel_15.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot15 = 12
            Case 13
                Jewel_15.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot15 = 13
            Case 14
                Jewel_15.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot15 = 14
            Case 15
                Jewel_15.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot15 = 15
            Case 16
                Jewel_15.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot15 = 16
            Case 17
                Jewel_15.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot15 = 17
            Case 18
                Jewel_15.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot15 = 18
            Case 19
                Jewel_15.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot15 = 19
            Case 20
                Jewel_15.BackgroundImage = My.Resources.Jewel_20
                ' The upper end of the range; slot 15 accepts the same twenty values as every
                ' other slot in this group.
                Storage.RandJSlot15 = 20
        End Select
    End Sub
    ''' <summary>
    ''' The last of the seven loaders: Jewel_16 receives the image whose number is held in
    ''' Storage.RandJSlot16. The same 1-to-20 mapping applies.
    ''' </summary>
    Public Sub LoadJewel16()
        ' Only RandJSlot16 is consulted. Any value outside the twenty cases leaves both the
        ' control and the field as they were.
        Select Case Storage.RandJSlot16
            Case 1
                Jewel_16.BackgroundImage = My.Resources.Jewel_1
                ' The matched number is written back, so RandJSlot16 ends the call with the value
                ' it started with.
                Storage.RandJSlot16 = 1
            Case 2
                Jewel_16.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot16 = 2
            Case 3
                Jewel_16.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot16 = 3
            Case 4
                Jewel_16.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot16 = 4
            Case 5
                Jewel_16.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot16 = 5
            Case 6
                Jewel_16.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot16 = 6
            Case 7
                Jewel_16.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot16 = 7
            Case 8
                Jewel_16.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot16 = 8
            Case 9
                Jewel_16.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot16 = 9
            Case 10
                Jewel_16.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot16 = 10
            Case 11
                Jewel_16.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot16 = 11
            Case 12
                Jewel_16.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot16 = 12
            Case 13
                Jewel_16.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot16 = 13
            Case 14
                Jewel_16.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot16 = 14
            Case 15
                Jewel_16.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot16 = 15
            Case 16
                Jewel_16.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot16 = 16
            Case 17
                Jewel_16.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot16 = 17
            Case 18
                Jewel_16.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot16 = 18
            Case 19
                Jewel_16.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot16 = 19
            Case 20
                Jewel_16.BackgroundImage = My.Resources.Jewel_20
                ' After this final branch, RandJSlot16 is still 20 and Jewel_16 shows Jewel_20,
                ' which is the highest image number available to these loaders.
                Storage.RandJSlot16 = 20
        End Select
    End Sub

#End Region

End Class
