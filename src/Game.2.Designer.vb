Partial Class Game
    Inherits System.Windows.Forms.Form

    Friend WithEvents btnOptions As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pbBlastJewel As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_2 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_3 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_5 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_6 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_11 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_16 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_21 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_7 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_8 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_9 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_10 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_12 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_13 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_14 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_15 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_17 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_18 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_19 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_20 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_22 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_23 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_24 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_25 As System.Windows.Forms.PictureBox
    Friend WithEvents ScoreProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents JewelTimer As System.Windows.Forms.Timer
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Jewel_26 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_27 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_28 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_29 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_30 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_31 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_32 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_33 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_34 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_35 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_36 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_37 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_38 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_39 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_40 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_50 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_49 As System.Windows.Forms.PictureBox
    Friend WithEvents Jewel_48 As System.Windows.Forms.PictureBox

End Class
