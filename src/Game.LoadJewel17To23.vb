' Turns stored jewel numbers into pictures for seven board cells of the game form, one method per
' cell from Jewel_17 to Jewel_23. Each method reads its own field on Storage, picks the matching
' Jewel_ image from the project resources and sets it as that cell's BackgroundImage. The cells
' share no state with one another. A method touches only its own control and its own Storage
' field, so the seven can be called in any order or alone. The Storage fields must hold a number
' from 1 to 20 before a method runs, because any other value matches no case and leaves the cell's
' picture as it was.
Imports System.Media

Partial Public Class Game
    Inherits Form

    ''' <summary>
    ''' Shows the jewel held in Storage.RandJSlot17 on the Jewel_17 cell. The number is used
    ''' directly as a resource index: a value of 7 lands on Case 7 and paints My.Resources.Jewel_7.
    ''' The method returns nothing, and its only effects are the new background image and the write
    ''' to the same field.
    ''' </summary>
    Sub LoadJewel17()
        ' Select Case reads the field once and tests the cases from top to bottom, stopping at the
        ' first match. The twenty cases are the whole numbers 1 through 20 and there is no Case
        ' Else, so a value such as 0 or 21 falls through every case and neither the image nor the
        ' field changes.
        Select Case (Storage.RandJSlot17)
            Case 1
                ' Case numbers and resource numbers line up one to one. A twenty-first jewel
                ' picture would need a Case 21 here and in each of the six methods below, or it
                ' would never be shown.
                Jewel_17.BackgroundImage = My.Resources.Jewel_1
                ' Writes back the same number that selected this case, so when the method ends the
                ' field holds exactly the value it held on entry; the other nineteen cases follow
                ' the same pattern.
                Storage.RandJSlot17 = 1
            Case 2
                Jewel_17.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot17 = 2
            Case 3
                Jewel_17.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot17 = 3
            Case 4
                Jewel_17.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot17 = 4
            Case 5
                Jewel_17.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot17 = 5
            Case 6
                Jewel_17.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot17 = 6
            Case 7
                Jewel_17.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot17 = 7
            Case 8
                Jewel_17.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot17 = 8
            Case 9
                Jewel_17.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot17 = 9
            Case 10
                Jewel_17.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot17 = 10
            Case 11
                Jewel_17.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot17 = 11
            Case 12
                Jewel_17.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot17 = 12
            Case 13
                Jewel_17.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot17 = 13
            Case 14
                Jewel_17.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot17 = 14
            Case 15
                Jewel_17.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot17 = 15
            Case 16
                Jewel_17.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot17 = 16
            Case 17
                ' Case 17 on cell 17 is the one place where the cell index and the jewel index are
                ' equal. Jewel_17 the control and Jewel_17 the resource are different objects,
                ' reached through the form and through My.Resources.
                Jewel_17.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot17 = 17
            Case 18
                Jewel_17.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot17 = 18
            Case 19
                Jewel_17.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot17 = 19
            Case 20
                Jewel_17.BackgroundImage = My.Resources.Jewel_20
                ' After Case 20 the Select ends without a default branch, so the cell is only ever
                ' given one of the twenty pictures named here.
                Storage.RandJSlot17 = 20
        End Select
    End Sub
    ''' <summary>
    ''' Same mapping as LoadJewel17, but driven by Storage.RandJSlot18 and drawn on the Jewel_18
    ''' cell. For example, a stored 12 lands on Case 12 and shows My.Resources.Jewel_12 there.
    ''' </summary>
    Sub LoadJewel18()
        ' Only this method reads or writes RandJSlot18 in this file, so a value outside 1 to 20
        ' leaves Jewel_18 with whatever background it already had.
        Select Case (Storage.RandJSlot18)
            Case 1
                Jewel_18.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot18 = 1
            Case 2
                Jewel_18.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot18 = 2
            Case 3
                Jewel_18.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot18 = 3
            Case 4
                Jewel_18.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot18 = 4
            Case 5
                Jewel_18.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot18 = 5
            Case 6
                Jewel_18.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot18 = 6
            Case 7
                Jewel_18.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot18 = 7
            Case 8
                Jewel_18.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot18 = 8
            Case 9
                Jewel_18.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot18 = 9
            Case 10
                Jewel_18.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot18 = 10
            Case 11
                Jewel_18.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot18 = 11
            Case 12
                Jewel_18.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot18 = 12
            Case 13
                Jewel_18.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot18 = 13
            Case 14
                Jewel_18.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot18 = 14
            Case 15
                Jewel_18.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot18 = 15
            Case 16
                Jewel_18.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot18 = 16
            Case 17
                Jewel_18.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot18 = 17
            Case 18
                Jewel_18.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot18 = 18
            Case 19
                Jewel_18.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot18 = 19
            Case 20
                ' Case 20 is the top of the range. Because the cases are compared in order, a
                ' value of 20 is tested against all nineteen earlier cases before it matches.
                Jewel_18.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot18 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Draws the jewel numbered in Storage.RandJSlot19 on the Jewel_19 cell. A stored 3 goes
    ''' through Case 3 and sets My.Resources.Jewel_3, while anything outside 1 to 20 changes
    ''' nothing.
    ''' </summary>
    Sub LoadJewel19()
        ' The field is only read for the comparison, and the method keeps no state of its own. To
        ' update the picture, a caller changes the field and calls this method again.
        Select Case (Storage.RandJSlot19)
            Case 1
                Jewel_19.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot19 = 1
            Case 2
                Jewel_19.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot19 = 2
            Case 3
                Jewel_19.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot19 = 3
            Case 4
                Jewel_19.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot19 = 4
            Case 5
                Jewel_19.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot19 = 5
            Case 6
                Jewel_19.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot19 = 6
            Case 7
                Jewel_19.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot19 = 7
            Case 8
                Jewel_19.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot19 = 8
            Case 9
                Jewel_19.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot19 = 9
            Case 10
                Jewel_19.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot19 = 10
            Case 11
                Jewel_19.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot19 = 11
            Case 12
                Jewel_19.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot19 = 12
            Case 13
                Jewel_19.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot19 = 13
            Case 14
                Jewel_19.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot19 = 14
            Case 15
                Jewel_19.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot19 = 15
            Case 16
                Jewel_19.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot19 = 16
            Case 17
                Jewel_19.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot19 = 17
            Case 18
                Jewel_19.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot19 = 18
            Case 19
                Jewel_19.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot19 = 19
            Case 20
                Jewel_19.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot19 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Same lookup for the Jewel_20 cell and Storage.RandJSlot20. With a stored 20, both the cell
    ''' and the picture carry the number 20, but that comes from the values and is not a rule of the
    ''' code.
    ''' </summary>
    Sub LoadJewel20()
        ' Each cell keeps its own field, so two cells can show the same jewel. If RandJSlot20 and
        ' RandJSlot19 both hold 9, both cells get the Jewel_9 picture, and nothing in these
        ' methods prevents it.
        Select Case (Storage.RandJSlot20)
            Case 1
                Jewel_20.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot20 = 1
            Case 2
                Jewel_20.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot20 = 2
            Case 3
                Jewel_20.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot20 = 3
            Case 4
                Jewel_20.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot20 = 4
            Case 5
                Jewel_20.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot20 = 5
            Case 6
                Jewel_20.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot20 = 6
            Case 7
                Jewel_20.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot20 = 7
            Case 8
                Jewel_20.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot20 = 8
            Case 9
                Jewel_20.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot20 = 9
            Case 10
                Jewel_20.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot20 = 10
            Case 11
                Jewel_20.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot20 = 11
            Case 12
                Jewel_20.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot20 = 12
            Case 13
                Jewel_20.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot20 = 13
            Case 14
                Jewel_20.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot20 = 14
            Case 15
                Jewel_20.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot20 = 15
            Case 16
                Jewel_20.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot20 = 16
            Case 17
                Jewel_20.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot20 = 17
            Case 18
                Jewel_20.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot20 = 18
            Case 19
                Jewel_20.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot20 = 19
            Case 20
                Jewel_20.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot20 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Loads the Jewel_21 cell from Storage.RandJSlot21. A stored 15 is matched by Case 15 and
    ''' paints My.Resources.Jewel_15, and the write that follows stores 15 again.
    ''' </summary>
    Sub LoadJewel21()
        Select Case (Storage.RandJSlot21)
            Case 1
                ' Every case replaces the cell's BackgroundImage with the chosen resource image,
                ' so calling the method twice with the same number leaves the same picture on
                ' screen.
                Jewel_21.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot21 = 1
            Case 2
                Jewel_21.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot21 = 2
            Case 3
                Jewel_21.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot21 = 3
            Case 4
                Jewel_21.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot21 = 4
            Case 5
                Jewel_21.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot21 = 5
            Case 6
                Jewel_21.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot21 = 6
            Case 7
                Jewel_21.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot21 = 7
            Case 8
                Jewel_21.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot21 = 8
            Case 9
                Jewel_21.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot21 = 9
            Case 10
                Jewel_21.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot21 = 10
            Case 11
                Jewel_21.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot21 = 11
            Case 12
                Jewel_21.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot21 = 12
            Case 13
                Jewel_21.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot21 = 13
            Case 14
                Jewel_21.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot21 = 14
            Case 15
                Jewel_21.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot21 = 15
            Case 16
                Jewel_21.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot21 = 16
            Case 17
                Jewel_21.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot21 = 17
            Case 18
                Jewel_21.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot21 = 18
            Case 19
                Jewel_21.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot21 = 19
            Case 20
                Jewel_21.BackgroundImage = My.Resources.Jewel_20
                ' This is the highest case for Jewel_21; together with Case 1 it bounds the range
                ' of values that cause any change to this cell.
                Storage.RandJSlot21 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Fills the Jewel_22 cell from Storage.RandJSlot22 by the same one-to-one mapping. For
    ''' example, 1 selects Case 1 and shows My.Resources.Jewel_1, the lowest number that has a
    ''' picture.
    ''' </summary>
    Sub LoadJewel22()
        ' A zero, a negative number or anything above 20 matches no case, so Jewel_22 keeps its
        ' current picture and RandJSlot22 keeps its value.
        Select Case (Storage.RandJSlot22)
            Case 1
                Jewel_22.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot22 = 1
            Case 2
                Jewel_22.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot22 = 2
            Case 3
                Jewel_22.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot22 = 3
            Case 4
                Jewel_22.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot22 = 4
            Case 5
                Jewel_22.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot22 = 5
            Case 6
                Jewel_22.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot22 = 6
            Case 7
                Jewel_22.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot22 = 7
            Case 8
                Jewel_22.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot22 = 8
            Case 9
                Jewel_22.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot22 = 9
            Case 10
                Jewel_22.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot22 = 10
            Case 11
                Jewel_22.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot22 = 11
            Case 12
                Jewel_22.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot22 = 12
            Case 13
                Jewel_22.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot22 = 13
            Case 14
                Jewel_22.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot22 = 14
            Case 15
                Jewel_22.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot22 = 15
            Case 16
                Jewel_22.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot22 = 16
            Case 17
                Jewel_22.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot22 = 17
            Case 18
                Jewel_22.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot22 = 18
            Case 19
                Jewel_22.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot22 = 19
            Case 20
                Jewel_22.BackgroundImage = My.Resources.Jewel_20
                ' The write-back after the picture is set keeps RandJSlot22 at 20, so a later call
                ' with no change to Storage shows the same picture again.
                Storage.RandJSlot22 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Last method of the group: it reads Storage.RandJSlot23 and shows the matching picture on the
    ''' Jewel_23 cell, the highest cell handled in this file. A stored 18 goes through Case 18 and
    ''' sets My.Resources.Jewel_18.
    ''' </summary>
    Sub LoadJewel23()
        ' The method returns nothing, so the result is visible only through the control. A caller
        ' that needs the chosen jewel reads it back from Storage.RandJSlot23.
        Select Case (Storage.RandJSlot23)
            Case 1
                Jewel_23.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot23 = 1
            Case 2
                Jewel_23.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot23 = 2
            Case 3
                Jewel_23.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot23 = 3
            Case 4
                Jewel_23.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot23 = 4
            Case 5
                Jewel_23.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot23 = 5
            Case 6
                Jewel_23.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot23 = 6
            Case 7
                Jewel_23.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot23 = 7
            Case 8
                Jewel_23.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot23 = 8
            Case 9
                Jewel_23.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot23 = 9
            Case 10
                Jewel_23.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot23 = 10
            Case 11
                Jewel_23.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot23 = 11
            Case 12
                Jewel_23.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot23 = 12
            Case 13
                Jewel_23.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot23 = 13
            Case 14
                Jewel_23.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot23 = 14
            Case 15
                Jewel_23.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot23 = 15
            Case 16
                Jewel_23.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot23 = 16
            Case 17
                Jewel_23.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot23 = 17
            Case 18
                Jewel_23.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot23 = 18
            Case 19
                Jewel_23.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot23 = 19
            Case 20
                ' Case 20 maps to the last jewel picture. Keeping the resources numbered 1 to 20
                ' without gaps is what lets every case in all seven methods find its image by
                ' name.
                Jewel_23.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot23 = 20
        End Select
    End Sub
End Class
