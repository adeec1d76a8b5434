<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.chkSoundFX = New System.Windows.Forms.CheckBox()
        Me.chkMusic = New System.Windows.Forms.CheckBox()
        Me.lblTimer = New System.Windows.Forms.Label()
        Me.rbTimerOff = New System.Windows.Forms.RadioButton()
        Me.rbTimerNormal = New System.Windows.Forms.RadioButton()
        Me.rbTimerHard = New System.Windows.Forms.RadioButton()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Location = New System.Drawing.Point(150, 20)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(100, 25)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "Options"
        '
        'chkSoundFX
        '
        Me.chkSoundFX.Location = New System.Drawing.Point(60, 70)
        Me.chkSoundFX.Name = "chkSoundFX"
        Me.chkSoundFX.Size = New System.Drawing.Size(280, 30)
        Me.chkSoundFX.TabIndex = 1
        Me.chkSoundFX.Text = "Sound Effects"
        '
        'chkMusic
        '
        Me.chkMusic.Location = New System.Drawing.Point(60, 110)
        Me.chkMusic.Name = "chkMusic"
        Me.chkMusic.Size = New System.Drawing.Size(280, 30)
        Me.chkMusic.TabIndex = 2
        Me.chkMusic.Text = "Background Music"
        '
        'lblTimer
        '
        Me.lblTimer.AutoSize = True
        Me.lblTimer.Location = New System.Drawing.Point(60, 160)
        Me.lblTimer.Name = "lblTimer"
        Me.lblTimer.Size = New System.Drawing.Size(100, 25)
        Me.lblTimer.TabIndex = 3
        Me.lblTimer.Text = "Timer"
        '
        'rbTimerOff
        '
        Me.rbTimerOff.Location = New System.Drawing.Point(60, 195)
        Me.rbTimerOff.Name = "rbTimerOff"
        Me.rbTimerOff.Size = New System.Drawing.Size(80, 30)
        Me.rbTimerOff.TabIndex = 4
        Me.rbTimerOff.Text = "Off"
        '
        'rbTimerNormal
        '
        Me.rbTimerNormal.Location = New System.Drawing.Point(145, 195)
        Me.rbTimerNormal.Name = "rbTimerNormal"
        Me.rbTimerNormal.Size = New System.Drawing.Size(110, 30)
        Me.rbTimerNormal.TabIndex = 5
        Me.rbTimerNormal.Text = "Normal"
        '
        'rbTimerHard
        '
        Me.rbTimerHard.Location = New System.Drawing.Point(260, 195)
        Me.rbTimerHard.Name = "rbTimerHard"
        Me.rbTimerHard.Size = New System.Drawing.Size(90, 30)
        Me.rbTimerHard.TabIndex = 6
        Me.rbTimerHard.Text = "Hard"
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(150, 250)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 35)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "Close"
        '
        'Options
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.Font = New System.Drawing.Font("Times New Roman", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(400, 310)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.rbTimerHard)
        Me.Controls.Add(Me.rbTimerNormal)
        Me.Controls.Add(Me.rbTimerOff)
        Me.Controls.Add(Me.lblTimer)
        Me.Controls.Add(Me.chkMusic)
        Me.Controls.Add(Me.chkSoundFX)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Options"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Options"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents chkSoundFX As System.Windows.Forms.CheckBox
    Friend WithEvents chkMusic As System.Windows.Forms.CheckBox
    Friend WithEvents lblTimer As System.Windows.Forms.Label
    Friend WithEvents rbTimerOff As System.Windows.Forms.RadioButton
    Friend WithEvents rbTimerNormal As System.Windows.Forms.RadioButton
    Friend WithEvents rbTimerHard As System.Windows.Forms.RadioButton
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
