Partial Public Class Game
    Inherits System.Windows.Forms.Form

#Region "Jewel"
    ''' <summary>
    ''' Sets the picture in Jewel_59 from the number stored in Storage.RandJSlot59. Case N always
    ''' picks resource Jewel_N, so a stored 7 shows My.Resources.Jewel_7 and a stored 20 shows
    ''' My.Resources.Jewel_20. A number outside 1 to 20 matches no case. In that case the box keeps
    ''' the picture it already had, and the slot is left as it was.
    ''' </summary>
    Sub LoadJewel59()
        ' The seven LoadJewel methods hold the same twenty cases. Adding a jewel kind means adding
        ' a case to all seven and adding a matching Jewel_N resource. If the lists drift apart,
        ' the same stored number shows different pictures in different slots.
        Select Case (Storage.RandJSlot59)
            ' The parentheses around Storage.RandJSlot59 only group the expression. Select Case
            ' reads the field once and tests the Cases from 1 upward, stopping at the first one
            ' that is equal.
            Case 1
                ' My.Resources exposes each image as a generated property, so Jewel_1 through
                ' Jewel_20 must all exist under exactly these names or the form will not compile.
                Jewel_59.BackgroundImage = My.Resources.Jewel_1
                ' Writing the matched number back leaves the field as it was. A stored 1 is still
                ' 1 after the call, so calling LoadJewel59 again redraws the same picture.
                Storage.RandJSlot59 = 1
            Case 2
                ' Each Case body holds the same two lines in the same order: the box picture
                ' first, then the field. Any new Case should copy both lines so the box and field
                ' agree.
                Jewel_59.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot59 = 2
            Case 3
                Jewel_59.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot59 = 3
            Case 4
                Jewel_59.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot59 = 4
            Case 5
                ' Trace for 5: Cases 1 to 4 fail, this line puts the Jewel_5 picture in Jewel_59,
                ' and the next line stores 5.
                Jewel_59.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot59 = 5
            Case 6
                Jewel_59.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot59 = 6
            Case 7
                ' A stored 7 runs only this Case and its write-back. No other control on the form
                ' is touched.
                Jewel_59.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot59 = 7
            Case 8
                Jewel_59.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot59 = 8
            Case 9
                Jewel_59.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot59 = 9
            Case 10
                ' Trace for 10: the box shows the Jewel_10 picture and RandJSlot59 stays 10. Cases
                ' 11 to 20 are skipped.
                Jewel_59.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot59 = 10
            Case 11
                Jewel_59.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot59 = 11
            Case 12
                Jewel_59.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot59 = 12
            Case 13
                ' Jewel_59 on the left is the form's box. Only the name after My.Resources refers
                ' to a picture, so renaming the box would not affect any resource.
                Jewel_59.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot59 = 13
            Case 14
                Jewel_59.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot59 = 14
            Case 15
                Jewel_59.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot59 = 15
            Case 16
                ' Trace for 16: fifteen tests fail, then Jewel_59 shows the Jewel_16 picture and
                ' the field keeps 16.
                Jewel_59.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot59 = 16
            Case 17
                Jewel_59.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot59 = 17
            Case 18
                Jewel_59.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot59 = 18
            Case 19
                ' A stored 19 lands here. The box gets the Jewel_19 picture and the field is set
                ' to 19 on the next line.
                Jewel_59.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot59 = 19
            ' Twenty is the highest number handled. A stored 21 or more leaves the picture
            ' unchanged, just as zero or a negative number does.
            Case 20
                ' For 20 the box gets the Jewel_20 picture. After this Case the method ends, and
                ' any value that reached End Select unmatched leaves both box and field as they
                ' were.
                Jewel_59.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot59 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Works like LoadJewel59, but reads Storage.RandJSlot60 and sets the picture in Jewel_60. A
    ''' number outside 1 to 20 leaves the picture unchanged.
    ''' </summary>
    Sub LoadJewel60()
        ' The case list must stay identical to the one in LoadJewel59 so that equal stored numbers
        ' show the same jewel.
        Select Case (Storage.RandJSlot60)
            ' LoadJewel60 changes three names compared with LoadJewel59: the field read by Select,
            ' the box Jewel_60 and the field written in each Case. All three must name slot 60 in
            ' every Case.
            Case 1
                Jewel_60.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot60 = 1
            Case 2
                ' Trace for 2: Jewel_60 gets the Jewel_2 picture and RandJSlot60 is written with
                ' 2, the value it already held.
                Jewel_60.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot60 = 2
            Case 3
                Jewel_60.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot60 = 3
            Case 4
                Jewel_60.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot60 = 4
            Case 5
                Jewel_60.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot60 = 5
            Case 6
                Jewel_60.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot60 = 6
            Case 7
                ' A stored 7 shows the same image here as a stored 7 in slot 59 or slot 24,
                ' because every method maps 7 to My.Resources.Jewel_7.
                Jewel_60.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot60 = 7
            Case 8
                Jewel_60.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot60 = 8
            Case 9
                Jewel_60.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot60 = 9
            Case 10
                Jewel_60.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot60 = 10
            Case 11
                Jewel_60.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot60 = 11
            Case 12
                Jewel_60.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot60 = 12
            Case 13
                ' Trace for 13: twelve failed tests, then the Jewel_13 picture in Jewel_60 and 13
                ' stored back.
                Jewel_60.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot60 = 13
            Case 14
                Jewel_60.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot60 = 14
            Case 15
                Jewel_60.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot60 = 15
            Case 16
                Jewel_60.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot60 = 16
            Case 17
                Jewel_60.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot60 = 17
            Case 18
                Jewel_60.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot60 = 18
            Case 19
                Jewel_60.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot60 = 19
            Case 20
                ' The top case for slot 60. A stored 21 falls through and Jewel_60 keeps its
                ' earlier picture.
                Jewel_60.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot60 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Works like LoadJewel59, but reads Storage.RandJSlot61 and sets the picture in Jewel_61. A
    ''' number outside 1 to 20 leaves the picture unchanged.
    ''' </summary>
    Sub LoadJewel61()
        ' Slot 61 reads RandJSlot61 once. Because this method writes only Jewel_61 and
        ' RandJSlot61, it can run before or after any other LoadJewel method with the same result.
        Select Case (Storage.RandJSlot61)
            Case 1
                Jewel_61.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot61 = 1
            Case 2
                Jewel_61.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot61 = 2
            Case 3
                Jewel_61.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot61 = 3
            Case 4
                Jewel_61.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot61 = 4
            Case 5
                ' Trace for 5: Jewel_61 shows the Jewel_5 picture and the field stays 5.
                Jewel_61.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot61 = 5
            Case 6
                Jewel_61.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot61 = 6
            Case 7
                Jewel_61.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot61 = 7
            Case 8
                Jewel_61.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot61 = 8
            Case 9
                Jewel_61.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot61 = 9
            Case 10
                Jewel_61.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot61 = 10
            Case 11
                Jewel_61.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot61 = 11
            Case 12
                ' A stored 12 reaches this Case. It sets the Jewel_12 picture and then writes 12
                ' back to RandJSlot61.
                Jewel_61.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot61 = 12
            Case 13
                Jewel_61.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot61 = 13
            Case 14
                Jewel_61.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot61 = 14
            Case 15
                Jewel_61.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot61 = 15
            Case 16
                Jewel_61.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot61 = 16
            Case 17
                Jewel_61.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot61 = 17
            Case 18
                Jewel_61.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot61 = 18
            Case 19
                Jewel_61.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot61 = 19
            Case 20
                ' A stored 20 ends here with the Jewel_20 picture. Zero or a negative number skips
                ' every Case and leaves the box unchanged.
                Jewel_61.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot61 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Works like LoadJewel59, but reads Storage.RandJSlot62 and sets the picture in Jewel_62. A
    ''' number outside 1 to 20 leaves the picture unchanged.
    ''' </summary>
    Sub LoadJewel62()
        ' Slot 62 follows the same pattern, with Jewel_62 and RandJSlot62. A copied Case that
        ' still named slot 61 would draw into the wrong box.
        Select Case (Storage.RandJSlot62)
            Case 1
                Jewel_62.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot62 = 1
            Case 2
                Jewel_62.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot62 = 2
            Case 3
                Jewel_62.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot62 = 3
            Case 4
                Jewel_62.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot62 = 4
            Case 5
                Jewel_62.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot62 = 5
            Case 6
                Jewel_62.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot62 = 6
            Case 7
                ' Trace for 7: Cases 1 to 6 fail, Jewel_62 gets the Jewel_7 picture and 7 is
                ' stored.
                Jewel_62.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot62 = 7
            Case 8
                Jewel_62.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot62 = 8
            Case 9
                Jewel_62.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot62 = 9
            Case 10
                Jewel_62.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot62 = 10
            Case 11
                Jewel_62.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot62 = 11
            Case 12
                Jewel_62.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot62 = 12
            Case 13
                Jewel_62.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot62 = 13
            Case 14
                Jewel_62.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot62 = 14
            Case 15
                ' Trace for 15: the Jewel_15 picture goes to Jewel_62 and RandJSlot62 is written
                ' with 15.
                Jewel_62.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot62 = 15
            Case 16
                Jewel_62.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot62 = 16
            Case 17
                Jewel_62.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot62 = 17
            Case 18
                Jewel_62.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot62 = 18
            Case 19
                Jewel_62.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot62 = 19
            Case 20
                ' Last match for slot 62. After it the method returns, and no other slot is
                ' redrawn.
                Jewel_62.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot62 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Works like LoadJewel59, but reads Storage.RandJSlot63 and sets the picture in Jewel_63. A
    ''' number outside 1 to 20 leaves the picture unchanged.
    ''' </summary>
    Sub LoadJewel63()
        ' Slot 63 reads only RandJSlot63. The Jewel_63 control must exist on the form for these
        ' lines to compile.
        Select Case (Storage.RandJSlot63)
            Case 1
                Jewel_63.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot63 = 1
            Case 2
                Jewel_63.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot63 = 2
            Case 3
                Jewel_63.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot63 = 3
            Case 4
                Jewel_63.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot63 = 4
            Case 5
                Jewel_63.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot63 = 5
            Case 6
                Jewel_63.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot63 = 6
            Case 7
                ' Trace for 7: Jewel_63 shows the Jewel_7 picture and the field still reads 7.
                Jewel_63.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot63 = 7
            Case 8
                Jewel_63.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot63 = 8
            Case 9
                Jewel_63.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot63 = 9
            Case 10
                Jewel_63.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot63 = 10
            Case 11
                Jewel_63.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot63 = 11
            Case 12
                Jewel_63.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot63 = 12
            Case 13
                Jewel_63.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot63 = 13
            Case 14
                ' A stored 14 lands here. The Jewel_14 picture replaces whatever Jewel_63 showed
                ' before.
                Jewel_63.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot63 = 14
            Case 15
                Jewel_63.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot63 = 15
            Case 16
                Jewel_63.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot63 = 16
            Case 17
                Jewel_63.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot63 = 17
            Case 18
                Jewel_63.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot63 = 18
            Case 19
                Jewel_63.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot63 = 19
            Case 20
                ' For 20, Jewel_63 gets the Jewel_20 picture. A number that misses every Case
                ' leaves the earlier picture in place.
                Jewel_63.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot63 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Works like LoadJewel59, but reads Storage.RandJSlot64 and sets the picture in Jewel_64. A
    ''' number outside 1 to 20 leaves the picture unchanged.
    ''' </summary>
    Sub LoadJewel64()
        ' Slot 64 uses RandJSlot64 and Jewel_64. Only these two names differ from the methods
        ' above, and every Case must use both.
        Select Case (Storage.RandJSlot64)
            Case 1
                Jewel_64.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot64 = 1
            Case 2
                Jewel_64.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot64 = 2
            Case 3
                Jewel_64.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot64 = 3
            Case 4
                Jewel_64.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot64 = 4
            Case 5
                ' Trace for 5: Jewel_64 shows the Jewel_5 picture and RandJSlot64 is set to 5.
                Jewel_64.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot64 = 5
            Case 6
                Jewel_64.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot64 = 6
            Case 7
                Jewel_64.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot64 = 7
            Case 8
                Jewel_64.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot64 = 8
            Case 9
                Jewel_64.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot64 = 9
            Case 10
                Jewel_64.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot64 = 10
            Case 11
                Jewel_64.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot64 = 11
            Case 12
                Jewel_64.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot64 = 12
            Case 13
                ' Trace for 13: twelve failed tests, then the Jewel_13 picture and a write-back of
                ' 13.
                Jewel_64.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot64 = 13
            Case 14
                Jewel_64.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot64 = 14
            Case 15
                Jewel_64.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot64 = 15
            Case 16
                Jewel_64.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot64 = 16
            Case 17
                Jewel_64.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot64 = 17
            Case 18
                Jewel_64.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot64 = 18
            Case 19
                Jewel_64.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot64 = 19
            Case 20
                ' The top case for slot 64. Values above 20 reach End Select without changing
                ' Jewel_64.
                Jewel_64.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot64 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Works like LoadJewel59, but reads Storage.RandJSlot65 and sets the picture in Jewel_65. A
    ''' number outside 1 to 20 leaves the picture unchanged.
    ''' </summary>
    Sub LoadJewel65()
        ' This is the last slot in the region. The box and slot numbers run from 59 to 65 with no
        ' gaps, one method for each.
        Select Case (Storage.RandJSlot65)
            ' Slot 65 reads RandJSlot65 once. As in the other methods, the first equal Case runs
            ' and the rest are skipped.
            Case 1
                Jewel_65.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot65 = 1
            Case 2
                Jewel_65.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot65 = 2
            Case 3
                Jewel_65.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot65 = 3
            Case 4
                Jewel_65.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot65 = 4
            Case 5
                Jewel_65.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot65 = 5
            Case 6
                Jewel_65.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot65 = 6
            Case 7
                ' Trace for 7: Jewel_65 gets the Jewel_7 picture and the field keeps 7.
                Jewel_65.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot65 = 7
            Case 8
                Jewel_65.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot65 = 8
            Case 9
                Jewel_65.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot65 = 9
            Case 10
                Jewel_65.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot65 = 10
            Case 11
                Jewel_65.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot65 = 11
            Case 12
                Jewel_65.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot65 = 12
            Case 13
                Jewel_65.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot65 = 13
            Case 14
                Jewel_65.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot65 = 14
            Case 15
                ' A stored 15 lands here. The Jewel_15 picture is set and 15 is written back to
                ' RandJSlot65.
                Jewel_65.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot65 = 15
            Case 16
                Jewel_65.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot65 = 16
            Case 17
                Jewel_65.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot65 = 17
            Case 18
                Jewel_65.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot65 = 18
            Case 19
                Jewel_65.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot65 = 19
            Case 20
                ' For 20, Jewel_65 shows the Jewel_20 picture. This is the last Case in the file,
                ' so any value outside 1 to 20 leaves the slot as it was.
                Jewel_65.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot65 = 20
        End Select
    End Sub
#End Region
End Class
