Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows the jewel picture for slot 24 from Storage.RandJSlot24. The stored number is the jewel
    ''' type, and type k always gets the resource Jewel_k, so two slots holding the same number show
    ''' the same picture. Keep this mapping identical in every LoadJewel method, or equal jewels
    ''' would look different. Each method touches only its own box and field, so they can run in any
    ''' order.
    ''' </summary>
    Public Sub LoadJewel24()
        ' Only 1 to 20 are handled. Any other number, such as 0 or 21, matches no Case. The slot
        ' then keeps whatever background it already had, or stays blank if nothing was drawn yet,
        ' and no error is raised. Whatever fills RandJSlot24 must keep it in that range.
        Select Case Storage.RandJSlot24
            ' Example: with RandJSlot24 = 7, only the Case 7 line runs, and Jewel_24 gets the
            ' Jewel_7 picture; no other slot changes.
            Case 1 : Jewel_24.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot24 = 1
            ' Select Case reads Storage.RandJSlot24 once, runs the first Case equal to it and then
            ' jumps to End Select. At most one of these twenty lines runs per call, so a stored 2
            ' sets only the Jewel_2 picture.
            Case 2 : Jewel_24.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot24 = 2
            Case 3 : Jewel_24.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot24 = 3
            ' Each line does two things in order. First the box gets its picture, then the field
            ' is given the same number the Case matched. With a stored 4, the field still reads 4
            ' after the call, and calling again draws the same jewel.
            Case 4 : Jewel_24.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot24 = 4
            Case 5 : Jewel_24.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot24 = 5
            Case 6 : Jewel_24.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot24 = 6
            ' The lines differ only in the number, which appears three times: in the Case label,
            ' in the resource name and in the value written back. When editing a line, keep all
            ' three equal, or a stored 7 would show or store a different type.
            Case 7 : Jewel_24.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot24 = 7
            Case 8 : Jewel_24.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot24 = 8
            Case 9 : Jewel_24.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot24 = 9
            Case 10 : Jewel_24.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot24 = 10
            ' Setting BackgroundImage on a Windows Forms control makes it repaint with the new
            ' picture. Calling this method is therefore enough to update slot 24 on screen, and no
            ' separate refresh step appears here.
            Case 11 : Jewel_24.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot24 = 11
            Case 12 : Jewel_24.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot24 = 12
            Case 13 : Jewel_24.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot24 = 13
            Case 14 : Jewel_24.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot24 = 14
            ' Trace for 15: Select reads 15, Cases 1 to 14 do not match, this line sets Jewel_24
            ' to the Jewel_15 picture and stores 15 again, and Cases 16 to 20 are never tested.
            Case 15 : Jewel_24.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot24 = 15
            Case 16 : Jewel_24.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot24 = 16
            Case 17 : Jewel_24.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot24 = 17
            Case 18 : Jewel_24.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot24 = 18
            ' Jewel_24 on the left is the form's box. The pictures are reached only through the
            ' My.Resources prefix, so box names and resource names do not clash even though both
            ' begin with Jewel_.
            Case 19 : Jewel_24.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot24 = 19
            ' 20 is the highest jewel type. A twenty-first type would need a matching resource
            ' plus a new Case here and in every other LoadJewel method.
            Case 20 : Jewel_24.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot24 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Same type-to-picture mapping as LoadJewel24, applied to slot 25 and Storage.RandJSlot25. A
    ''' value outside 1 to 20 leaves Jewel_25 as it was.
    ''' </summary>
    Public Sub LoadJewel25()
        ' LoadJewel25 repeats LoadJewel24 with three names changed: the field tested here, the box
        ' Jewel_25 and the field written in each Case. A copy that misses one of them would read
        ' one slot but draw or store into another.
        Select Case Storage.RandJSlot25
            ' A stored 1 gives Jewel_25 the Jewel_1 picture and leaves RandJSlot25 at 1. No other
            ' box or field is read or written, so the relative order of LoadJewel24 and
            ' LoadJewel25 has no effect.
            Case 1 : Jewel_25.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot25 = 1
            Case 2 : Jewel_25.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot25 = 2
            Case 3 : Jewel_25.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot25 = 3
            Case 4 : Jewel_25.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot25 = 4
            Case 5 : Jewel_25.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot25 = 5
            Case 6 : Jewel_25.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot25 = 6
            Case 7 : Jewel_25.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot25 = 7
            Case 8 : Jewel_25.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot25 = 8
            Case 9 : Jewel_25.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot25 = 9
            ' A stored 10 passes the nine tests above and lands here. The picture depends only on
            ' the number, not on which slot holds it, so slot 24 holding 10 looks the same as slot
            ' 25 holding 10.
            Case 10 : Jewel_25.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot25 = 10
            Case 11 : Jewel_25.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot25 = 11
            Case 12 : Jewel_25.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot25 = 12
            Case 13 : Jewel_25.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot25 = 13
            Case 14 : Jewel_25.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot25 = 14
            Case 15 : Jewel_25.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot25 = 15
            Case 16 : Jewel_25.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot25 = 16
            Case 17 : Jewel_25.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot25 = 17
            Case 18 : Jewel_25.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot25 = 18
            Case 19 : Jewel_25.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot25 = 19
            ' There is no Case Else, so nothing signals a value that missed every Case. A caller
            ' that must detect a bad number has to check the 1-to-20 range itself before calling.
            Case 20 : Jewel_25.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot25 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Draws slot 26 from Storage.RandJSlot26 with the shared mapping, where type k shows resource
    ''' Jewel_k. Out-of-range values change nothing.
    ''' </summary>
    Public Sub LoadJewel26()
        ' This Select reads only RandJSlot26. Every Case below must name Jewel_26 and RandJSlot26
        ' so that the box and the field stay paired.
        Select Case Storage.RandJSlot26
            Case 1 : Jewel_26.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot26 = 1
            Case 2 : Jewel_26.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot26 = 2
            Case 3 : Jewel_26.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot26 = 3
            ' Assigning the field inside a Case does not restart the matching. The Select value
            ' was taken before any Case body ran, so the write-back here cannot make another Case
            ' run.
            Case 4 : Jewel_26.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot26 = 4
            Case 5 : Jewel_26.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot26 = 5
            Case 6 : Jewel_26.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot26 = 6
            Case 7 : Jewel_26.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot26 = 7
            Case 8 : Jewel_26.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot26 = 8
            Case 9 : Jewel_26.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot26 = 9
            ' Trace for 10: Jewel_26 shows the Jewel_10 picture and RandJSlot26 is set to 10, the
            ' value it already had.
            Case 10 : Jewel_26.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot26 = 10
            Case 11 : Jewel_26.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot26 = 11
            Case 12 : Jewel_26.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot26 = 12
            Case 13 : Jewel_26.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot26 = 13
            Case 14 : Jewel_26.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot26 = 14
            Case 15 : Jewel_26.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot26 = 15
            Case 16 : Jewel_26.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot26 = 16
            Case 17 : Jewel_26.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot26 = 17
            Case 18 : Jewel_26.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot26 = 18
            Case 19 : Jewel_26.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot26 = 19
            ' A stored 20 ends on this line. Anything larger or smaller skips it along with the
            ' other nineteen, and Jewel_26 keeps the image it had before the call.
            Case 20 : Jewel_26.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot26 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Draws slot 27 from Storage.RandJSlot27. The value must be 1 to 20 for the picture to update;
    ''' for example, 12 shows Jewel_12.
    ''' </summary>
    Public Sub LoadJewel27()
        ' Slot 27 reads RandJSlot27 once here. The method takes no arguments and returns nothing,
        ' so its only effects are on Jewel_27 and that one field.
        Select Case Storage.RandJSlot27
            Case 1 : Jewel_27.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot27 = 1
            Case 2 : Jewel_27.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot27 = 2
            Case 3 : Jewel_27.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot27 = 3
            Case 4 : Jewel_27.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot27 = 4
            Case 5 : Jewel_27.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot27 = 5
            ' Trace for 6: five failed tests, then this line sets the Jewel_6 picture in Jewel_27
            ' and stores 6.
            Case 6 : Jewel_27.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot27 = 6
            Case 7 : Jewel_27.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot27 = 7
            Case 8 : Jewel_27.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot27 = 8
            Case 9 : Jewel_27.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot27 = 9
            Case 10 : Jewel_27.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot27 = 10
            Case 11 : Jewel_27.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot27 = 11
            ' The existing example of 12 lands on this line. The box and the field both end up
            ' describing type 12.
            Case 12 : Jewel_27.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot27 = 12
            Case 13 : Jewel_27.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot27 = 13
            Case 14 : Jewel_27.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot27 = 14
            Case 15 : Jewel_27.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot27 = 15
            Case 16 : Jewel_27.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot27 = 16
            Case 17 : Jewel_27.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot27 = 17
            Case 18 : Jewel_27.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot27 = 18
            Case 19 : Jewel_27.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot27 = 19
            ' The top of the range for slot 27. A 21st type would have to be added here as well as
            ' in the other six methods of this file and the seven methods for slots 59 to 65.
            Case 20 : Jewel_27.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot27 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Draws slot 28 from Storage.RandJSlot28 with the same mapping, so a match against any other
    ''' slot holding the same number looks identical on screen.
    ''' </summary>
    Public Sub LoadJewel28()
        ' Slot 28 uses the same twenty Cases. Matching jewels can only be shown alike if this list
        ' maps each number to the same resource as the others do.
        Select Case Storage.RandJSlot28
            Case 1 : Jewel_28.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot28 = 1
            Case 2 : Jewel_28.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot28 = 2
            Case 3 : Jewel_28.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot28 = 3
            Case 4 : Jewel_28.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot28 = 4
            Case 5 : Jewel_28.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot28 = 5
            Case 6 : Jewel_28.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot28 = 6
            Case 7 : Jewel_28.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot28 = 7
            Case 8 : Jewel_28.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot28 = 8
            Case 9 : Jewel_28.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot28 = 9
            ' Trace for 10: Jewel_28 gets the Jewel_10 picture and RandJSlot28 keeps 10. A slot
            ' holding 10 anywhere else shows the identical image.
            Case 10 : Jewel_28.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot28 = 10
            Case 11 : Jewel_28.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot28 = 11
            Case 12 : Jewel_28.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot28 = 12
            Case 13 : Jewel_28.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot28 = 13
            Case 14 : Jewel_28.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot28 = 14
            Case 15 : Jewel_28.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot28 = 15
            Case 16 : Jewel_28.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot28 = 16
            Case 17 : Jewel_28.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot28 = 17
            Case 18 : Jewel_28.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot28 = 18
            Case 19 : Jewel_28.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot28 = 19
            ' Last match for slot 28. A value such as 0 or 21 passes every line above without a
            ' match, so neither the box nor the field changes.
            Case 20 : Jewel_28.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot28 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Draws slot 29 from Storage.RandJSlot29. Values outside 1 to 20 silently leave the previous
    ''' picture in place.
    ''' </summary>
    Public Sub LoadJewel29()
        ' Slot 29 is driven only by RandJSlot29. The form must hold a control named Jewel_29 with
        ' a BackgroundImage property, or this method will not compile.
        Select Case Storage.RandJSlot29
            Case 1 : Jewel_29.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot29 = 1
            Case 2 : Jewel_29.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot29 = 2
            Case 3 : Jewel_29.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot29 = 3
            Case 4 : Jewel_29.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot29 = 4
            Case 5 : Jewel_29.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot29 = 5
            Case 6 : Jewel_29.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot29 = 6
            Case 7 : Jewel_29.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot29 = 7
            Case 8 : Jewel_29.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot29 = 8
            Case 9 : Jewel_29.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot29 = 9
            ' Trace for 10: Cases 1 to 9 fail, Jewel_29 takes the Jewel_10 picture and the field
            ' is written with 10.
            Case 10 : Jewel_29.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot29 = 10
            Case 11 : Jewel_29.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot29 = 11
            Case 12 : Jewel_29.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot29 = 12
            Case 13 : Jewel_29.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot29 = 13
            Case 14 : Jewel_29.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot29 = 14
            Case 15 : Jewel_29.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot29 = 15
            Case 16 : Jewel_29.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot29 = 16
            Case 17 : Jewel_29.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot29 = 17
            Case 18 : Jewel_29.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot29 = 18
            Case 19 : Jewel_29.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot29 = 19
            ' The final Case for slot 29. If a value misses, the method returns with the old
            ' picture still showing.
            Case 20 : Jewel_29.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot29 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Draws slot 30 from Storage.RandJSlot30. The Case list must stay in step with the other
    ''' LoadJewel methods; for example, 20 always shows Jewel_20.
    ''' </summary>
    Public Sub LoadJewel30()
        ' Slot 30 reads RandJSlot30. It is the last method in this file, and its Case list matches
        ' the six above line for line.
        Select Case Storage.RandJSlot30
            Case 1 : Jewel_30.BackgroundImage = My.Resources.Jewel_1 : Storage.RandJSlot30 = 1
            Case 2 : Jewel_30.BackgroundImage = My.Resources.Jewel_2 : Storage.RandJSlot30 = 2
            Case 3 : Jewel_30.BackgroundImage = My.Resources.Jewel_3 : Storage.RandJSlot30 = 3
            Case 4 : Jewel_30.BackgroundImage = My.Resources.Jewel_4 : Storage.RandJSlot30 = 4
            Case 5 : Jewel_30.BackgroundImage = My.Resources.Jewel_5 : Storage.RandJSlot30 = 5
            Case 6 : Jewel_30.BackgroundImage = My.Resources.Jewel_6 : Storage.RandJSlot30 = 6
            Case 7 : Jewel_30.BackgroundImage = My.Resources.Jewel_7 : Storage.RandJSlot30 = 7
            Case 8 : Jewel_30.BackgroundImage = My.Resources.Jewel_8 : Storage.RandJSlot30 = 8
            Case 9 : Jewel_30.BackgroundImage = My.Resources.Jewel_9 : Storage.RandJSlot30 = 9
            ' Trace for 10: the Jewel_30 box shows the Jewel_10 picture and RandJSlot30 is set
            ' back to 10.
            Case 10 : Jewel_30.BackgroundImage = My.Resources.Jewel_10 : Storage.RandJSlot30 = 10
            Case 11 : Jewel_30.BackgroundImage = My.Resources.Jewel_11 : Storage.RandJSlot30 = 11
            Case 12 : Jewel_30.BackgroundImage = My.Resources.Jewel_12 : Storage.RandJSlot30 = 12
            Case 13 : Jewel_30.BackgroundImage = My.Resources.Jewel_13 : Storage.RandJSlot30 = 13
            Case 14 : Jewel_30.BackgroundImage = My.Resources.Jewel_14 : Storage.RandJSlot30 = 14
            Case 15 : Jewel_30.BackgroundImage = My.Resources.Jewel_15 : Storage.RandJSlot30 = 15
            Case 16 : Jewel_30.BackgroundImage = My.Resources.Jewel_16 : Storage.RandJSlot30 = 16
            Case 17 : Jewel_30.BackgroundImage = My.Resources.Jewel_17 : Storage.RandJSlot30 = 17
            Case 18 : Jewel_30.BackgroundImage = My.Resources.Jewel_18 : Storage.RandJSlot30 = 18
            Case 19 : Jewel_30.BackgroundImage = My.Resources.Jewel_19 : Storage.RandJSlot30 = 19
            ' 20 is the highest number matched. It shows the Jewel_20 picture and stores 20, and
            ' the method then ends.
            Case 20 : Jewel_30.BackgroundImage = My.Resources.Jewel_20 : Storage.RandJSlot30 = 20
        End Select
    End Sub

End Class
