Partial Public Class Game
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows slot 3's stored jewel number as a picture. Number k selects My.Resources.Jewel_k, so
    ''' RandJSlot3 = 12 puts the Jewel_12 image on the Jewel_3 box. The BackgroundImage change is
    ''' the only visible effect, and nothing is returned.
    ''' </summary>
    Sub LoadJewel3()
        ' A number outside 1 to 20, such as 0, a negative value or 21, matches no Case and there
        ' is no Case Else. Jewel_3 then keeps whatever BackgroundImage it already had, and no
        ' error is raised, so an out-of-range slot value leaves the previous picture on screen.
        Select Case Storage.RandJSlot3
            ' Select Case evaluates Storage.RandJSlot3 once, then tests the Case constants from 1
            ' upward and runs only the first clause that matches. Visual Basic has no
            ' fall-through, so a match on 1 never continues into Case 2.
            Case 1
                ' The bare Jewel_3 is the form's PictureBox, while My.Resources.Jewel_3 is the
                ' embedded image of the same name. Only the My.Resources qualifier tells the two
                ' apart, so dropping it would assign a PictureBox where an image is expected.
                Jewel_3.BackgroundImage = My.Resources.Jewel_1
                ' Each Case assigns back the number it just matched, so the value written is
                ' always the same as the value read by Select Case.
                Storage.RandJSlot3 = 1
            ' A value of 2 fails Case 1, matches here, runs the two lines below and leaves the
            ' Select, and Case 3 to Case 20 are not tested after that.
            Case 2
                Jewel_3.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot3 = 2
            Case 3
                Jewel_3.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot3 = 3
            ' The twenty constants are all different, so their order does not change which clause
            ' runs. A repeated constant added lower down would never run, since only the first
            ' matching clause executes.
            Case 4
                Jewel_3.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot3 = 4
            ' RandJSlot3 = 5 fails four tests before this clause, then sets Jewel_3 to
            ' My.Resources.Jewel_5. No other box or slot field is touched.
            Case 5
                Jewel_3.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot3 = 5
            Case 6
                Jewel_3.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot3 = 6
            ' Assigning RandJSlot3 inside a clause does not restart the matching. The test value
            ' was read once at Select Case, so even a different number written here would not pick
            ' another clause in this call.
            Case 7
                Jewel_3.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot3 = 7
            Case 8
                Jewel_3.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot3 = 8
            Case 9
                Jewel_3.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot3 = 9
            ' Two-digit numbers follow the same pattern: RandJSlot3 = 10 reaches this clause after
            ' failing Case 1 to Case 9 and shows the Jewel_10 resource.
            Case 10
                Jewel_3.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot3 = 10
            Case 11
                Jewel_3.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot3 = 11
            Case 12
                Jewel_3.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot3 = 12
            Case 13
                Jewel_3.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot3 = 13
            Case 14
                Jewel_3.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot3 = 14
            ' Each My.Resources.Jewel_k name is checked when the project compiles, so removing or
            ' renaming one of the twenty image resources stops the build in every LoadJewel method
            ' that uses it, not only here.
            Case 15
                Jewel_3.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot3 = 15
            Case 16
                Jewel_3.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot3 = 16
            Case 17
                Jewel_3.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot3 = 17
            Case 18
                Jewel_3.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot3 = 18
            Case 19
                Jewel_3.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot3 = 19
            ' Case 20 is the upper end of the handled range. Supporting a Jewel_21 image would
            ' need a Jewel_21 resource plus a Case 21 clause in each of the seven LoadJewel
            ' methods, or 21 still leaves the box unchanged.
            Case 20
                Jewel_3.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot3 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel3, applied to RandJSlot4 and the Jewel_4 box. For example,
    ''' RandJSlot4 = 7 shows My.Resources.Jewel_7, and a value outside 1 to 20 leaves the box as it
    ''' was.
    ''' </summary>
    Sub LoadJewel4()
        ' The box is picked by the method and the image by the stored value. Editing one Case line
        ' without the matching resource name shows the wrong jewel for that number only.
        Select Case Storage.RandJSlot4
            ' LoadJewel4 reads and writes only RandJSlot4 and sets only Jewel_4, so it touches no
            ' field or control used by the other LoadJewel methods, and they can be called in any
            ' order.
            Case 1
                Jewel_4.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot4 = 1
            Case 2
                Jewel_4.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot4 = 2
            Case 3
                Jewel_4.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot4 = 3
            ' RandJSlot4 = 4 matches here after three failed tests and puts My.Resources.Jewel_4
            ' on the Jewel_4 box.
            Case 4
                Jewel_4.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot4 = 4
            Case 5
                Jewel_4.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot4 = 5
            Case 6
                Jewel_4.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot4 = 6
            Case 7
                Jewel_4.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot4 = 7
            ' Calling LoadJewel4 twice with the same stored value, say 8, assigns the same
            ' resource name both times, so the box shows the same jewel after the second call as
            ' after the first.
            Case 8
                Jewel_4.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot4 = 8
            Case 9
                Jewel_4.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot4 = 9
            Case 10
                Jewel_4.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot4 = 10
            Case 11
                Jewel_4.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot4 = 11
            Case 12
                Jewel_4.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot4 = 12
            ' Changing RandJSlot4 does not by itself repaint Jewel_4 through this code. With a new
            ' value of 13 the box keeps its old image until LoadJewel4 runs and reaches this
            ' clause.
            Case 13
                Jewel_4.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot4 = 13
            Case 14
                Jewel_4.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot4 = 14
            Case 15
                Jewel_4.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot4 = 15
            Case 16
                Jewel_4.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot4 = 16
            Case 17
                Jewel_4.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot4 = 17
            Case 18
                Jewel_4.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot4 = 18
            ' How the picture fills the box, whether stretched, tiled or centred, is set by the
            ' control's BackgroundImageLayout, not here. This clause only chooses which of the
            ' twenty images, here Jewel_19, is drawn.
            Case 19
                Jewel_4.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot4 = 19
            Case 20
                Jewel_4.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot4 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel3, applied to RandJSlot5 and the Jewel_5 box. For example,
    ''' RandJSlot5 = 20 shows My.Resources.Jewel_20, the highest number with a Case.
    ''' </summary>
    Sub LoadJewel5()
        ' LoadJewel5 repeats the same twenty-clause lookup on its own slot. A value read from
        ' RandJSlot5 that is 0 or above 20 passes every Case and exits with Jewel_5 and RandJSlot5
        ' both unchanged.
        Select Case Storage.RandJSlot5
            Case 1
                Jewel_5.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot5 = 1
            Case 2
                Jewel_5.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot5 = 2
            Case 3
                Jewel_5.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot5 = 3
            ' RandJSlot5 = 4 is tested against 1, 2 and 3 before matching here, so lower numbers
            ' are found with fewer comparisons. The result is the same for every value in range.
            Case 4
                Jewel_5.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot5 = 4
            Case 5
                Jewel_5.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot5 = 5
            Case 6
                Jewel_5.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot5 = 6
            Case 7
                Jewel_5.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot5 = 7
            Case 8
                Jewel_5.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot5 = 8
            Case 9
                Jewel_5.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot5 = 9
            ' Windows Forms requires control properties such as Jewel_5.BackgroundImage to be set
            ' from the thread that created the form, so LoadJewel5 should be called on that
            ' thread.
            Case 10
                Jewel_5.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot5 = 10
            Case 11
                Jewel_5.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot5 = 11
            Case 12
                Jewel_5.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot5 = 12
            Case 13
                Jewel_5.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot5 = 13
            Case 14
                Jewel_5.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot5 = 14
            Case 15
                Jewel_5.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot5 = 15
            ' A value of 16 reaches this clause after fifteen failed tests. The lookup is a plain
            ' chain of equality checks, so no range test or arithmetic maps the number to an
            ' image.
            Case 16
                Jewel_5.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot5 = 16
            Case 17
                Jewel_5.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot5 = 17
            Case 18
                Jewel_5.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot5 = 18
            Case 19
                Jewel_5.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot5 = 19
            Case 20
                Jewel_5.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot5 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel3, applied to RandJSlot6 and the Jewel_6 box. For example,
    ''' RandJSlot6 = 1 shows My.Resources.Jewel_1, the lowest number with a Case.
    ''' </summary>
    Sub LoadJewel6()
        ' If RandJSlot6 holds 21 when LoadJewel6 runs, every one of the twenty tests below fails,
        ' and Jewel_6 keeps the image set by the last call that matched, or whatever image it
        ' started with if none has.
        Select Case Storage.RandJSlot6
            Case 1
                Jewel_6.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot6 = 1
            Case 2
                Jewel_6.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot6 = 2
            Case 3
                Jewel_6.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot6 = 3
            Case 4
                Jewel_6.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot6 = 4
            Case 5
                Jewel_6.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot6 = 5
            Case 6
                Jewel_6.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot6 = 6
            Case 7
                Jewel_6.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot6 = 7
            Case 8
                Jewel_6.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot6 = 8
            Case 9
                Jewel_6.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot6 = 9
            ' RandJSlot6 = 10: tests 1 to 9 fail, this clause matches, Jewel_6 gets
            ' My.Resources.Jewel_10 and RandJSlot6 stays 10.
            Case 10
                Jewel_6.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot6 = 10
            Case 11
                Jewel_6.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot6 = 11
            Case 12
                Jewel_6.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot6 = 12
            Case 13
                Jewel_6.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot6 = 13
            Case 14
                Jewel_6.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot6 = 14
            Case 15
                Jewel_6.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot6 = 15
            Case 16
                Jewel_6.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot6 = 16
            Case 17
                Jewel_6.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot6 = 17
            Case 18
                Jewel_6.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot6 = 18
            Case 19
                Jewel_6.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot6 = 19
            Case 20
                Jewel_6.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot6 = 20
        End Select
    End Sub


    ''' <summary>
    ''' Same mapping as LoadJewel3, applied to RandJSlot7 and the Jewel_7 box. For example,
    ''' RandJSlot7 = 15 shows My.Resources.Jewel_15, and 0 leaves the box unchanged.
    ''' </summary>
    Sub LoadJewel7()
        ' For RandJSlot7 = 0, the example in the summary, Select Case finds no match among 1 to
        ' 20, and the method returns having done nothing at all, not even the write-back.
        Select Case Storage.RandJSlot7
            Case 1
                Jewel_7.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot7 = 1
            Case 2
                Jewel_7.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot7 = 2
            Case 3
                Jewel_7.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot7 = 3
            Case 4
                Jewel_7.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot7 = 4
            Case 5
                Jewel_7.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot7 = 5
            Case 6
                Jewel_7.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot7 = 6
            ' RandJSlot7 = 7 shows Jewel_7 on the Jewel_7 box. The matching digits are only shared
            ' numbering, and RandJSlot7 = 5 would put Jewel_5 on the same box.
            Case 7
                Jewel_7.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot7 = 7
            Case 8
                Jewel_7.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot7 = 8
            Case 9
                Jewel_7.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot7 = 9
            Case 10
                Jewel_7.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot7 = 10
            Case 11
                Jewel_7.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot7 = 11
            Case 12
                Jewel_7.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot7 = 12
            ' Negative values behave like 0: RandJSlot7 = -13 fails all twenty tests, including
            ' this one, because each Case compares for equality with a positive constant.
            Case 13
                Jewel_7.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot7 = 13
            Case 14
                Jewel_7.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot7 = 14
            Case 15
                Jewel_7.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot7 = 15
            Case 16
                Jewel_7.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot7 = 16
            Case 17
                Jewel_7.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot7 = 17
            Case 18
                Jewel_7.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot7 = 18
            Case 19
                Jewel_7.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot7 = 19
            Case 20
                Jewel_7.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot7 = 20
        End Select
    End Sub


    ''' <summary>
    ''' Same mapping as LoadJewel3, applied to RandJSlot8 and the Jewel_8 box. For example,
    ''' RandJSlot8 = 9 shows My.Resources.Jewel_9.
    ''' </summary>
    Sub LoadJewel8()
        ' LoadJewel8 changes Jewel_8 only when RandJSlot8 is between 1 and 20, so callers that
        ' need the box to show something should make sure that slot holds such a number before
        ' calling.
        Select Case Storage.RandJSlot8
            Case 1
                Jewel_8.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot8 = 1
            Case 2
                Jewel_8.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot8 = 2
            Case 3
                Jewel_8.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot8 = 3
            Case 4
                Jewel_8.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot8 = 4
            Case 5
                Jewel_8.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot8 = 5
            Case 6
                Jewel_8.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot8 = 6
            ' RandJSlot8 = 7 matches here and draws Jewel_7 on Jewel_8. The previous background of
            ' Jewel_8 is simply replaced by this assignment.
            Case 7
                Jewel_8.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot8 = 7
            Case 8
                Jewel_8.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot8 = 8
            Case 9
                Jewel_8.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot8 = 9
            Case 10
                Jewel_8.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot8 = 10
            Case 11
                Jewel_8.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot8 = 11
            Case 12
                Jewel_8.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot8 = 12
            Case 13
                Jewel_8.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot8 = 13
            Case 14
                Jewel_8.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot8 = 14
            ' RandJSlot8 = 15, the value in the LoadJewel7 summary, gives the same Jewel_15 image
            ' on this box, since every LoadJewel method maps a number to the same resource.
            Case 15
                Jewel_8.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot8 = 15
            Case 16
                Jewel_8.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot8 = 16
            Case 17
                Jewel_8.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot8 = 17
            Case 18
                Jewel_8.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot8 = 18
            Case 19
                Jewel_8.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot8 = 19
            ' RandJSlot8 = 20 is tested against all nineteen earlier constants before matching
            ' here, and it still ends with the same single assignment to Jewel_8 as any other
            ' match.
            Case 20
                Jewel_8.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot8 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as LoadJewel3, applied to RandJSlot9 and the Jewel_9 box. For example,
    ''' RandJSlot9 = 3 shows My.Resources.Jewel_3. The slot number chooses the box, and the stored
    ''' number chooses the image, so the two digits need not match.
    ''' </summary>
    Sub LoadJewel9()
        ' LoadJewel9 is the last of the seven slot methods. Like them, it neither checks the value
        ' first nor reports a miss, so a caller cannot tell from the method whether Jewel_9
        ' changed.
        Select Case Storage.RandJSlot9
            Case 1
                Jewel_9.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot9 = 1
            Case 2
                Jewel_9.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot9 = 2
            Case 3
                Jewel_9.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot9 = 3
            ' RandJSlot9 = 4 skips three clauses, then this one assigns My.Resources.Jewel_4 to
            ' the box and ends the Select.
            Case 4
                Jewel_9.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot9 = 4
            Case 5
                Jewel_9.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot9 = 5
            Case 6
                Jewel_9.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot9 = 6
            Case 7
                Jewel_9.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot9 = 7
            Case 8
                Jewel_9.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot9 = 8
            Case 9
                Jewel_9.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot9 = 9
            Case 10
                Jewel_9.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot9 = 10
            ' Each of the twenty images can appear on several boxes at once: RandJSlot8 = 11 and
            ' RandJSlot9 = 11 both show Jewel_11, since no code here keeps slot values distinct.
            Case 11
                Jewel_9.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot9 = 11
            Case 12
                Jewel_9.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot9 = 12
            Case 13
                Jewel_9.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot9 = 13
            Case 14
                Jewel_9.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot9 = 14
            Case 15
                Jewel_9.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot9 = 15
            Case 16
                Jewel_9.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot9 = 16
            ' RandJSlot9 = 17 matches here. The result depends only on RandJSlot9, so calling
            ' LoadJewel3 to LoadJewel8 first leaves this outcome unchanged.
            Case 17
                Jewel_9.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot9 = 17
            Case 18
                Jewel_9.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot9 = 18
            Case 19
                Jewel_9.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot9 = 19
            ' Case 20 closes the range for the Jewel_9 box as for the others. Any new jewel number
            ' has to be added here too, or Jewel_9 alone would keep its old picture for that
            ' value.
            Case 20
                Jewel_9.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot9 = 20
        End Select
    End Sub

End Class
