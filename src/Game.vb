<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Game
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form release its handle even if disposing the component list
        ' throws.
        Try
            ' Components are only touched when disposing is True; during finalization they may
            ' already be finalized.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GameTimer As System.Windows.Forms.Timer
    Friend WithEvents btnClose As System.Windows.Forms.PictureBox
    Friend WithEvents tbScore As System.Windows.Forms.Label
    Friend WithEvents tbJewelTimer As System.Windows.Forms.Label
    Friend WithEvents tbLevel As System.Windows.Forms.Label

    'Dimension form variables
    Dim Storage As New Storage 'Stores data and options and other crap
    ''' <summary>
    ''' Field initializers run before the constructor body, so these exist before any control does.
    ''' </summary>
    Dim Rand As New System.Random() 'To create new random numbers for grid
    ''' <summary>
    ''' On .NET Framework a parameterless Random is seeded from the tick count, so this and Rand,
    ''' built in the same tick, give the same sequence.
    ''' </summary>
    Dim NRand As New System.Random() 'To create new random numbers for grid
    ''' <summary>
    ''' Starts at 0 until code assigns it.
    ''' </summary>
    Dim BlastJewel As Integer 'used to blast jewels

    'dimension Jewel slots
    Dim JSlot1, JSlot2, JSlot3, JSlot4, JSlot5, JSlot6, JSlot7, JSlot8, JSlot9, JSlot10, JSlot11, JSlot12, JSlot13, JSlot14, JSlot15, JSlot16, JSlot17, JSlot18, JSlot19, JSlot20, JSlot21, JSlot22, JSlot23, JSlot24, JSlot25, JSlot26, JSlot27, JSlot28, JSlot29 As Integer
    ''' <summary>
    ''' Every name in a list takes the trailing As Integer, so all ninety slots are Integer and
    ''' start at 0.
    ''' </summary>
    Dim JSlot30, JSlot31, JSlot32, JSlot33, JSlot34, JSlot35, JSlot36, JSlot37, JSlot38, JSlot39, JSlot40, JSlot41, JSlot42, JSlot43, JSlot44, JSlot45, JSlot46, JSlot47, JSlot48, JSlot49, JSlot50, JSlot51, JSlot52, JSlot53, JSlot54 As Integer
    Dim JSlot55, JSlot56, JSlot57, JSlot58, JSlot59, JSlot60, JSlot61, JSlot62, JSlot63, JSlot64, JSlot65, JSlot66, JSlot67, JSlot68, JSlot69, JSlot70, JSlot71, JSlot72, JSlot73, JSlot74, JSlot75, JSlot76, JSlot77, JSlot78, JSlot79 As Integer
    Dim JSlot80, JSlot81, JSlot82, JSlot83, JSlot84, JSlot85, JSlot86, JSlot87, JSlot88, JSlot89, JSlot90 As Integer
    Dim JewelTicks As Integer = 5

    ''' <summary>
    ''' Controls are Nothing until InitializeComponent returns, so nothing above may use them in its
    ''' initializer.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
