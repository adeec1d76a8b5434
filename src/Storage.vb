''' <summary>
''' Every property here reads and writes a Public Shared field, so all Storage instances, and any
''' code using the fields directly, share one set of values. Creating a New Storage neither resets
''' nor copies anything. The values last until the application domain ends.
''' </summary>
<Serializable()> _
Public Class Storage

#Region "Random Shuffle Slot Number"
    ''' <summary>
    ''' There are ninety slot numbers, RandJSlot1 to RandJSlot90, each a separate property over its
    ''' own Shared field. The setters accept any Integer with no range, zero or duplicate check.
    ''' Whatever keeps the shuffle a valid arrangement has to happen in the code that stores it.
    ''' </summary>
    Public Property RandJSlot1() As Integer
        Get
            ' The getter reads the Shared field directly, so every instance reports the same slot
            ' value. For example, after one New Storage sets RandJSlot1 to 7, a second New Storage
            ' made later reads 7 from RandJSlot1. Both go to intRandJSlot1, and no per-instance
            ' copy exists to differ.
            Return intRandJSlot1
        End Get
        Set(ByVal Value As Integer)
            ' The write replaces the previous value at once and does nothing else. It raises no
            ' event, sends no notification and changes no other slot. Code that shows or uses the
            ' shuffle keeps its old picture until it reads the slots again.
            intRandJSlot1 = Value
        End Set
    End Property
    ''' <summary>
    ''' An unset slot reads 0, the Integer default. Nothing here tells a slot never written apart
    ''' from one stored as 0, or shows whether a shuffle has been stored at all.
    ''' </summary>
    Public Shared intRandJSlot1 As Integer
    ''' <summary>
    ''' Formatters that act on the Serializable attribute, such as BinaryFormatter, copy instance
    ''' fields only. Storage declares none, so serializing an instance writes none of the slot,
    ''' score or option values. Deserializing one leaves the Shared fields as they already are in
    ''' the running domain.
    ''' </summary>
    Public Property RandJSlot2() As Integer
        Get
            Return intRandJSlot2
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot2 = Value
        End Set
    End Property
    ''' <summary>
    ''' Because the field is Public, code can write Storage.intRandJSlot2 without going through
    ''' RandJSlot2. Both routes reach the same storage. A check added inside the setter would
    ''' therefore not cover writes made straight to the field, and those writes would also skip
    ''' anything else the setter came to do.
    ''' </summary>
    Public Shared intRandJSlot2 As Integer
    Public Property RandJSlot3() As Integer
        Get
            Return intRandJSlot3
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot3 = Value
        End Set
    End Property
    Public Shared intRandJSlot3 As Integer
    ''' <summary>
    ''' Each property must point at the field with its own number: RandJSlot4 at intRandJSlot4,
    ''' RandJSlot5 at intRandJSlot5, and so on. If a copied block kept the wrong field name, two
    ''' properties would share one value, and writing either would silently overwrite the other.
    ''' </summary>
    Public Property RandJSlot4() As Integer
        Get
            Return intRandJSlot4
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot4 = Value
        End Set
    End Property
    Public Shared intRandJSlot4 As Integer
    ''' <summary>
    ''' No lock guards these fields. A single Integer read or write happens in one step in .NET, but
    ''' a swap needs several. Say slot 5 holds 10 and slot 6 holds 20, and they are swapped through
    ''' a temporary. The first write sets RandJSlot5 to 20, and until RandJSlot6 is written back as
    ''' 10, other code can read 20 from both slots.
    ''' </summary>
    Public Property RandJSlot5() As Integer
        Get
            Return intRandJSlot5
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot5 = Value
        End Set
    End Property
    Public Shared intRandJSlot5 As Integer
    Public Property RandJSlot6() As Integer
        Get
            Return intRandJSlot6
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot6 = Value
        End Set
    End Property
    Public Shared intRandJSlot6 As Integer
    Public Property RandJSlot7() As Integer
        Get
            Return intRandJSlot7
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot7 = Value
        End Set
    End Property
    Public Shared intRandJSlot7 As Integer
    Public Property RandJSlot8() As Integer
        Get
            Return intRandJSlot8
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot8 = Value
        End Set
    End Property
    Public Shared intRandJSlot8 As Integer
    Public Property RandJSlot9() As Integer
        Get
            Return intRandJSlot9
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot9 = Value
        End Set
    End Property
    Public Shared intRandJSlot9 As Integer
    ''' <summary>
    ''' No method here clears or reloads the slots as a group. Starting a fresh shuffle means
    ''' writing all ninety properties one by one. Any slot left unwritten keeps its value from the
    ''' earlier arrangement rather than going back to 0.
    ''' </summary>
    Public Property RandJSlot10() As Integer
        Get
            Return intRandJSlot10
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot10 = Value
        End Set
    End Property
    Public Shared intRandJSlot10 As Integer
    Public Property RandJSlot11() As Integer
        Get
            Return intRandJSlot11
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot11 = Value
        End Set
    End Property
    Public Shared intRandJSlot11 As Integer
    Public Property RandJSlot12() As Integer
        Get
            Return intRandJSlot12
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot12 = Value
        End Set
    End Property
    Public Shared intRandJSlot12 As Integer
    Public Property RandJSlot13() As Integer
        Get
            Return intRandJSlot13
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot13 = Value
        End Set
    End Property
    Public Shared intRandJSlot13 As Integer
    Public Property RandJSlot14() As Integer
        Get
            Return intRandJSlot14
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot14 = Value
        End Set
    End Property
    Public Shared intRandJSlot14 As Integer
    Public Property RandJSlot15() As Integer
        Get
            Return intRandJSlot15
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot15 = Value
        End Set
    End Property
    Public Shared intRandJSlot15 As Integer
    Public Property RandJSlot16() As Integer
        Get
            Return intRandJSlot16
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot16 = Value
        End Set
    End Property
    Public Shared intRandJSlot16 As Integer
    Public Property RandJSlot17() As Integer
        Get
            Return intRandJSlot17
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot17 = Value
        End Set
    End Property
    Public Shared intRandJSlot17 As Integer
    Public Property RandJSlot18() As Integer
        Get
            Return intRandJSlot18
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot18 = Value
        End Set
    End Property
    Public Shared intRandJSlot18 As Integer
    Public Property RandJSlot19() As Integer
        Get
            Return intRandJSlot19
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot19 = Value
        End Set
    End Property
    Public Shared intRandJSlot19 As Integer
    Public Property RandJSlot20() As Integer
        Get
            Return intRandJSlot20
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot20 = Value
        End Set
    End Property
    Public Shared intRandJSlot20 As Integer
    ''' <summary>
    ''' The properties belong to instances, so reading a slot needs some Storage object even though
    ''' none of its state is per-object. A throwaway New Storage gives the same value as one held
    ''' for the whole game, and dropping an instance loses nothing.
    ''' </summary>
    Public Property RandJSlot21() As Integer
        Get
            Return intRandJSlot21
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot21 = Value
        End Set
    End Property
    Public Shared intRandJSlot21 As Integer
    Public Property RandJSlot22() As Integer
        Get
            Return intRandJSlot22
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot22 = Value
        End Set
    End Property
    Public Shared intRandJSlot22 As Integer
    Public Property RandJSlot23() As Integer
        Get
            Return intRandJSlot23
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot23 = Value
        End Set
    End Property
    Public Shared intRandJSlot23 As Integer
    Public Property RandJSlot24() As Integer
        Get
            Return intRandJSlot24
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot24 = Value
        End Set
    End Property
    Public Shared intRandJSlot24 As Integer
    Public Property RandJSlot25() As Integer
        Get
            Return intRandJSlot25
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot25 = Value
        End Set
    End Property
    Public Shared intRandJSlot25 As Integer
    Public Property RandJSlot26() As Integer
        Get
            Return intRandJSlot26
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot26 = Value
        End Set
    End Property
    Public Shared intRandJSlot26 As Integer
    Public Property RandJSlot27() As Integer
        Get
            Return intRandJSlot27
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot27 = Value
        End Set
    End Property
    Public Shared intRandJSlot27 As Integer
    Public Property RandJSlot28() As Integer
        Get
            Return intRandJSlot28
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot28 = Value
        End Set
    End Property
    Public Shared intRandJSlot28 As Integer
    Public Property RandJSlot29() As Integer
        Get
            Return intRandJSlot29
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot29 = Value
        End Set
    End Property
    Public Shared intRandJSlot29 As Integer
    Public Property RandJSlot30() As Integer
        Get
            Return intRandJSlot30
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot30 = Value
        End Set
    End Property
    Public Shared intRandJSlot30 As Integer
    Public Property RandJSlot31() As Integer
        Get
            Return intRandJSlot31
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot31 = Value
        End Set
    End Property
    Public Shared intRandJSlot31 As Integer
    ''' <summary>
    ''' Reading a slot costs one field read, with no caching, lookup or computation behind it. A
    ''' read changes nothing, so callers can read the slots as often as they like without side
    ''' effects.
    ''' </summary>
    Public Property RandJSlot32() As Integer
        Get
            Return intRandJSlot32
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot32 = Value
        End Set
    End Property
    Public Shared intRandJSlot32 As Integer
    Public Property RandJSlot33() As Integer
        Get
            Return intRandJSlot33
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot33 = Value
        End Set
    End Property
    Public Shared intRandJSlot33 As Integer
    Public Property RandJSlot34() As Integer
        Get
            Return intRandJSlot34
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot34 = Value
        End Set
    End Property
    Public Shared intRandJSlot34 As Integer
    Public Property RandJSlot35() As Integer
        Get
            Return intRandJSlot35
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot35 = Value
        End Set
    End Property
    Public Shared intRandJSlot35 As Integer
    Public Property RandJSlot36() As Integer
        Get
            Return intRandJSlot36
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot36 = Value
        End Set
    End Property
    Public Shared intRandJSlot36 As Integer
    Public Property RandJSlot37() As Integer
        Get
            Return intRandJSlot37
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot37 = Value
        End Set
    End Property
    Public Shared intRandJSlot37 As Integer
    Public Property RandJSlot38() As Integer
        Get
            Return intRandJSlot38
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot38 = Value
        End Set
    End Property
    Public Shared intRandJSlot38 As Integer
    Public Property RandJSlot39() As Integer
        Get
            Return intRandJSlot39
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot39 = Value
        End Set
    End Property
    Public Shared intRandJSlot39 As Integer
    Public Property RandJSlot40() As Integer
        Get
            Return intRandJSlot40
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot40 = Value
        End Set
    End Property
    Public Shared intRandJSlot40 As Integer
    Public Property RandJSlot41() As Integer
        Get
            Return intRandJSlot41
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot41 = Value
        End Set
    End Property
    Public Shared intRandJSlot41 As Integer
    Public Property RandJSlot42() As Integer
        Get
            Return intRandJSlot42
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot42 = Value
        End Set
    End Property
    Public Shared intRandJSlot42 As Integer
    Public Property RandJSlot43() As Integer
        Get
            Return intRandJSlot43
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot43 = Value
        End Set
    End Property
    Public Shared intRandJSlot43 As Integer
    Public Property RandJSlot44() As Integer
        Get
            Return intRandJSlot44
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot44 = Value
        End Set
    End Property
    Public Shared intRandJSlot44 As Integer
    Public Property RandJSlot45() As Integer
        Get
            Return intRandJSlot45
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot45 = Value
        End Set
    End Property
    Public Shared intRandJSlot45 As Integer
    Public Property RandJSlot46() As Integer
        Get
            Return intRandJSlot46
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot46 = Value
        End Set
    End Property
    Public Shared intRandJSlot46 As Integer
    Public Property RandJSlot47() As Integer
        Get
            Return intRandJSlot47
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot47 = Value
        End Set
    End Property
    Public Shared intRandJSlot47 As Integer
    Public Property RandJSlot48() As Integer
        Get
            Return intRandJSlot48
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot48 = Value
        End Set
    End Property
    Public Shared intRandJSlot48 As Integer
    Public Property RandJSlot49() As Integer
        Get
            Return intRandJSlot49
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot49 = Value
        End Set
    End Property
    Public Shared intRandJSlot49 As Integer
    ''' <summary>
    ''' A value stored here comes back unchanged, sign and all. Writing -3 to RandJSlot50 and
    ''' reading it returns -3, and writing 500 returns 500. Code that uses a slot as a position or
    ''' index must bound it before use, since this property passes any value through.
    ''' </summary>
    Public Property RandJSlot50() As Integer
        Get
            Return intRandJSlot50
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot50 = Value
        End Set
    End Property
    Public Shared intRandJSlot50 As Integer
    Public Property RandJSlot51() As Integer
        Get
            Return intRandJSlot51
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot51 = Value
        End Set
    End Property
    Public Shared intRandJSlot51 As Integer
    Public Property RandJSlot52() As Integer
        Get
            Return intRandJSlot52
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot52 = Value
        End Set
    End Property
    Public Shared intRandJSlot52 As Integer
    Public Property RandJSlot53() As Integer
        Get
            Return intRandJSlot53
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot53 = Value
        End Set
    End Property
    Public Shared intRandJSlot53 As Integer
    Public Property RandJSlot54() As Integer
        Get
            Return intRandJSlot54
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot54 = Value
        End Set
    End Property
    Public Shared intRandJSlot54 As Integer
    Public Property RandJSlot55() As Integer
        Get
            Return intRandJSlot55
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot55 = Value
        End Set
    End Property
    Public Shared intRandJSlot55 As Integer
    Public Property RandJSlot56() As Integer
        Get
            Return intRandJSlot56
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot56 = Value
        End Set
    End Property
    Public Shared intRandJSlot56 As Integer
    Public Property RandJSlot57() As Integer
        Get
            Return intRandJSlot57
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot57 = Value
        End Set
    End Property
    Public Shared intRandJSlot57 As Integer
    Public Property RandJSlot58() As Integer
        Get
            Return intRandJSlot58
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot58 = Value
        End Set
    End Property
    Public Shared intRandJSlot58 As Integer
    Public Property RandJSlot59() As Integer
        Get
            Return intRandJSlot59
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot59 = Value
        End Set
    End Property
    Public Shared intRandJSlot59 As Integer
    Public Property RandJSlot60() As Integer
        Get
            Return intRandJSlot60
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot60 = Value
        End Set
    End Property
    Public Shared intRandJSlot60 As Integer
    Public Property RandJSlot61() As Integer
        Get
            Return intRandJSlot61
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot61 = Value
        End Set
    End Property
    Public Shared intRandJSlot61 As Integer
    Public Property RandJSlot62() As Integer
        Get
            Return intRandJSlot62
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot62 = Value
        End Set
    End Property
    Public Shared intRandJSlot62 As Integer
    Public Property RandJSlot63() As Integer
        Get
            Return intRandJSlot63
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot63 = Value
        End Set
    End Property
    Public Shared intRandJSlot63 As Integer
    Public Property RandJSlot64() As Integer
        Get
            Return intRandJSlot64
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot64 = Value
        End Set
    End Property
    Public Shared intRandJSlot64 As Integer
    Public Property RandJSlot65() As Integer
        Get
            Return intRandJSlot65
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot65 = Value
        End Set
    End Property
    Public Shared intRandJSlot65 As Integer
    Public Property RandJSlot66() As Integer
        Get
            Return intRandJSlot66
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot66 = Value
        End Set
    End Property
    Public Shared intRandJSlot66 As Integer
    Public Property RandJSlot67() As Integer
        Get
            Return intRandJSlot67
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot67 = Value
        End Set
    End Property
    Public Shared intRandJSlot67 As Integer
    Public Property RandJSlot68() As Integer
        Get
            Return intRandJSlot68
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot68 = Value
        End Set
    End Property
    Public Shared intRandJSlot68 As Integer
    Public Property RandJSlot69() As Integer
        Get
            Return intRandJSlot69
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot69 = Value
        End Set
    End Property
    Public Shared intRandJSlot69 As Integer
    Public Property RandJSlot70() As Integer
        Get
            Return intRandJSlot70
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot70 = Value
        End Set
    End Property
    Public Shared intRandJSlot70 As Integer
    Public Property RandJSlot71() As Integer
        Get
            Return intRandJSlot71
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot71 = Value
        End Set
    End Property
    Public Shared intRandJSlot71 As Integer
    Public Property RandJSlot72() As Integer
        Get
            Return intRandJSlot72
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot72 = Value
        End Set
    End Property
    Public Shared intRandJSlot72 As Integer
    Public Property RandJSlot73() As Integer
        Get
            Return intRandJSlot73
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot73 = Value
        End Set
    End Property
    Public Shared intRandJSlot73 As Integer
    Public Property RandJSlot74() As Integer
        Get
            Return intRandJSlot74
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot74 = Value
        End Set
    End Property
    Public Shared intRandJSlot74 As Integer
    Public Property RandJSlot75() As Integer
        Get
            Return intRandJSlot75
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot75 = Value
        End Set
    End Property
    Public Shared intRandJSlot75 As Integer
    Public Property RandJSlot76() As Integer
        Get
            Return intRandJSlot76
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot76 = Value
        End Set
    End Property
    Public Shared intRandJSlot76 As Integer
    Public Property RandJSlot77() As Integer
        Get
            Return intRandJSlot77
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot77 = Value
        End Set
    End Property
    Public Shared intRandJSlot77 As Integer
    Public Property RandJSlot78() As Integer
        Get
            Return intRandJSlot78
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot78 = Value
        End Set
    End Property
    Public Shared intRandJSlot78 As Integer
    Public Property RandJSlot79() As Integer
        Get
            Return intRandJSlot79
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot79 = Value
        End Set
    End Property
    Public Shared intRandJSlot79 As Integer
    Public Property RandJSlot80() As Integer
        Get
            Return intRandJSlot80
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot80 = Value
        End Set
    End Property
    Public Shared intRandJSlot80 As Integer
    Public Property RandJSlot81() As Integer
        Get
            Return intRandJSlot81
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot81 = Value
        End Set
    End Property
    Public Shared intRandJSlot81 As Integer
    Public Property RandJSlot82() As Integer
        Get
            Return intRandJSlot82
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot82 = Value
        End Set
    End Property
    Public Shared intRandJSlot82 As Integer
    Public Property RandJSlot83() As Integer
        Get
            Return intRandJSlot83
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot83 = Value
        End Set
    End Property
    Public Shared intRandJSlot83 As Integer
    Public Property RandJSlot84() As Integer
        Get
            Return intRandJSlot84
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot84 = Value
        End Set
    End Property
    Public Shared intRandJSlot84 As Integer
    Public Property RandJSlot85() As Integer
        Get
            Return intRandJSlot85
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot85 = Value
        End Set
    End Property
    Public Shared intRandJSlot85 As Integer
    Public Property RandJSlot86() As Integer
        Get
            Return intRandJSlot86
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot86 = Value
        End Set
    End Property
    Public Shared intRandJSlot86 As Integer
    Public Property RandJSlot87() As Integer
        Get
            Return intRandJSlot87
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot87 = Value
        End Set
    End Property
    Public Shared intRandJSlot87 As Integer
    Public Property RandJSlot88() As Integer
        Get
            Return intRandJSlot88
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot88 = Value
        End Set
    End Property
    Public Shared intRandJSlot88 As Integer
    Public Property RandJSlot89() As Integer
        Get
            Return intRandJSlot89
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot89 = Value
        End Set
    End Property
    Public Shared intRandJSlot89 As Integer
    Public Property RandJSlot90() As Integer
        Get
            Return intRandJSlot90
        End Get
        Set(ByVal Value As Integer)
            intRandJSlot90 = Value
        End Set
    End Property
    ''' <summary>
    ''' No array or loop sits behind these properties. A ninety-first slot needs its own property
    ''' and Shared field, and code that reads the slots by name will not see it.
    ''' </summary>
    Public Shared intRandJSlot90 As Integer
#End Region

#Region "Game Information"
    ''' <summary>
    ''' This is a plain Integer with no range check, and it reads 0 until set.
    ''' </summary>
    Public Shared intBlastJewel As Integer
    ''' <summary>
    ''' BlastJewel holds only the number last written. It is not tied to Score, Level or any slot,
    ''' so changing it leaves those values as they were, and changing them leaves BlastJewel alone.
    ''' </summary>
    Public Property BlastJewel() As Integer
        Get
            Return intBlastJewel
        End Get
        Set(ByVal value As Integer)
            intBlastJewel = value
        End Set
    End Property

    ''' <summary>
    ''' Score accepts any Integer, negatives included, up to 2,147,483,647. VB integer arithmetic
    ''' that goes past that raises OverflowException unless overflow checks are turned off. Adding
    ''' to a Score near the top therefore fails in the caller instead of wrapping.
    ''' </summary>
    Public Shared intScore As Integer
    ''' <summary>
    ''' In VB, Score += 50 on an instance becomes a get of intScore, an addition, and a set. With
    ''' Score at 1,000, the set stores 1,050. The get and the set are separate calls with nothing
    ''' holding the field between them, so another write that lands in between is replaced by the
    ''' set.
    ''' </summary>
    Public Property Score() As Integer
        Get
            Return intScore
        End Get
        Set(ByVal value As Integer)
            intScore = value
        End Set
    End Property

    ''' <summary>
    ''' Level reads 0 until first set. Nothing here starts it at 1 or puts an upper bound on it.
    ''' </summary>
    Public Shared intLevel As Integer
    ''' <summary>
    ''' Level and LevelTime are separate fields. Changing Level does not recompute LevelTime, so a
    ''' caller that ties a time limit to the level has to write both, in whatever order its readers
    ''' expect.
    ''' </summary>
    Public Property Level() As Integer
        Get
            Return intLevel
        End Get
        Set(ByVal value As Integer)
            intLevel = value
        End Set
    End Property

    ''' <summary>
    ''' LevelTime is a bare Integer with no range check. It is separate from TimerMinValue and
    ''' TimerSecValue, and setting one does not change the others.
    ''' </summary>
    Public Shared intLevelTime As Integer
    ''' <summary>
    ''' The class stores no unit for LevelTime. Whatever unit the callers agree on, the number comes
    ''' back exactly as written, so a caller that mixes seconds and minutes gets no conversion or
    ''' error from here.
    ''' </summary>
    Public Property LevelTime() As Integer
        Get
            Return intLevelTime
        End Get
        Set(ByVal value As Integer)
            intLevelTime = value
        End Set
    End Property

    ''' <summary>
    ''' OldGame is only a flag. Setting it does not save or restore the slot, score or level values,
    ''' which stay as last written to their Shared fields.
    ''' </summary>
    Public Shared bolOldGame As Boolean
    ''' <summary>
    ''' OldGame begins False. Because its field is Shared, setting it through any instance changes
    ''' what every instance reads for the rest of the run.
    ''' </summary>
    Public Property OldGame() As Boolean
        Get
            Return bolOldGame
        End Get
        Set(ByVal value As Boolean)
            bolOldGame = value
        End Set
    End Property

