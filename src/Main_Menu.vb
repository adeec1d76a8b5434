''' <summary>
''' Main menu that makes lbl1 blink, starts the music on load and opens Game when Enter is pressed.
''' </summary>
Public Class Main_Menu
    Private Ticker As Integer = 1

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Ticker alternates between 1 and 2, so lbl1 is shown on one tick and hidden on the next.
        Select Case Ticker
            Case 1
                lbl1.Visible = True
                Ticker += 1
            Case 2
                lbl1.Visible = False
                Ticker = 1
        End Select
    End Sub

    Private Sub Main_Menu_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyValue
            ' KeyPreview lets the form see Enter whatever control has focus.
            Case Keys.Enter
                Game.Show()
                Me.Close()
        End Select
    End Sub

    Private Sub Main_Menu_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Start()
        Splash.Music()
    End Sub


End Class
