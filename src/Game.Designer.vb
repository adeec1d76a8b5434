Partial Class Game
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Game))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ScoreProgressBar = New System.Windows.Forms.ProgressBar()
        Me.JewelTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.GameTimer = New System.Windows.Forms.Timer(Me.components)
        Me.btnOptions = New System.Windows.Forms.PictureBox()
        Me.Jewel_90 = New System.Windows.Forms.PictureBox()
        Me.Jewel_89 = New System.Windows.Forms.PictureBox()
        Me.Jewel_88 = New System.Windows.Forms.PictureBox()
        Me.Jewel_87 = New System.Windows.Forms.PictureBox()
        Me.Jewel_86 = New System.Windows.Forms.PictureBox()
        Me.Jewel_85 = New System.Windows.Forms.PictureBox()
        Me.Jewel_84 = New System.Windows.Forms.PictureBox()
        Me.Jewel_83 = New System.Windows.Forms.PictureBox()
        Me.Jewel_82 = New System.Windows.Forms.PictureBox()
        Me.Jewel_81 = New System.Windows.Forms.PictureBox()
        Me.Jewel_80 = New System.Windows.Forms.PictureBox()
        Me.Jewel_79 = New System.Windows.Forms.PictureBox()
        Me.Jewel_78 = New System.Windows.Forms.PictureBox()
        Me.Jewel_77 = New System.Windows.Forms.PictureBox()
        Me.Jewel_76 = New System.Windows.Forms.PictureBox()
        Me.Jewel_75 = New System.Windows.Forms.PictureBox()
        Me.Jewel_74 = New System.Windows.Forms.PictureBox()
        Me.Jewel_73 = New System.Windows.Forms.PictureBox()
        Me.Jewel_72 = New System.Windows.Forms.PictureBox()
        Me.Jewel_71 = New System.Windows.Forms.PictureBox()
        Me.Jewel_70 = New System.Windows.Forms.PictureBox()
        Me.Jewel_69 = New System.Windows.Forms.PictureBox()
        Me.Jewel_68 = New System.Windows.Forms.PictureBox()
        Me.Jewel_67 = New System.Windows.Forms.PictureBox()
        Me.Jewel_66 = New System.Windows.Forms.PictureBox()
        Me.Jewel_65 = New System.Windows.Forms.PictureBox()
        Me.Jewel_64 = New System.Windows.Forms.PictureBox()
        Me.Jewel_63 = New System.Windows.Forms.PictureBox()
        Me.Jewel_62 = New System.Windows.Forms.PictureBox()
        Me.Jewel_61 = New System.Windows.Forms.PictureBox()
        Me.Jewel_60 = New System.Windows.Forms.PictureBox()
        Me.Jewel_59 = New System.Windows.Forms.PictureBox()
        Me.Jewel_58 = New System.Windows.Forms.PictureBox()
        Me.Jewel_57 = New System.Windows.Forms.PictureBox()
        Me.Jewel_56 = New System.Windows.Forms.PictureBox()
        Me.Jewel_55 = New System.Windows.Forms.PictureBox()
        Me.Jewel_54 = New System.Windows.Forms.PictureBox()
        Me.Jewel_53 = New System.Windows.Forms.PictureBox()
        Me.Jewel_52 = New System.Windows.Forms.PictureBox()
        Me.Jewel_51 = New System.Windows.Forms.PictureBox()
        Me.Jewel_50 = New System.Windows.Forms.PictureBox()
        Me.Jewel_49 = New System.Windows.Forms.PictureBox()
        Me.Jewel_48 = New System.Windows.Forms.PictureBox()
        Me.Jewel_47 = New System.Windows.Forms.PictureBox()
        Me.Jewel_46 = New System.Windows.Forms.PictureBox()
        Me.Jewel_45 = New System.Windows.Forms.PictureBox()
        Me.Jewel_44 = New System.Windows.Forms.PictureBox()
        Me.Jewel_43 = New System.Windows.Forms.PictureBox()
        Me.Jewel_42 = New System.Windows.Forms.PictureBox()
        Me.Jewel_41 = New System.Windows.Forms.PictureBox()
        Me.Jewel_40 = New System.Windows.Forms.PictureBox()
        Me.Jewel_39 = New System.Windows.Forms.PictureBox()
        Me.Jewel_38 = New System.Windows.Forms.PictureBox()
        Me.Jewel_37 = New System.Windows.Forms.PictureBox()
        Me.Jewel_36 = New System.Windows.Forms.PictureBox()
        Me.Jewel_35 = New System.Windows.Forms.PictureBox()
        Me.Jewel_34 = New System.Windows.Forms.PictureBox()
        Me.Jewel_33 = New System.Windows.Forms.PictureBox()
        Me.Jewel_32 = New System.Windows.Forms.PictureBox()
        Me.Jewel_31 = New System.Windows.Forms.PictureBox()
        Me.Jewel_30 = New System.Windows.Forms.PictureBox()
        Me.Jewel_29 = New System.Windows.Forms.PictureBox()
        Me.Jewel_28 = New System.Windows.Forms.PictureBox()
        Me.Jewel_27 = New System.Windows.Forms.PictureBox()
        Me.Jewel_26 = New System.Windows.Forms.PictureBox()
        Me.Jewel_25 = New System.Windows.Forms.PictureBox()
        Me.Jewel_24 = New System.Windows.Forms.PictureBox()
        Me.Jewel_23 = New System.Windows.Forms.PictureBox()
        Me.Jewel_22 = New System.Windows.Forms.PictureBox()
        Me.Jewel_20 = New System.Windows.Forms.PictureBox()
        Me.Jewel_19 = New System.Windows.Forms.PictureBox()
        Me.Jewel_18 = New System.Windows.Forms.PictureBox()
        Me.Jewel_17 = New System.Windows.Forms.PictureBox()
        Me.Jewel_15 = New System.Windows.Forms.PictureBox()
        Me.Jewel_14 = New System.Windows.Forms.PictureBox()
        Me.Jewel_13 = New System.Windows.Forms.PictureBox()
        Me.Jewel_12 = New System.Windows.Forms.PictureBox()
        Me.Jewel_10 = New System.Windows.Forms.PictureBox()
        Me.Jewel_9 = New System.Windows.Forms.PictureBox()
        Me.Jewel_8 = New System.Windows.Forms.PictureBox()
        Me.Jewel_7 = New System.Windows.Forms.PictureBox()
        Me.Jewel_21 = New System.Windows.Forms.PictureBox()
        Me.Jewel_16 = New System.Windows.Forms.PictureBox()
        Me.Jewel_11 = New System.Windows.Forms.PictureBox()
        Me.Jewel_6 = New System.Windows.Forms.PictureBox()
        Me.Jewel_5 = New System.Windows.Forms.PictureBox()
        Me.Jewel_4 = New System.Windows.Forms.PictureBox()
        Me.Jewel_3 = New System.Windows.Forms.PictureBox()
        Me.Jewel_2 = New System.Windows.Forms.PictureBox()
        Me.Jewel_1 = New System.Windows.Forms.PictureBox()
        Me.pbBlastJewel = New System.Windows.Forms.PictureBox()
        Me.btnClose = New System.Windows.Forms.PictureBox()
        Me.tbScore = New System.Windows.Forms.Label()
        Me.tbJewelTimer = New System.Windows.Forms.Label()
        Me.tbLevel = New System.Windows.Forms.Label()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_84, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_79, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_77, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_63, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Jewel_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbBlastJewel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(110, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 31)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Jewel"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(109, 259)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 31)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Score"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(110, 351)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 31)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Timer"
        '
        'ScoreProgressBar
        '
        Me.ScoreProgressBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScoreProgressBar.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ScoreProgressBar.ForeColor = System.Drawing.Color.GreenYellow
        Me.ScoreProgressBar.Location = New System.Drawing.Point(292, 677)
        Me.ScoreProgressBar.Name = "ScoreProgressBar"
        Me.ScoreProgressBar.Size = New System.Drawing.Size(604, 26)
        Me.ScoreProgressBar.TabIndex = 39
        '
        'JewelTimer
        '
        Me.JewelTimer.Interval = 1000
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(112, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 31)
        Me.Label4.TabIndex = 41
        Me.Label4.Text = "Level"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(165, 677)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(10, 10)
        Me.AxWindowsMediaPlayer1.TabIndex = 109
        '
        'GameTimer
        '
        Me.GameTimer.Interval = 1000
        '
        'btnOptions
        '
        Me.btnOptions.BackColor = System.Drawing.Color.Transparent
        Me.btnOptions.BackgroundImage = My.Resources.Resources.Options
        Me.btnOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOptions.Location = New System.Drawing.Point(118, 616)
        Me.btnOptions.Name = "btnOptions"
        Me.btnOptions.Size = New System.Drawing.Size(101, 101)
        Me.btnOptions.TabIndex = 2
        Me.btnOptions.TabStop = False
        '
        'Jewel_90
        '
        Me.Jewel_90.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_90.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_90.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_90.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_90.Location = New System.Drawing.Point(829, 554)
        Me.Jewel_90.Name = "Jewel_90"
        Me.Jewel_90.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_90.TabIndex = 107
        Me.Jewel_90.TabStop = False
        '
        'Jewel_89
        '
        Me.Jewel_89.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_89.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_89.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_89.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_89.Location = New System.Drawing.Point(771, 554)
        Me.Jewel_89.Name = "Jewel_89"
        Me.Jewel_89.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_89.TabIndex = 106
        Me.Jewel_89.TabStop = False
        '
        'Jewel_88
        '
        Me.Jewel_88.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_88.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_88.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_88.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_88.Location = New System.Drawing.Point(713, 554)
        Me.Jewel_88.Name = "Jewel_88"
        Me.Jewel_88.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_88.TabIndex = 105
        Me.Jewel_88.TabStop = False
        '
        'Jewel_87
        '
        Me.Jewel_87.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_87.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_87.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_87.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_87.Location = New System.Drawing.Point(655, 554)
        Me.Jewel_87.Name = "Jewel_87"
        Me.Jewel_87.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_87.TabIndex = 104
        Me.Jewel_87.TabStop = False
        '
        'Jewel_86
        '
        Me.Jewel_86.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_86.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_86.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_86.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_86.Location = New System.Drawing.Point(597, 554)
        Me.Jewel_86.Name = "Jewel_86"
        Me.Jewel_86.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_86.TabIndex = 103
        Me.Jewel_86.TabStop = False
        '
        'Jewel_85
        '
        Me.Jewel_85.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_85.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_85.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_85.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_85.Location = New System.Drawing.Point(539, 554)
        Me.Jewel_85.Name = "Jewel_85"
        Me.Jewel_85.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_85.TabIndex = 102
        Me.Jewel_85.TabStop = False
        '
        'Jewel_84
        '
        Me.Jewel_84.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_84.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_84.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_84.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_84.Location = New System.Drawing.Point(481, 554)
        Me.Jewel_84.Name = "Jewel_84"
        Me.Jewel_84.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_84.TabIndex = 101
        Me.Jewel_84.TabStop = False
        '
        'Jewel_83
        '
        Me.Jewel_83.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_83.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_83.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_83.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_83.Location = New System.Drawing.Point(423, 554)
        Me.Jewel_83.Name = "Jewel_83"
        Me.Jewel_83.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_83.TabIndex = 100
        Me.Jewel_83.TabStop = False
        '
        'Jewel_82
        '
        Me.Jewel_82.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_82.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_82.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_82.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_82.Location = New System.Drawing.Point(365, 554)
        Me.Jewel_82.Name = "Jewel_82"
        Me.Jewel_82.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_82.TabIndex = 99
        Me.Jewel_82.TabStop = False
        '
        'Jewel_81
        '
        Me.Jewel_81.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_81.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_81.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_81.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_81.Location = New System.Drawing.Point(307, 554)
        Me.Jewel_81.Name = "Jewel_81"
        Me.Jewel_81.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_81.TabIndex = 98
        Me.Jewel_81.TabStop = False
        '
        'Jewel_80
        '
        Me.Jewel_80.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_80.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_80.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_80.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_80.Location = New System.Drawing.Point(829, 495)
        Me.Jewel_80.Name = "Jewel_80"
        Me.Jewel_80.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_80.TabIndex = 97
        Me.Jewel_80.TabStop = False
        '
        'Jewel_79
        '
        Me.Jewel_79.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_79.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_79.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_79.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_79.Location = New System.Drawing.Point(771, 495)
        Me.Jewel_79.Name = "Jewel_79"
        Me.Jewel_79.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_79.TabIndex = 96
        Me.Jewel_79.TabStop = False
        '
        'Jewel_78
        '
        Me.Jewel_78.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_78.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_78.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_78.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_78.Location = New System.Drawing.Point(713, 495)
        Me.Jewel_78.Name = "Jewel_78"
        Me.Jewel_78.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_78.TabIndex = 95
        Me.Jewel_78.TabStop = False
        '
        'Jewel_77
        '
        Me.Jewel_77.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_77.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_77.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_77.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_77.Location = New System.Drawing.Point(655, 495)
        Me.Jewel_77.Name = "Jewel_77"
        Me.Jewel_77.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_77.TabIndex = 94
        Me.Jewel_77.TabStop = False
        '
        'Jewel_76
        '
        Me.Jewel_76.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_76.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_76.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_76.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_76.Location = New System.Drawing.Point(597, 495)
        Me.Jewel_76.Name = "Jewel_76"
        Me.Jewel_76.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_76.TabIndex = 93
        Me.Jewel_76.TabStop = False
        '
        'Jewel_75
        '
        Me.Jewel_75.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_75.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_75.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_75.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_75.Location = New System.Drawing.Point(539, 495)
        Me.Jewel_75.Name = "Jewel_75"
        Me.Jewel_75.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_75.TabIndex = 92
        Me.Jewel_75.TabStop = False
        '
        'Jewel_74
        '
        Me.Jewel_74.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_74.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_74.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_74.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_74.Location = New System.Drawing.Point(481, 495)
        Me.Jewel_74.Name = "Jewel_74"
        Me.Jewel_74.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_74.TabIndex = 91
        Me.Jewel_74.TabStop = False
        '
        'Jewel_73
        '
        Me.Jewel_73.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_73.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_73.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_73.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_73.Location = New System.Drawing.Point(423, 495)
        Me.Jewel_73.Name = "Jewel_73"
        Me.Jewel_73.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_73.TabIndex = 90
        Me.Jewel_73.TabStop = False
        '
        'Jewel_72
        '
        Me.Jewel_72.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_72.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_72.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_72.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_72.Location = New System.Drawing.Point(365, 495)
        Me.Jewel_72.Name = "Jewel_72"
        Me.Jewel_72.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_72.TabIndex = 89
        Me.Jewel_72.TabStop = False
        '
        'Jewel_71
        '
        Me.Jewel_71.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_71.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_71.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_71.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_71.Location = New System.Drawing.Point(307, 495)
        Me.Jewel_71.Name = "Jewel_71"
        Me.Jewel_71.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_71.TabIndex = 88
        Me.Jewel_71.TabStop = False
        '
        'Jewel_70
        '
        Me.Jewel_70.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_70.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_70.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_70.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_70.Location = New System.Drawing.Point(829, 436)
        Me.Jewel_70.Name = "Jewel_70"
        Me.Jewel_70.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_70.TabIndex = 87
        Me.Jewel_70.TabStop = False
        '
        'Jewel_69
        '
        Me.Jewel_69.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_69.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_69.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_69.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_69.Location = New System.Drawing.Point(771, 436)
        Me.Jewel_69.Name = "Jewel_69"
        Me.Jewel_69.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_69.TabIndex = 86
        Me.Jewel_69.TabStop = False
        '
        'Jewel_68
        '
        Me.Jewel_68.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_68.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_68.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_68.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_68.Location = New System.Drawing.Point(713, 436)
        Me.Jewel_68.Name = "Jewel_68"
        Me.Jewel_68.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_68.TabIndex = 85
        Me.Jewel_68.TabStop = False
        '
        'Jewel_67
        '
        Me.Jewel_67.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_67.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_67.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_67.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_67.Location = New System.Drawing.Point(655, 436)
        Me.Jewel_67.Name = "Jewel_67"
        Me.Jewel_67.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_67.TabIndex = 84
        Me.Jewel_67.TabStop = False
        '
        'Jewel_66
        '
        Me.Jewel_66.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_66.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_66.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_66.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_66.Location = New System.Drawing.Point(597, 436)
        Me.Jewel_66.Name = "Jewel_66"
        Me.Jewel_66.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_66.TabIndex = 83
        Me.Jewel_66.TabStop = False
        '
        'Jewel_65
        '
        Me.Jewel_65.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_65.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_65.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_65.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_65.Location = New System.Drawing.Point(539, 436)
        Me.Jewel_65.Name = "Jewel_65"
        Me.Jewel_65.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_65.TabIndex = 82
        Me.Jewel_65.TabStop = False
        '
        'Jewel_64
        '
        Me.Jewel_64.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_64.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_64.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_64.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_64.Location = New System.Drawing.Point(481, 436)
        Me.Jewel_64.Name = "Jewel_64"
        Me.Jewel_64.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_64.TabIndex = 81
        Me.Jewel_64.TabStop = False
        '
        'Jewel_63
        '
        Me.Jewel_63.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_63.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_63.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_63.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_63.Location = New System.Drawing.Point(423, 436)
        Me.Jewel_63.Name = "Jewel_63"
        Me.Jewel_63.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_63.TabIndex = 80
        Me.Jewel_63.TabStop = False
        '
        'Jewel_62
        '
        Me.Jewel_62.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_62.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_62.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_62.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_62.Location = New System.Drawing.Point(365, 436)
        Me.Jewel_62.Name = "Jewel_62"
        Me.Jewel_62.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_62.TabIndex = 79
        Me.Jewel_62.TabStop = False
        '
        'Jewel_61
        '
        Me.Jewel_61.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_61.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_61.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_61.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_61.Location = New System.Drawing.Point(307, 436)
        Me.Jewel_61.Name = "Jewel_61"
        Me.Jewel_61.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_61.TabIndex = 78
        Me.Jewel_61.TabStop = False
        '
        'Jewel_60
        '
        Me.Jewel_60.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_60.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_60.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_60.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_60.Location = New System.Drawing.Point(829, 377)
        Me.Jewel_60.Name = "Jewel_60"
        Me.Jewel_60.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_60.TabIndex = 77
        Me.Jewel_60.TabStop = False
        '
        'Jewel_59
        '
        Me.Jewel_59.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_59.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_59.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_59.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_59.Location = New System.Drawing.Point(771, 377)
        Me.Jewel_59.Name = "Jewel_59"
        Me.Jewel_59.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_59.TabIndex = 76
        Me.Jewel_59.TabStop = False
        '
        'Jewel_58
        '
        Me.Jewel_58.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_58.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_58.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_58.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_58.Location = New System.Drawing.Point(713, 377)
        Me.Jewel_58.Name = "Jewel_58"
        Me.Jewel_58.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_58.TabIndex = 75
        Me.Jewel_58.TabStop = False
        '
        'Jewel_57
        '
        Me.Jewel_57.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_57.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_57.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_57.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_57.Location = New System.Drawing.Point(655, 377)
        Me.Jewel_57.Name = "Jewel_57"
        Me.Jewel_57.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_57.TabIndex = 74
        Me.Jewel_57.TabStop = False
        '
        'Jewel_56
        '
        Me.Jewel_56.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_56.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_56.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_56.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_56.Location = New System.Drawing.Point(597, 377)
        Me.Jewel_56.Name = "Jewel_56"
        Me.Jewel_56.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_56.TabIndex = 73
        Me.Jewel_56.TabStop = False
        '
        'Jewel_55
        '
        Me.Jewel_55.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_55.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_55.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_55.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_55.Location = New System.Drawing.Point(539, 377)
        Me.Jewel_55.Name = "Jewel_55"
        Me.Jewel_55.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_55.TabIndex = 72
        Me.Jewel_55.TabStop = False
        '
        'Jewel_54
        '
        Me.Jewel_54.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_54.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_54.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_54.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_54.Location = New System.Drawing.Point(481, 377)
        Me.Jewel_54.Name = "Jewel_54"
        Me.Jewel_54.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_54.TabIndex = 71
        Me.Jewel_54.TabStop = False
        '
        'Jewel_53
        '
        Me.Jewel_53.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_53.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_53.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_53.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_53.Location = New System.Drawing.Point(423, 377)
        Me.Jewel_53.Name = "Jewel_53"
        Me.Jewel_53.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_53.TabIndex = 70
        Me.Jewel_53.TabStop = False
        '
        'Jewel_52
        '
        Me.Jewel_52.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_52.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_52.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_52.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_52.Location = New System.Drawing.Point(365, 377)
        Me.Jewel_52.Name = "Jewel_52"
        Me.Jewel_52.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_52.TabIndex = 69
        Me.Jewel_52.TabStop = False
        '
        'Jewel_51
        '
        Me.Jewel_51.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_51.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_51.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_51.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_51.Location = New System.Drawing.Point(307, 377)
        Me.Jewel_51.Name = "Jewel_51"
        Me.Jewel_51.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_51.TabIndex = 68
        Me.Jewel_51.TabStop = False
        '
        'Jewel_50
        '
        Me.Jewel_50.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_50.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_50.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_50.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_50.Location = New System.Drawing.Point(829, 318)
        Me.Jewel_50.Name = "Jewel_50"
        Me.Jewel_50.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_50.TabIndex = 67
        Me.Jewel_50.TabStop = False
        '
        'Jewel_49
        '
        Me.Jewel_49.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_49.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_49.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_49.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_49.Location = New System.Drawing.Point(771, 318)
        Me.Jewel_49.Name = "Jewel_49"
        Me.Jewel_49.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_49.TabIndex = 66
        Me.Jewel_49.TabStop = False
        '
        'Jewel_48
        '
        Me.Jewel_48.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_48.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_48.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_48.Location = New System.Drawing.Point(713, 318)
        Me.Jewel_48.Name = "Jewel_48"
        Me.Jewel_48.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_48.TabIndex = 65
        Me.Jewel_48.TabStop = False
        '
        'Jewel_47
        '
        Me.Jewel_47.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_47.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_47.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_47.Location = New System.Drawing.Point(655, 318)
        Me.Jewel_47.Name = "Jewel_47"
        Me.Jewel_47.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_47.TabIndex = 64
        Me.Jewel_47.TabStop = False
        '
        'Jewel_46
        '
        Me.Jewel_46.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_46.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_46.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_46.Location = New System.Drawing.Point(597, 318)
        Me.Jewel_46.Name = "Jewel_46"
        Me.Jewel_46.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_46.TabIndex = 63
        Me.Jewel_46.TabStop = False
        '
        'Jewel_45
        '
        Me.Jewel_45.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_45.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_45.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_45.Location = New System.Drawing.Point(539, 318)
        Me.Jewel_45.Name = "Jewel_45"
        Me.Jewel_45.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_45.TabIndex = 62
        Me.Jewel_45.TabStop = False
        '
        'Jewel_44
        '
        Me.Jewel_44.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_44.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_44.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_44.Location = New System.Drawing.Point(481, 318)
        Me.Jewel_44.Name = "Jewel_44"
        Me.Jewel_44.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_44.TabIndex = 61
        Me.Jewel_44.TabStop = False
        '
        'Jewel_43
        '
        Me.Jewel_43.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_43.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_43.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_43.Location = New System.Drawing.Point(423, 318)
        Me.Jewel_43.Name = "Jewel_43"
        Me.Jewel_43.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_43.TabIndex = 60
        Me.Jewel_43.TabStop = False
        '
        'Jewel_42
        '
        Me.Jewel_42.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_42.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_42.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_42.Location = New System.Drawing.Point(365, 318)
        Me.Jewel_42.Name = "Jewel_42"
        Me.Jewel_42.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_42.TabIndex = 59
        Me.Jewel_42.TabStop = False
        '
        'Jewel_41
        '
        Me.Jewel_41.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_41.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_41.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_41.Location = New System.Drawing.Point(307, 318)
        Me.Jewel_41.Name = "Jewel_41"
        Me.Jewel_41.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_41.TabIndex = 58
        Me.Jewel_41.TabStop = False
        '
        'Jewel_40
        '
        Me.Jewel_40.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_40.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_40.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_40.Location = New System.Drawing.Point(829, 259)
        Me.Jewel_40.Name = "Jewel_40"
        Me.Jewel_40.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_40.TabIndex = 57
        Me.Jewel_40.TabStop = False
        '
        'Jewel_39
        '
        Me.Jewel_39.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_39.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_39.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_39.Location = New System.Drawing.Point(771, 259)
        Me.Jewel_39.Name = "Jewel_39"
        Me.Jewel_39.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_39.TabIndex = 56
        Me.Jewel_39.TabStop = False
        '
        'Jewel_38
        '
        Me.Jewel_38.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_38.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_38.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_38.Location = New System.Drawing.Point(713, 259)
        Me.Jewel_38.Name = "Jewel_38"
        Me.Jewel_38.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_38.TabIndex = 55
        Me.Jewel_38.TabStop = False
        '
        'Jewel_37
        '
        Me.Jewel_37.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_37.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_37.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_37.Location = New System.Drawing.Point(655, 259)
        Me.Jewel_37.Name = "Jewel_37"
        Me.Jewel_37.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_37.TabIndex = 54
        Me.Jewel_37.TabStop = False
        '
        'Jewel_36
        '
        Me.Jewel_36.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_36.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_36.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_36.Location = New System.Drawing.Point(597, 259)
        Me.Jewel_36.Name = "Jewel_36"
        Me.Jewel_36.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_36.TabIndex = 53
        Me.Jewel_36.TabStop = False
        '
        'Jewel_35
        '
        Me.Jewel_35.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_35.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_35.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_35.Location = New System.Drawing.Point(539, 259)
        Me.Jewel_35.Name = "Jewel_35"
        Me.Jewel_35.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_35.TabIndex = 52
        Me.Jewel_35.TabStop = False
        '
        'Jewel_34
        '
        Me.Jewel_34.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_34.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_34.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_34.Location = New System.Drawing.Point(481, 259)
        Me.Jewel_34.Name = "Jewel_34"
        Me.Jewel_34.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_34.TabIndex = 51
        Me.Jewel_34.TabStop = False
        '
        'Jewel_33
        '
        Me.Jewel_33.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_33.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_33.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_33.Location = New System.Drawing.Point(423, 259)
        Me.Jewel_33.Name = "Jewel_33"
        Me.Jewel_33.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_33.TabIndex = 50
        Me.Jewel_33.TabStop = False
        '
        'Jewel_32
        '
        Me.Jewel_32.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_32.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_32.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_32.Location = New System.Drawing.Point(365, 259)
        Me.Jewel_32.Name = "Jewel_32"
        Me.Jewel_32.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_32.TabIndex = 49
        Me.Jewel_32.TabStop = False
        '
        'Jewel_31
        '
        Me.Jewel_31.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_31.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_31.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_31.Location = New System.Drawing.Point(307, 259)
        Me.Jewel_31.Name = "Jewel_31"
        Me.Jewel_31.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_31.TabIndex = 48
        Me.Jewel_31.TabStop = False
        '
        'Jewel_30
        '
        Me.Jewel_30.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_30.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_30.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_30.Location = New System.Drawing.Point(829, 200)
        Me.Jewel_30.Name = "Jewel_30"
        Me.Jewel_30.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_30.TabIndex = 47
        Me.Jewel_30.TabStop = False
        '
        'Jewel_29
        '
        Me.Jewel_29.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_29.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_29.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_29.Location = New System.Drawing.Point(771, 200)
        Me.Jewel_29.Name = "Jewel_29"
        Me.Jewel_29.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_29.TabIndex = 46
        Me.Jewel_29.TabStop = False
        '
        'Jewel_28
        '
        Me.Jewel_28.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_28.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_28.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_28.Location = New System.Drawing.Point(713, 200)
        Me.Jewel_28.Name = "Jewel_28"
        Me.Jewel_28.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_28.TabIndex = 45
        Me.Jewel_28.TabStop = False
        '
        'Jewel_27
        '
        Me.Jewel_27.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_27.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_27.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_27.Location = New System.Drawing.Point(655, 200)
        Me.Jewel_27.Name = "Jewel_27"
        Me.Jewel_27.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_27.TabIndex = 44
        Me.Jewel_27.TabStop = False
        '
        'Jewel_26
        '
        Me.Jewel_26.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_26.BackgroundImage = My.Resources.Resources.Jewel_3
        Me.Jewel_26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_26.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_26.Location = New System.Drawing.Point(597, 200)
        Me.Jewel_26.Name = "Jewel_26"
        Me.Jewel_26.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_26.TabIndex = 43
        Me.Jewel_26.TabStop = False
        '
        'Jewel_25
        '
        Me.Jewel_25.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_25.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_25.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_25.Location = New System.Drawing.Point(539, 200)
        Me.Jewel_25.Name = "Jewel_25"
        Me.Jewel_25.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_25.TabIndex = 36
        Me.Jewel_25.TabStop = False
        '
        'Jewel_24
        '
        Me.Jewel_24.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_24.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_24.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_24.Location = New System.Drawing.Point(481, 200)
        Me.Jewel_24.Name = "Jewel_24"
        Me.Jewel_24.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_24.TabIndex = 35
        Me.Jewel_24.TabStop = False
        '
        'Jewel_23
        '
        Me.Jewel_23.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_23.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_23.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_23.Location = New System.Drawing.Point(423, 200)
        Me.Jewel_23.Name = "Jewel_23"
        Me.Jewel_23.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_23.TabIndex = 34
        Me.Jewel_23.TabStop = False
        '
        'Jewel_22
        '
        Me.Jewel_22.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_22.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_22.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_22.Location = New System.Drawing.Point(365, 200)
        Me.Jewel_22.Name = "Jewel_22"
        Me.Jewel_22.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_22.TabIndex = 33
        Me.Jewel_22.TabStop = False
        '
        'Jewel_20
        '
        Me.Jewel_20.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_20.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_20.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_20.Location = New System.Drawing.Point(829, 141)
        Me.Jewel_20.Name = "Jewel_20"
        Me.Jewel_20.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_20.TabIndex = 32
        Me.Jewel_20.TabStop = False
        '
        'Jewel_19
        '
        Me.Jewel_19.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_19.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_19.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_19.Location = New System.Drawing.Point(771, 141)
        Me.Jewel_19.Name = "Jewel_19"
        Me.Jewel_19.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_19.TabIndex = 31
        Me.Jewel_19.TabStop = False
        '
        'Jewel_18
        '
        Me.Jewel_18.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_18.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_18.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_18.Location = New System.Drawing.Point(713, 141)
        Me.Jewel_18.Name = "Jewel_18"
        Me.Jewel_18.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_18.TabIndex = 30
        Me.Jewel_18.TabStop = False
        '
        'Jewel_17
        '
        Me.Jewel_17.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_17.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_17.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_17.Location = New System.Drawing.Point(655, 141)
        Me.Jewel_17.Name = "Jewel_17"
        Me.Jewel_17.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_17.TabIndex = 29
        Me.Jewel_17.TabStop = False
        '
        'Jewel_15
        '
        Me.Jewel_15.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_15.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_15.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_15.Location = New System.Drawing.Point(539, 141)
        Me.Jewel_15.Name = "Jewel_15"
        Me.Jewel_15.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_15.TabIndex = 28
        Me.Jewel_15.TabStop = False
        '
        'Jewel_14
        '
        Me.Jewel_14.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_14.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_14.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_14.Location = New System.Drawing.Point(481, 141)
        Me.Jewel_14.Name = "Jewel_14"
        Me.Jewel_14.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_14.TabIndex = 27
        Me.Jewel_14.TabStop = False
        '
        'Jewel_13
        '
        Me.Jewel_13.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_13.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_13.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_13.Location = New System.Drawing.Point(423, 141)
        Me.Jewel_13.Name = "Jewel_13"
        Me.Jewel_13.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_13.TabIndex = 26
        Me.Jewel_13.TabStop = False
        '
        'Jewel_12
        '
        Me.Jewel_12.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_12.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_12.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_12.Location = New System.Drawing.Point(365, 141)
        Me.Jewel_12.Name = "Jewel_12"
        Me.Jewel_12.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_12.TabIndex = 25
        Me.Jewel_12.TabStop = False
        '
        'Jewel_10
        '
        Me.Jewel_10.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_10.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_10.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_10.Location = New System.Drawing.Point(829, 82)
        Me.Jewel_10.Name = "Jewel_10"
        Me.Jewel_10.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_10.TabIndex = 24
        Me.Jewel_10.TabStop = False
        '
        'Jewel_9
        '
        Me.Jewel_9.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_9.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_9.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_9.Location = New System.Drawing.Point(771, 82)
        Me.Jewel_9.Name = "Jewel_9"
        Me.Jewel_9.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_9.TabIndex = 23
        Me.Jewel_9.TabStop = False
        '
        'Jewel_8
        '
        Me.Jewel_8.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_8.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_8.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_8.Location = New System.Drawing.Point(713, 82)
        Me.Jewel_8.Name = "Jewel_8"
        Me.Jewel_8.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_8.TabIndex = 22
        Me.Jewel_8.TabStop = False
        '
        'Jewel_7
        '
        Me.Jewel_7.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_7.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_7.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_7.Location = New System.Drawing.Point(655, 82)
        Me.Jewel_7.Name = "Jewel_7"
        Me.Jewel_7.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_7.TabIndex = 21
        Me.Jewel_7.TabStop = False
        '
        'Jewel_21
        '
        Me.Jewel_21.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_21.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_21.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_21.Location = New System.Drawing.Point(307, 200)
        Me.Jewel_21.Name = "Jewel_21"
        Me.Jewel_21.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_21.TabIndex = 20
        Me.Jewel_21.TabStop = False
        '
        'Jewel_16
        '
        Me.Jewel_16.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_16.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_16.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_16.Location = New System.Drawing.Point(597, 141)
        Me.Jewel_16.Name = "Jewel_16"
        Me.Jewel_16.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_16.TabIndex = 19
        Me.Jewel_16.TabStop = False
        '
        'Jewel_11
        '
        Me.Jewel_11.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_11.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_11.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_11.Location = New System.Drawing.Point(307, 141)
        Me.Jewel_11.Name = "Jewel_11"
        Me.Jewel_11.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_11.TabIndex = 18
        Me.Jewel_11.TabStop = False
        '
        'Jewel_6
        '
        Me.Jewel_6.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_6.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_6.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_6.Location = New System.Drawing.Point(597, 82)
        Me.Jewel_6.Name = "Jewel_6"
        Me.Jewel_6.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_6.TabIndex = 17
        Me.Jewel_6.TabStop = False
        '
        'Jewel_5
        '
        Me.Jewel_5.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_5.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_5.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_5.Location = New System.Drawing.Point(539, 82)
        Me.Jewel_5.Name = "Jewel_5"
        Me.Jewel_5.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_5.TabIndex = 16
        Me.Jewel_5.TabStop = False
        '
        'Jewel_4
        '
        Me.Jewel_4.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_4.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_4.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_4.Location = New System.Drawing.Point(481, 82)
        Me.Jewel_4.Name = "Jewel_4"
        Me.Jewel_4.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_4.TabIndex = 15
        Me.Jewel_4.TabStop = False
        '
        'Jewel_3
        '
        Me.Jewel_3.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_3.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_3.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_3.Location = New System.Drawing.Point(423, 82)
        Me.Jewel_3.Name = "Jewel_3"
        Me.Jewel_3.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_3.TabIndex = 14
        Me.Jewel_3.TabStop = False
        '
        'Jewel_2
        '
        Me.Jewel_2.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_2.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_2.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_2.Location = New System.Drawing.Point(367, 82)
        Me.Jewel_2.Name = "Jewel_2"
        Me.Jewel_2.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_2.TabIndex = 13
        Me.Jewel_2.TabStop = False
        '
        'Jewel_1
        '
        Me.Jewel_1.BackColor = System.Drawing.Color.Transparent
        Me.Jewel_1.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.Jewel_1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Jewel_1.Cursor = System.Windows.Forms.Cursors.Cross
        Me.Jewel_1.Location = New System.Drawing.Point(309, 82)
        Me.Jewel_1.Name = "Jewel_1"
        Me.Jewel_1.Size = New System.Drawing.Size(50, 50)
        Me.Jewel_1.TabIndex = 12
        Me.Jewel_1.TabStop = False
        '
        'pbBlastJewel
        '
        Me.pbBlastJewel.BackColor = System.Drawing.Color.Transparent
        Me.pbBlastJewel.BackgroundImage = My.Resources.Resources.Jewel_20
        Me.pbBlastJewel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pbBlastJewel.Location = New System.Drawing.Point(99, 139)
        Me.pbBlastJewel.Name = "pbBlastJewel"
        Me.pbBlastJewel.Size = New System.Drawing.Size(101, 101)
        Me.pbBlastJewel.TabIndex = 11
        Me.pbBlastJewel.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.BackgroundImage = My.Resources.Resources.exit_Icon
        Me.btnClose.Location = New System.Drawing.Point(996, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(16, 16)
        Me.btnClose.TabIndex = 110
        Me.btnClose.TabStop = False
        '
        'tbScore
        '
        Me.tbScore.AutoSize = True
        Me.tbScore.BackColor = System.Drawing.Color.Transparent
        Me.tbScore.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbScore.ForeColor = System.Drawing.Color.White
        Me.tbScore.Location = New System.Drawing.Point(109, 305)
        Me.tbScore.Name = "tbScore"
        Me.tbScore.Size = New System.Drawing.Size(28, 31)
        Me.tbScore.TabIndex = 111
        Me.tbScore.Text = "0"
        Me.tbScore.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'tbJewelTimer
        '
        Me.tbJewelTimer.AutoSize = True
        Me.tbJewelTimer.BackColor = System.Drawing.Color.Transparent
        Me.tbJewelTimer.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbJewelTimer.ForeColor = System.Drawing.Color.White
        Me.tbJewelTimer.Location = New System.Drawing.Point(109, 396)
        Me.tbJewelTimer.Name = "tbJewelTimer"
        Me.tbJewelTimer.Size = New System.Drawing.Size(28, 31)
        Me.tbJewelTimer.TabIndex = 112
        Me.tbJewelTimer.Text = "0"
        '
        'tbLevel
        '
        Me.tbLevel.AutoSize = True
        Me.tbLevel.BackColor = System.Drawing.Color.Transparent
        Me.tbLevel.Font = New System.Drawing.Font("Times New Roman", 20.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbLevel.ForeColor = System.Drawing.Color.White
        Me.tbLevel.Location = New System.Drawing.Point(132, 495)
        Me.tbLevel.Name = "tbLevel"
        Me.tbLevel.Size = New System.Drawing.Size(28, 31)
        Me.tbLevel.TabIndex = 113
        Me.tbLevel.Text = "0"
        '
        'Game
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Background_Blank
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.Controls.Add(Me.tbLevel)
        Me.Controls.Add(Me.tbJewelTimer)
        Me.Controls.Add(Me.tbScore)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOptions)
        Me.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Controls.Add(Me.Jewel_90)
        Me.Controls.Add(Me.Jewel_89)
        Me.Controls.Add(Me.Jewel_88)
        Me.Controls.Add(Me.Jewel_87)
        Me.Controls.Add(Me.Jewel_86)
        Me.Controls.Add(Me.Jewel_85)
        Me.Controls.Add(Me.Jewel_84)
        Me.Controls.Add(Me.Jewel_83)
        Me.Controls.Add(Me.Jewel_82)
        Me.Controls.Add(Me.Jewel_81)
        Me.Controls.Add(Me.Jewel_80)
        Me.Controls.Add(Me.Jewel_79)
        Me.Controls.Add(Me.Jewel_78)
        Me.Controls.Add(Me.Jewel_77)
        Me.Controls.Add(Me.Jewel_76)
        Me.Controls.Add(Me.Jewel_75)
        Me.Controls.Add(Me.Jewel_74)
        Me.Controls.Add(Me.Jewel_73)
        Me.Controls.Add(Me.Jewel_72)
        Me.Controls.Add(Me.Jewel_71)
        Me.Controls.Add(Me.Jewel_70)
        Me.Controls.Add(Me.Jewel_69)
        Me.Controls.Add(Me.Jewel_68)
        Me.Controls.Add(Me.Jewel_67)
        Me.Controls.Add(Me.Jewel_66)
        Me.Controls.Add(Me.Jewel_65)
        Me.Controls.Add(Me.Jewel_64)
        Me.Controls.Add(Me.Jewel_63)
        Me.Controls.Add(Me.Jewel_62)
        Me.Controls.Add(Me.Jewel_61)
        Me.Controls.Add(Me.Jewel_60)
        Me.Controls.Add(Me.Jewel_59)
        Me.Controls.Add(Me.Jewel_58)
        Me.Controls.Add(Me.Jewel_57)
        Me.Controls.Add(Me.Jewel_56)
        Me.Controls.Add(Me.Jewel_55)
        Me.Controls.Add(Me.Jewel_54)
        Me.Controls.Add(Me.Jewel_53)
        Me.Controls.Add(Me.Jewel_52)
        Me.Controls.Add(Me.Jewel_51)
        Me.Controls.Add(Me.Jewel_50)
        Me.Controls.Add(Me.Jewel_49)
        Me.Controls.Add(Me.Jewel_48)
        Me.Controls.Add(Me.Jewel_47)
        Me.Controls.Add(Me.Jewel_46)
        Me.Controls.Add(Me.Jewel_45)
        Me.Controls.Add(Me.Jewel_44)
        Me.Controls.Add(Me.Jewel_43)
        Me.Controls.Add(Me.Jewel_42)
        Me.Controls.Add(Me.Jewel_41)
        Me.Controls.Add(Me.Jewel_40)
        Me.Controls.Add(Me.Jewel_39)
        Me.Controls.Add(Me.Jewel_38)
        Me.Controls.Add(Me.Jewel_37)
        Me.Controls.Add(Me.Jewel_36)
        Me.Controls.Add(Me.Jewel_35)
        Me.Controls.Add(Me.Jewel_34)
        Me.Controls.Add(Me.Jewel_33)
        Me.Controls.Add(Me.Jewel_32)
        Me.Controls.Add(Me.Jewel_31)
        Me.Controls.Add(Me.Jewel_30)
        Me.Controls.Add(Me.Jewel_29)
        Me.Controls.Add(Me.Jewel_28)
        Me.Controls.Add(Me.Jewel_27)
        Me.Controls.Add(Me.Jewel_26)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ScoreProgressBar)
        Me.Controls.Add(Me.Jewel_25)
        Me.Controls.Add(Me.Jewel_24)
        Me.Controls.Add(Me.Jewel_23)
        Me.Controls.Add(Me.Jewel_22)
        Me.Controls.Add(Me.Jewel_20)
        Me.Controls.Add(Me.Jewel_19)
        Me.Controls.Add(Me.Jewel_18)
        Me.Controls.Add(Me.Jewel_17)
        Me.Controls.Add(Me.Jewel_15)
        Me.Controls.Add(Me.Jewel_14)
        Me.Controls.Add(Me.Jewel_13)
        Me.Controls.Add(Me.Jewel_12)
        Me.Controls.Add(Me.Jewel_10)
        Me.Controls.Add(Me.Jewel_9)
        Me.Controls.Add(Me.Jewel_8)
        Me.Controls.Add(Me.Jewel_7)
        Me.Controls.Add(Me.Jewel_21)
        Me.Controls.Add(Me.Jewel_16)
        Me.Controls.Add(Me.Jewel_11)
        Me.Controls.Add(Me.Jewel_6)
        Me.Controls.Add(Me.Jewel_5)
        Me.Controls.Add(Me.Jewel_4)
        Me.Controls.Add(Me.Jewel_3)
        Me.Controls.Add(Me.Jewel_2)
        Me.Controls.Add(Me.Jewel_1)
        Me.Controls.Add(Me.pbBlastJewel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Game"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnOptions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_89, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_88, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_87, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_86, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_85, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_84, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_83, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_82, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_81, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_80, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_79, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_78, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_77, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_76, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_75, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_74, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_73, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_72, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_71, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_70, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Jewel_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbBlastJewel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
