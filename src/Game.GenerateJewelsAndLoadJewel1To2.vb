Option Explicit On

Imports System.Windows.Forms
Imports System.Timers
Imports WMPLib

Partial Public Class Game
    Inherits System.Windows.Forms.Form

    '********************************************************************
    '* Randomise/Generate and load a jewel
    '********************************************************************

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateBlastJewel()
        ' The IDs drawn here must stay within 1 to 20, the only values LoadBlastJewel maps to a
        ' picture. Next(1, 21) gives that range because its upper bound is exclusive. Raising the
        ' bound without adding cases would produce IDs that show no picture.
        BlastJewel = NRand.Next(1, 21)
        ' Storage.BlastJewel has to be set before LoadBlastJewel runs, because that sub picks the
        ' picture from Storage and not from the BlastJewel field.
        Storage.BlastJewel = BlastJewel
        LoadBlastJewel()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel1()
        ' Each slot draws on its own, so the same ID can land in any number of slots and can equal
        ' the blast jewel. Nothing here keeps the board free of matching jewels.
        JSlot1 = NRand.Next(1, 21)
        ' The value must reach Storage before LoadJewel1 runs, because LoadJewel1 reads
        ' Storage.RandJSlot1 rather than JSlot1. With these two lines swapped, the slot would show
        ' the previously stored jewel instead of the new one.
        Storage.RandJSlot1 = JSlot1
        ' Loading comes last, so the picture matches the value just stored in both JSlot1 and
        ' Storage.RandJSlot1.
        LoadJewel1()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel2()
        ' GenerateJewel2 through GenerateJewel90 repeat the same three steps in the same order:
        ' draw, store, load. Each uses its own JSlot field, Storage.RandJSlot property and
        ' LoadJewel method. A change to the ID range has to be made in every Generate method and
        ' every Load method alike.
        JSlot2 = NRand.Next(1, 21)
        Storage.RandJSlot2 = JSlot2
        LoadJewel2()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel3()
        JSlot3 = NRand.Next(1, 21)
        Storage.RandJSlot3 = JSlot3
        LoadJewel3()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel4()
        JSlot4 = NRand.Next(1, 21)
        Storage.RandJSlot4 = JSlot4
        LoadJewel4()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel5()
        JSlot5 = NRand.Next(1, 21)
        Storage.RandJSlot5 = JSlot5
        LoadJewel5()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel6()
        JSlot6 = NRand.Next(1, 21)
        Storage.RandJSlot6 = JSlot6
        LoadJewel6()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel7()
        JSlot7 = NRand.Next(1, 21)
        Storage.RandJSlot7 = JSlot7
        LoadJewel7()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel8()
        JSlot8 = NRand.Next(1, 21)
        Storage.RandJSlot8 = JSlot8
        LoadJewel8()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel9()
        JSlot9 = NRand.Next(1, 21)
        Storage.RandJSlot9 = JSlot9
        LoadJewel9()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel10()
        JSlot10 = NRand.Next(1, 21)
        Storage.RandJSlot10 = JSlot10
        LoadJewel10()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel11()
        JSlot11 = NRand.Next(1, 21)
        Storage.RandJSlot11 = JSlot11
        LoadJewel11()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel12()
        JSlot12 = NRand.Next(1, 21)
        Storage.RandJSlot12 = JSlot12
        LoadJewel12()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel13()
        JSlot13 = NRand.Next(1, 21)
        Storage.RandJSlot13 = JSlot13
        LoadJewel13()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel14()
        JSlot14 = NRand.Next(1, 21)
        Storage.RandJSlot14 = JSlot14
        LoadJewel14()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel15()
        JSlot15 = NRand.Next(1, 21)
        Storage.RandJSlot15 = JSlot15
        LoadJewel15()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel16()
        JSlot16 = NRand.Next(1, 21)
        Storage.RandJSlot16 = JSlot16
        LoadJewel16()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel17()
        JSlot17 = NRand.Next(1, 21)
        Storage.RandJSlot17 = JSlot17
        LoadJewel17()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel18()
        JSlot18 = NRand.Next(1, 21)
        Storage.RandJSlot18 = JSlot18
        LoadJewel18()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel19()
        JSlot19 = NRand.Next(1, 21)
        Storage.RandJSlot19 = JSlot19
        LoadJewel19()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel20()
        JSlot20 = NRand.Next(1, 21)
        Storage.RandJSlot20 = JSlot20
        LoadJewel20()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel21()
        JSlot21 = NRand.Next(1, 21)
        Storage.RandJSlot21 = JSlot21
        LoadJewel21()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel22()
        JSlot22 = NRand.Next(1, 21)
        Storage.RandJSlot22 = JSlot22
        LoadJewel22()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel23()
        JSlot23 = NRand.Next(1, 21)
        Storage.RandJSlot23 = JSlot23
        LoadJewel23()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel24()
        JSlot24 = NRand.Next(1, 21)
        Storage.RandJSlot24 = JSlot24
        LoadJewel24()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel25()
        JSlot25 = NRand.Next(1, 21)
        Storage.RandJSlot25 = JSlot25
        LoadJewel25()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel26()
        JSlot26 = NRand.Next(1, 21)
        Storage.RandJSlot26 = JSlot26
        LoadJewel26()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel27()
        JSlot27 = NRand.Next(1, 21)
        Storage.RandJSlot27 = JSlot27
        LoadJewel27()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel28()
        JSlot28 = NRand.Next(1, 21)
        Storage.RandJSlot28 = JSlot28
        LoadJewel28()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel29()
        JSlot29 = NRand.Next(1, 21)
        Storage.RandJSlot29 = JSlot29
        LoadJewel29()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel30()
        JSlot30 = NRand.Next(1, 21)
        Storage.RandJSlot30 = JSlot30
        LoadJewel30()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel31()
        JSlot31 = NRand.Next(1, 21)
        Storage.RandJSlot31 = JSlot31
        LoadJewel31()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel32()
        JSlot32 = NRand.Next(1, 21)
        Storage.RandJSlot32 = JSlot32
        LoadJewel32()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel33()
        JSlot33 = NRand.Next(1, 21)
        Storage.RandJSlot33 = JSlot33
        LoadJewel33()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel34()
        JSlot34 = NRand.Next(1, 21)
        Storage.RandJSlot34 = JSlot34
        LoadJewel34()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel35()
        JSlot35 = NRand.Next(1, 21)
        Storage.RandJSlot35 = JSlot35
        LoadJewel35()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel36()
        JSlot36 = NRand.Next(1, 21)
        Storage.RandJSlot36 = JSlot36
        LoadJewel36()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel37()
        JSlot37 = NRand.Next(1, 21)
        Storage.RandJSlot37 = JSlot37
        LoadJewel37()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel38()
        JSlot38 = NRand.Next(1, 21)
        Storage.RandJSlot38 = JSlot38
        LoadJewel38()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel39()
        JSlot39 = NRand.Next(1, 21)
        Storage.RandJSlot39 = JSlot39
        LoadJewel39()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel40()
        JSlot40 = NRand.Next(1, 21)
        Storage.RandJSlot40 = JSlot40
        LoadJewel40()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel41()
        JSlot41 = NRand.Next(1, 21)
        Storage.RandJSlot41 = JSlot41
        LoadJewel41()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel42()
        JSlot42 = NRand.Next(1, 21)
        Storage.RandJSlot42 = JSlot42
        LoadJewel42()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel43()
        JSlot43 = NRand.Next(1, 21)
        Storage.RandJSlot43 = JSlot43
        LoadJewel43()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel44()
        JSlot44 = NRand.Next(1, 21)
        Storage.RandJSlot44 = JSlot44
        LoadJewel44()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel45()
        JSlot45 = NRand.Next(1, 21)
        Storage.RandJSlot45 = JSlot45
        LoadJewel45()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel46()
        JSlot46 = NRand.Next(1, 21)
        Storage.RandJSlot46 = JSlot46
        LoadJewel46()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel47()
        JSlot47 = NRand.Next(1, 21)
        Storage.RandJSlot47 = JSlot47
        LoadJewel47()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel48()
        JSlot48 = NRand.Next(1, 21)
        Storage.RandJSlot48 = JSlot48
        LoadJewel48()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel49()
        JSlot49 = NRand.Next(1, 21)
        Storage.RandJSlot49 = JSlot49
        LoadJewel49()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel50()
        JSlot50 = NRand.Next(1, 21)
        Storage.RandJSlot50 = JSlot50
        LoadJewel50()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel51()
        JSlot51 = NRand.Next(1, 21)
        Storage.RandJSlot51 = JSlot51
        LoadJewel51()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel52()
        JSlot52 = NRand.Next(1, 21)
        Storage.RandJSlot52 = JSlot52
        LoadJewel52()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel53()
        JSlot53 = NRand.Next(1, 21)
        Storage.RandJSlot53 = JSlot53
        LoadJewel53()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel54()
        JSlot54 = NRand.Next(1, 21)
        Storage.RandJSlot54 = JSlot54
        LoadJewel54()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel55()
        JSlot55 = NRand.Next(1, 21)
        Storage.RandJSlot55 = JSlot55
        LoadJewel55()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel56()
        JSlot56 = NRand.Next(1, 21)
        Storage.RandJSlot56 = JSlot56
        LoadJewel56()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel57()
        JSlot57 = NRand.Next(1, 21)
        Storage.RandJSlot57 = JSlot57
        LoadJewel57()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel58()
        JSlot58 = NRand.Next(1, 21)
        Storage.RandJSlot58 = JSlot58
        LoadJewel58()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel59()
        JSlot59 = NRand.Next(1, 21)
        Storage.RandJSlot59 = JSlot59
        LoadJewel59()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel60()
        JSlot60 = NRand.Next(1, 21)
        Storage.RandJSlot60 = JSlot60
        LoadJewel60()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel61()
        JSlot61 = NRand.Next(1, 21)
        Storage.RandJSlot61 = JSlot61
        LoadJewel61()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel62()
        JSlot62 = NRand.Next(1, 21)
        Storage.RandJSlot62 = JSlot62
        LoadJewel62()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel63()
        JSlot63 = NRand.Next(1, 21)
        Storage.RandJSlot63 = JSlot63
        LoadJewel63()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel64()
        JSlot64 = NRand.Next(1, 21)
        Storage.RandJSlot64 = JSlot64
        LoadJewel64()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel65()
        JSlot65 = NRand.Next(1, 21)
        Storage.RandJSlot65 = JSlot65
        LoadJewel65()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel66()
        JSlot66 = NRand.Next(1, 21)
        Storage.RandJSlot66 = JSlot66
        LoadJewel66()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel67()
        JSlot67 = NRand.Next(1, 21)
        Storage.RandJSlot67 = JSlot67
        LoadJewel67()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel68()
        JSlot68 = NRand.Next(1, 21)
        Storage.RandJSlot68 = JSlot68
        LoadJewel68()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel69()
        JSlot69 = NRand.Next(1, 21)
        Storage.RandJSlot69 = JSlot69
        LoadJewel69()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel70()
        JSlot70 = NRand.Next(1, 21)
        Storage.RandJSlot70 = JSlot70
        LoadJewel70()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel71()
        JSlot71 = NRand.Next(1, 21)
        Storage.RandJSlot71 = JSlot71
        LoadJewel71()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel72()
        JSlot72 = NRand.Next(1, 21)
        Storage.RandJSlot72 = JSlot72
        LoadJewel72()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel73()
        JSlot73 = NRand.Next(1, 21)
        Storage.RandJSlot73 = JSlot73
        LoadJewel73()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel74()
        JSlot74 = NRand.Next(1, 21)
        Storage.RandJSlot74 = JSlot74
        LoadJewel74()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel75()
        JSlot75 = NRand.Next(1, 21)
        Storage.RandJSlot75 = JSlot75
        LoadJewel75()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel76()
        JSlot76 = NRand.Next(1, 21)
        Storage.RandJSlot76 = JSlot76
        LoadJewel76()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel77()
        JSlot77 = NRand.Next(1, 21)
        Storage.RandJSlot77 = JSlot77
        LoadJewel77()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel78()
        JSlot78 = NRand.Next(1, 21)
        Storage.RandJSlot78 = JSlot78
        LoadJewel78()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel79()
        JSlot79 = NRand.Next(1, 21)
        Storage.RandJSlot79 = JSlot79
        LoadJewel79()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel80()
        JSlot80 = NRand.Next(1, 21)
        Storage.RandJSlot80 = JSlot80
        LoadJewel80()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel81()
        JSlot81 = NRand.Next(1, 21)
        Storage.RandJSlot81 = JSlot81
        LoadJewel81()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel82()
        JSlot82 = NRand.Next(1, 21)
        Storage.RandJSlot82 = JSlot82
        LoadJewel82()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel83()
        JSlot83 = NRand.Next(1, 21)
        Storage.RandJSlot83 = JSlot83
        LoadJewel83()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel84()
        JSlot84 = NRand.Next(1, 21)
        Storage.RandJSlot84 = JSlot84
        LoadJewel84()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel85()
        JSlot85 = NRand.Next(1, 21)
        Storage.RandJSlot85 = JSlot85
        LoadJewel85()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel86()
        JSlot86 = NRand.Next(1, 21)
        Storage.RandJSlot86 = JSlot86
        LoadJewel86()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel87()
        JSlot87 = NRand.Next(1, 21)
        Storage.RandJSlot87 = JSlot87
        LoadJewel87()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel88()
        JSlot88 = NRand.Next(1, 21)
        Storage.RandJSlot88 = JSlot88
        LoadJewel88()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel89()
        JSlot89 = NRand.Next(1, 21)
        Storage.RandJSlot89 = JSlot89
        LoadJewel89()
    End Sub

    ''' <summary>
    ''' Generate a random jewel ID and load it
    ''' </summary>
    Public Sub GenerateJewel90()
        JSlot90 = NRand.Next(1, 21)
        Storage.RandJSlot90 = JSlot90
        LoadJewel90()
    End Sub

    '********************************************************************
    '* Load the Jewels into usable slots
    '********************************************************************

    ''' <summary>
    ''' Load a jewel ID into a slot
    ''' </summary>
    Public Sub LoadBlastJewel()
        ' The subtraction maps jewel IDs 1 to 20 onto cases 0 to 19, so case n stands for jewel n
        ' + 1. For example, a stored 7 gives case 6 and shows Jewel_7. A value of 0 or less, or
        ' above 20, matches no case: the slot keeps whatever picture it had, and this sub writes
        ' nothing back to Storage.BlastJewel.
        Select Case Storage.BlastJewel - 1
            Case 0
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_1
                Storage.BlastJewel = 1
            Case 1
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_2
                Storage.BlastJewel = 2
            Case 2
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_3
                Storage.BlastJewel = 3
            Case 3
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_4
                Storage.BlastJewel = 4
            Case 4
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_5
                Storage.BlastJewel = 5
            Case 5
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_6
                Storage.BlastJewel = 6
            Case 6
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_7
                Storage.BlastJewel = 7
            Case 7
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_8
                Storage.BlastJewel = 8
            Case 8
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_9
                Storage.BlastJewel = 9
            Case 9
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_10
                Storage.BlastJewel = 10
            Case 10
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_11
                Storage.BlastJewel = 11
            Case 11
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_12
                Storage.BlastJewel = 12
            Case 12
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_13
                Storage.BlastJewel = 13
            Case 13
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_14
                Storage.BlastJewel = 14
            Case 14
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_15
                Storage.BlastJewel = 15
            Case 15
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_16
                Storage.BlastJewel = 16
            Case 16
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_17
                Storage.BlastJewel = 17
            Case 17
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_18
                Storage.BlastJewel = 18
            Case 18
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_19
                Storage.BlastJewel = 19
            Case 19
                pbBlastJewel.BackgroundImage = My.Resources.Jewel_20
                Storage.BlastJewel = 20
        End Select
    End Sub

    ''' <summary>
    ''' Load a jewel ID into a slot
    ''' </summary>
    Public Sub LoadJewel1()
        ' This reads Storage.RandJSlot1, not the JSlot1 field. It therefore shows whatever the
        ' shared game state holds for slot 1, including a value put there without going through
        ' GenerateJewel1. The mapping is the same as in LoadBlastJewel: IDs 1 to 20 become cases 0
        ' to 19, and anything outside that range leaves the slot picture unchanged.
        Select Case Storage.RandJSlot1 - 1
            Case 0
                ' Jewel_1 on the left is the slot control for board position 1.
                ' My.Resources.Jewel_N on the right is the picture for jewel ID N. Only the
                ' resource name changes from case to case.
                Jewel_1.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot1 = 1
            Case 1
                Jewel_1.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot1 = 2
            Case 2
                Jewel_1.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot1 = 3
            Case 3
                Jewel_1.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot1 = 4
            Case 4
                Jewel_1.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot1 = 5
            Case 5
                Jewel_1.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot1 = 6
            Case 6
                Jewel_1.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot1 = 7
            Case 7
                Jewel_1.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot1 = 8
            Case 8
                Jewel_1.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot1 = 9
            Case 9
                Jewel_1.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot1 = 10
            Case 10
                Jewel_1.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot1 = 11
            Case 11
                Jewel_1.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot1 = 12
            Case 12
                Jewel_1.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot1 = 13
            Case 13
                Jewel_1.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot1 = 14
            Case 14
                Jewel_1.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot1 = 15
            Case 15
                Jewel_1.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot1 = 16
            Case 16
                Jewel_1.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot1 = 17
            Case 17
                Jewel_1.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot1 = 18
            Case 18
                Jewel_1.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot1 = 19
            Case 19
                Jewel_1.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot1 = 20
        End Select
    End Sub

    ''' <summary>
    ''' Load a jewel ID into a slot
    ''' </summary>
    Public Sub LoadJewel2()
        ' Same mapping for slot 2: a stored 20 gives case 19 and the Jewel_20 picture, the highest
        ' ID handled; a stored 1 gives case 0 and Jewel_1.
        Select Case Storage.RandJSlot2 - 1
            Case 0
                ' Only the target control differs from LoadJewel1. The case-to-picture table must
                ' stay in the same order in every Load method, so that a given ID shows the same
                ' jewel in every slot and in the blast slot.
                Jewel_2.BackgroundImage = My.Resources.Jewel_1
                Storage.RandJSlot2 = 1
            Case 1
                Jewel_2.BackgroundImage = My.Resources.Jewel_2
                Storage.RandJSlot2 = 2
            Case 2
                Jewel_2.BackgroundImage = My.Resources.Jewel_3
                Storage.RandJSlot2 = 3
            Case 3
                Jewel_2.BackgroundImage = My.Resources.Jewel_4
                Storage.RandJSlot2 = 4
            Case 4
                Jewel_2.BackgroundImage = My.Resources.Jewel_5
                Storage.RandJSlot2 = 5
            Case 5
                Jewel_2.BackgroundImage = My.Resources.Jewel_6
                Storage.RandJSlot2 = 6
            Case 6
                Jewel_2.BackgroundImage = My.Resources.Jewel_7
                Storage.RandJSlot2 = 7
            Case 7
                Jewel_2.BackgroundImage = My.Resources.Jewel_8
                Storage.RandJSlot2 = 8
            Case 8
                Jewel_2.BackgroundImage = My.Resources.Jewel_9
                Storage.RandJSlot2 = 9
            Case 9
                Jewel_2.BackgroundImage = My.Resources.Jewel_10
                Storage.RandJSlot2 = 10
            Case 10
                Jewel_2.BackgroundImage = My.Resources.Jewel_11
                Storage.RandJSlot2 = 11
            Case 11
                Jewel_2.BackgroundImage = My.Resources.Jewel_12
                Storage.RandJSlot2 = 12
            Case 12
                Jewel_2.BackgroundImage = My.Resources.Jewel_13
                Storage.RandJSlot2 = 13
            Case 13
                Jewel_2.BackgroundImage = My.Resources.Jewel_14
                Storage.RandJSlot2 = 14
            Case 14
                Jewel_2.BackgroundImage = My.Resources.Jewel_15
                Storage.RandJSlot2 = 15
            Case 15
                Jewel_2.BackgroundImage = My.Resources.Jewel_16
                Storage.RandJSlot2 = 16
            Case 16
                Jewel_2.BackgroundImage = My.Resources.Jewel_17
                Storage.RandJSlot2 = 17
            Case 17
                Jewel_2.BackgroundImage = My.Resources.Jewel_18
                Storage.RandJSlot2 = 18
            Case 18
                Jewel_2.BackgroundImage = My.Resources.Jewel_19
                Storage.RandJSlot2 = 19
            Case 19
                Jewel_2.BackgroundImage = My.Resources.Jewel_20
                Storage.RandJSlot2 = 20
        End Select
    End Sub

End Class
