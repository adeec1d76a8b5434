' Sets the picture shown in each of seven slot controls, Jewel_66 through Jewel_72, from a number
' stored for that slot. Each LoadJewelNN reads its own Storage.RandJSlotNN and compares it against
' 1 through 20. It assigns the embedded resource image whose suffix equals that number as the
' background of the matching control. The methods share only the Storage object, and each one's
' own code uses only its own field and control, so they can be called singly or in any order. A
' caller has to store a number before calling, and numbers outside 1 to 20 leave the control's
' current picture in place.
Partial Public Class Game
    Inherits System.Windows.Forms.Form

#Region "Jewel Load"
    ''' <summary>
    ''' Shows the jewel chosen for slot 66 by reading Storage.RandJSlot66 and giving Jewel_66 the
    ''' resource image with the same number. For example, with RandJSlot66 = 7 the seventh Case
    ''' matches and Jewel_66 gets My.Resources.Jewel_7. The method returns nothing and raises no
    ''' error of its own, so the only visible result is the control's new background.
    ''' </summary>
    Public Sub LoadJewel66()
        ' All dotted names below resolve against Storage, which is evaluated once when the With
        ' block starts. The read in Select Case and the write in each branch therefore reach the
        ' same object.
        With Storage
            ' The slot value is read once and then tested against 1 through 20 in order. There is
            ' no Case Else, so 0, a negative number or anything above 20 runs no branch: Jewel_66
            ' keeps whatever picture it already had, and RandJSlot66 is left as it was.
            Select Case .RandJSlot66
                ' Case Is = 1 tests equality just as Case 1 would. The twenty tests cannot
                ' overlap, so exactly one branch runs for any value from 1 to 20.
                Case Is = 1
                    ' BackgroundImage is a Windows Forms control property, so this line, like the
                    ' whole method, has to run on the thread that created the form.
                    Jewel_66.BackgroundImage = My.Resources.Jewel_1

                    ' The field is left holding the number that selected the image, so calling
                    ' LoadJewel66 again with nothing changed in between assigns the same picture.
                    .RandJSlot66 = 1
                Case Is = 2
                    Jewel_66.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot66 = 2
                Case Is = 3
                    Jewel_66.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot66 = 3
                Case Is = 4
                    Jewel_66.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot66 = 4
                Case Is = 5
                    Jewel_66.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot66 = 5
                Case Is = 6
                    Jewel_66.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot66 = 6
                Case Is = 7
                    Jewel_66.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot66 = 7
                Case Is = 8
                    Jewel_66.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot66 = 8
                Case Is = 9
                    Jewel_66.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot66 = 9
                ' From 10 upward the resource names carry two digits, but the mapping stays one to
                ' one: value 10 selects Jewel_10, not Jewel_1.
                Case Is = 10
                    Jewel_66.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot66 = 10
                Case Is = 11
                    Jewel_66.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot66 = 11
                Case Is = 12
                    Jewel_66.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot66 = 12
                Case Is = 13
                    Jewel_66.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot66 = 13
                Case Is = 14
                    Jewel_66.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot66 = 14
                Case Is = 15
                    Jewel_66.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot66 = 15
                Case Is = 16
                    Jewel_66.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot66 = 16
                Case Is = 17
                    Jewel_66.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot66 = 17
                Case Is = 18
                    Jewel_66.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot66 = 18
                Case Is = 19
                    Jewel_66.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot66 = 19
                ' 20 is the highest value with a branch, so a slot value of 21 falls through the
                ' Select Case and changes nothing.
                Case Is = 20
                    Jewel_66.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot66 = 20


            End Select
        End With
    End Sub
    ''' <summary>
    ''' Follows the same pattern for slot 67, where Storage.RandJSlot67 chooses which of the twenty
    ''' jewel resources becomes the background of Jewel_67. For example, RandJSlot67 = 3 matches the
    ''' third Case and shows My.Resources.Jewel_3. Nothing in this method touches another slot's
    ''' field or control, so it can run before or after its neighbours.
    ''' </summary>
    Public Sub LoadJewel67()
        With Storage
            ' Only the 67 field is examined here. A value of 0 runs no branch, so Jewel_67 goes on
            ' showing its earlier image, if it had one.
            Select Case .RandJSlot67
                Case Is = 1
                    Jewel_67.BackgroundImage = My.Resources.Jewel_1

                    .RandJSlot67 = 1
                Case Is = 2
                    Jewel_67.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot67 = 2
                Case Is = 3
                    Jewel_67.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot67 = 3
                Case Is = 4
                    Jewel_67.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot67 = 4
                Case Is = 5
                    Jewel_67.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot67 = 5
                Case Is = 6
                    Jewel_67.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot67 = 6
                Case Is = 7
                    Jewel_67.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot67 = 7
                Case Is = 8
                    Jewel_67.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot67 = 8
                Case Is = 9
                    Jewel_67.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot67 = 9
                Case Is = 10
                    Jewel_67.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot67 = 10
                Case Is = 11
                    Jewel_67.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot67 = 11
                Case Is = 12
                    Jewel_67.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot67 = 12
                Case Is = 13
                    Jewel_67.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot67 = 13
                Case Is = 14
                    Jewel_67.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot67 = 14
                Case Is = 15
                    Jewel_67.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot67 = 15
                Case Is = 16
                    Jewel_67.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot67 = 16
                Case Is = 17
                    Jewel_67.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot67 = 17
                Case Is = 18
                    Jewel_67.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot67 = 18
                Case Is = 19
                    Jewel_67.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot67 = 19
                Case Is = 20
                    ' Value 20 selects Jewel_20 and is the top of the range this Select Case
                    ' recognises.
                    Jewel_67.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot67 = 20


            End Select
        End With
    End Sub
    ''' <summary>
    ''' Refreshes the picture of Jewel_68 from Storage.RandJSlot68. A value of 12 passes the first
    ''' eleven Case tests and assigns My.Resources.Jewel_12, and the branch then stores 12 back, so
    ''' the field reads the same afterwards. Nothing here watches the field for changes, so a caller
    ''' that changes RandJSlot68 has to call this method again.
    ''' </summary>
    Public Sub LoadJewel68()
        With Storage
            ' Whatever sets RandJSlot68 has to keep it within 1 to 20 for this method to have any
            ' effect.
            Select Case .RandJSlot68
                Case Is = 1
                    Jewel_68.BackgroundImage = My.Resources.Jewel_1

                    .RandJSlot68 = 1
                Case Is = 2
                    Jewel_68.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot68 = 2
                Case Is = 3
                    Jewel_68.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot68 = 3
                Case Is = 4
                    Jewel_68.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot68 = 4
                Case Is = 5
                    Jewel_68.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot68 = 5
                Case Is = 6
                    Jewel_68.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot68 = 6
                Case Is = 7
                    Jewel_68.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot68 = 7
                Case Is = 8
                    Jewel_68.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot68 = 8
                Case Is = 9
                    Jewel_68.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot68 = 9
                Case Is = 10
                    Jewel_68.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot68 = 10
                Case Is = 11
                    Jewel_68.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot68 = 11
                Case Is = 12
                    Jewel_68.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot68 = 12
                Case Is = 13
                    Jewel_68.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot68 = 13
                Case Is = 14
                    Jewel_68.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot68 = 14
                Case Is = 15
                    Jewel_68.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot68 = 15
                Case Is = 16
                    Jewel_68.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot68 = 16
                Case Is = 17
                    Jewel_68.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot68 = 17
                Case Is = 18
                    Jewel_68.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot68 = 18
                Case Is = 19
                    Jewel_68.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot68 = 19
                Case Is = 20
                    ' Each branch pairs a value with the resource of the same number. Adding a
                    ' twenty-first jewel would need a new Case here and in each of the other six
                    ' loaders.
                    Jewel_68.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot68 = 20


            End Select
        End With
    End Sub
    ''' <summary>
    ''' Sets Jewel_69's background from the number in Storage.RandJSlot69. With RandJSlot69 = 19 the
    ''' nineteenth Case matches and Jewel_19 is shown. With 25 nothing matches, and both the control
    ''' and the field stay as they were.
    ''' </summary>
    Public Sub LoadJewel69()
        With Storage
            ' The comparison uses the value as it stands on entry. A later change to RandJSlot69
            ' does not reach Jewel_69 until LoadJewel69 runs again.
            Select Case .RandJSlot69
                Case Is = 1
                    Jewel_69.BackgroundImage = My.Resources.Jewel_1

                    .RandJSlot69 = 1
                Case Is = 2
                    Jewel_69.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot69 = 2
                Case Is = 3
                    Jewel_69.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot69 = 3
                Case Is = 4
                    Jewel_69.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot69 = 4
                Case Is = 5
                    Jewel_69.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot69 = 5
                Case Is = 6
                    Jewel_69.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot69 = 6
                Case Is = 7
                    Jewel_69.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot69 = 7
                Case Is = 8
                    Jewel_69.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot69 = 8
                Case Is = 9
                    Jewel_69.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot69 = 9
                Case Is = 10
                    Jewel_69.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot69 = 10
                Case Is = 11
                    Jewel_69.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot69 = 11
                Case Is = 12
                    Jewel_69.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot69 = 12
                Case Is = 13
                    Jewel_69.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot69 = 13
                Case Is = 14
                    Jewel_69.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot69 = 14
                Case Is = 15
                    Jewel_69.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot69 = 15
                Case Is = 16
                    Jewel_69.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot69 = 16
                Case Is = 17
                    Jewel_69.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot69 = 17
                Case Is = 18
                    Jewel_69.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot69 = 18
                Case Is = 19
                    Jewel_69.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot69 = 19
                Case Is = 20
                    Jewel_69.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot69 = 20


            End Select
        End With
    End Sub
    ''' <summary>
    ''' Chooses Jewel_70's background from Storage.RandJSlot70: value 5 gives My.Resources.Jewel_5
    ''' and value 14 gives My.Resources.Jewel_14. The number-to-image rule is the same in all seven
    ''' loaders, so one stored value draws the same jewel in any of slots 66 to 72.
    ''' </summary>
    Public Sub LoadJewel70()
        With Storage
            ' Only RandJSlot70 is consulted, so a number stored in another slot's field has no
            ' effect on Jewel_70.
            Select Case .RandJSlot70
                Case Is = 1
                    Jewel_70.BackgroundImage = My.Resources.Jewel_1

                    .RandJSlot70 = 1
                Case Is = 2
                    Jewel_70.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot70 = 2
                Case Is = 3
                    Jewel_70.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot70 = 3
                Case Is = 4
                    Jewel_70.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot70 = 4
                Case Is = 5
                    Jewel_70.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot70 = 5
                Case Is = 6
                    Jewel_70.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot70 = 6
                Case Is = 7
                    Jewel_70.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot70 = 7
                Case Is = 8
                    Jewel_70.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot70 = 8
                Case Is = 9
                    Jewel_70.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot70 = 9
                Case Is = 10
                    Jewel_70.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot70 = 10
                Case Is = 11
                    Jewel_70.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot70 = 11
                Case Is = 12
                    Jewel_70.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot70 = 12
                Case Is = 13
                    Jewel_70.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot70 = 13
                Case Is = 14
                    Jewel_70.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot70 = 14
                Case Is = 15
                    Jewel_70.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot70 = 15
                Case Is = 16
                    Jewel_70.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot70 = 16
                Case Is = 17
                    Jewel_70.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot70 = 17
                Case Is = 18
                    Jewel_70.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot70 = 18
                Case Is = 19
                    Jewel_70.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot70 = 19
                Case Is = 20
                    Jewel_70.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot70 = 20


            End Select
        End With
    End Sub
    ''' <summary>
    ''' Applies Storage.RandJSlot71 to Jewel_71. For RandJSlot71 = 1 the first Case matches, assigns
    ''' My.Resources.Jewel_1 and writes 1 back. No later Case is tested, because Select Case stops
    ''' at the first match.
    ''' </summary>
    Public Sub LoadJewel71()
        With Storage
            ' The tests run from 1 upward, so a value of 20 is compared twenty times before its
            ' branch runs. Because the tests cannot overlap, the result is the same whatever the
            ' order.
            Select Case .RandJSlot71
                Case Is = 1
                    Jewel_71.BackgroundImage = My.Resources.Jewel_1

                    .RandJSlot71 = 1
                Case Is = 2
                    Jewel_71.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot71 = 2
                Case Is = 3
                    Jewel_71.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot71 = 3
                Case Is = 4
                    Jewel_71.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot71 = 4
                Case Is = 5
                    Jewel_71.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot71 = 5
                Case Is = 6
                    Jewel_71.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot71 = 6
                Case Is = 7
                    Jewel_71.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot71 = 7
                Case Is = 8
                    Jewel_71.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot71 = 8
                Case Is = 9
                    Jewel_71.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot71 = 9
                Case Is = 10
                    Jewel_71.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot71 = 10
                Case Is = 11
                    Jewel_71.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot71 = 11
                Case Is = 12
                    Jewel_71.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot71 = 12
                Case Is = 13
                    Jewel_71.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot71 = 13
                Case Is = 14
                    Jewel_71.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot71 = 14
                Case Is = 15
                    Jewel_71.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot71 = 15
                Case Is = 16
                    Jewel_71.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot71 = 16
                Case Is = 17
                    Jewel_71.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot71 = 17
                Case Is = 18
                    Jewel_71.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot71 = 18
                Case Is = 19
                    Jewel_71.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot71 = 19
                Case Is = 20
                    Jewel_71.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot71 = 20


            End Select
        End With
    End Sub
    ''' <summary>
    ''' Last of the seven loaders: Storage.RandJSlot72 picks the image for Jewel_72, so RandJSlot72
    ''' = 16 yields My.Resources.Jewel_16. As in the others, a value outside 1 to 20 is ignored
    ''' silently rather than raising an error. A wrong stored number therefore shows up only as a
    ''' picture that does not change.
    ''' </summary>
    Public Sub LoadJewel72()
        With Storage
            ' RandJSlot72 is both read and written through Storage, and in every branch the number
            ' written equals the one just matched.
            Select Case .RandJSlot72
                Case Is = 1
                    Jewel_72.BackgroundImage = My.Resources.Jewel_1

                    .RandJSlot72 = 1
                Case Is = 2
                    Jewel_72.BackgroundImage = My.Resources.Jewel_2

                    .RandJSlot72 = 2
                Case Is = 3
                    Jewel_72.BackgroundImage = My.Resources.Jewel_3

                    .RandJSlot72 = 3
                Case Is = 4
                    Jewel_72.BackgroundImage = My.Resources.Jewel_4

                    .RandJSlot72 = 4
                Case Is = 5
                    Jewel_72.BackgroundImage = My.Resources.Jewel_5

                    .RandJSlot72 = 5
                Case Is = 6
                    Jewel_72.BackgroundImage = My.Resources.Jewel_6

                    .RandJSlot72 = 6
                Case Is = 7
                    Jewel_72.BackgroundImage = My.Resources.Jewel_7

                    .RandJSlot72 = 7
                Case Is = 8
                    Jewel_72.BackgroundImage = My.Resources.Jewel_8

                    .RandJSlot72 = 8
                Case Is = 9
                    Jewel_72.BackgroundImage = My.Resources.Jewel_9

                    .RandJSlot72 = 9
                Case Is = 10
                    Jewel_72.BackgroundImage = My.Resources.Jewel_10

                    .RandJSlot72 = 10
                Case Is = 11
                    Jewel_72.BackgroundImage = My.Resources.Jewel_11

                    .RandJSlot72 = 11
                Case Is = 12
                    Jewel_72.BackgroundImage = My.Resources.Jewel_12

                    .RandJSlot72 = 12
                Case Is = 13
                    Jewel_72.BackgroundImage = My.Resources.Jewel_13

                    .RandJSlot72 = 13
                Case Is = 14
                    Jewel_72.BackgroundImage = My.Resources.Jewel_14

                    .RandJSlot72 = 14
                Case Is = 15
                    Jewel_72.BackgroundImage = My.Resources.Jewel_15

                    .RandJSlot72 = 15
                Case Is = 16
                    Jewel_72.BackgroundImage = My.Resources.Jewel_16

                    .RandJSlot72 = 16
                Case Is = 17
                    Jewel_72.BackgroundImage = My.Resources.Jewel_17

                    .RandJSlot72 = 17
                Case Is = 18
                    Jewel_72.BackgroundImage = My.Resources.Jewel_18

                    .RandJSlot72 = 18
                Case Is = 19
                    Jewel_72.BackgroundImage = My.Resources.Jewel_19

                    .RandJSlot72 = 19
                ' No Case follows this one, so 20 is the largest value that changes Jewel_72.
                Case Is = 20
                    Jewel_72.BackgroundImage = My.Resources.Jewel_20

                    .RandJSlot72 = 20


            End Select
        End With
    End Sub

#End Region


End Class