#End Region

#Region "Sound Option"
    ''' <summary>
    ''' Both sound flags start False, the Boolean default, until something sets them. They only
    ''' record a choice; nothing in this class starts or stops playback.
    ''' </summary>
    Public Shared bolsoundFX As Boolean
    ''' <summary>
    ''' VB identifiers are not case-sensitive, so bolsoundFX names the same field however its case
    ''' is written elsewhere. A new member differing from it only in case would clash with it
    ''' instead of becoming a separate field.
    ''' </summary>
    Public Property SoundFX() As Boolean
        Get
            Return bolsoundFX
        End Get
        Set(ByVal value As Boolean)
            bolsoundFX = value
        End Set
    End Property

    ''' <summary>
    ''' BackgroundMusic and SoundFX are independent, so all four on and off combinations can be
    ''' stored. Turning one off leaves the other as it was.
    ''' </summary>
    Public Shared bolBackgroundMusic As Boolean
    Public Property BackgroundMusic() As Boolean
        Get
            Return bolBackgroundMusic
        End Get
        Set(ByVal value As Boolean)
            bolBackgroundMusic = value
        End Set
    End Property
#End Region

#Region "Timer Option"
    ''' <summary>
    ''' TimerOff, TimerNormal and TimerHard are three independent flags, not one setting. This class
    ''' allows any combination to be True at once, including all three or none. Keeping exactly one
    ''' set is up to the code that writes them. All three start False.
    ''' </summary>
    Public Shared bolTimerOff As Boolean
    ''' <summary>
    ''' Setting TimerHard to True leaves TimerOff and TimerNormal holding whatever they held before.
    ''' If TimerNormal was already True, both read True afterwards. Switching modes therefore takes
    ''' a write of True to the new flag and False to each of the other two.
    ''' </summary>
    Public Property TimerOff() As Boolean
        Get
            Return bolTimerOff
        End Get
        Set(ByVal value As Boolean)
            bolTimerOff = value
        End Set
    End Property

    Public Shared bolTimerNormal As Boolean
    Public Property TimerNormal() As Boolean
        Get
            Return bolTimerNormal
        End Get
        Set(ByVal value As Boolean)
            bolTimerNormal = value
        End Set
    End Property

    Public Shared bolTimerHard As Boolean
    Public Property TimerHard() As Boolean
        Get
            Return bolTimerHard
        End Get
        Set(ByVal value As Boolean)
            bolTimerHard = value
        End Set
    End Property

    ''' <summary>
    ''' Minutes and seconds are stored separately and never normalised. Writing 90 to TimerSecValue
    ''' keeps 90 rather than becoming 1 minute 30. Negative values are accepted as well.
    ''' </summary>
    Public Shared intTimerMinValue As Integer
    ''' <summary>
    ''' A caller that needs one total in seconds has to combine the two parts itself. Minutes 2 and
    ''' seconds 90 give 2 * 60 + 90 = 210. Minutes 0 and seconds 0 give 0, which is also what both
    ''' fields read before anything sets them.
    ''' </summary>
    Public Property TimerMinValue() As Integer
        Get
            Return intTimerMinValue
        End Get
        Set(ByVal value As Integer)
            intTimerMinValue = value
        End Set
    End Property

    Public Shared intTimerSecValue As Integer
    ''' <summary>
    ''' Nothing links these timer values to the three timer flags. TimerMinValue and TimerSecValue
    ''' keep their numbers even while TimerOff is True, and setting a flag neither clears nor fills
    ''' them.
    ''' </summary>
    Public Property TimerSecValue() As Integer
        Get
            Return intTimerSecValue
        End Get
        Set(ByVal value As Integer)
            ' The new value is seen by every reader at once, because this setter writes the same
            ' Shared field the getter reads and nothing is buffered per instance.
            intTimerSecValue = value
        End Set
    End Property
#End Region

End Class
