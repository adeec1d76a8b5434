Namespace My
    Partial Friend Class MyApplication

        ' Every screen shows the next one and closes itself, so the program ends when its last form
        ' closes, not when Splash does.
        Public Sub New()
            MyBase.New(Global.Microsoft.VisualBasic.ApplicationServices.AuthenticationMode.Windows)
            Me.ShutdownStyle = Global.Microsoft.VisualBasic.ApplicationServices.ShutdownMode.AfterAllFormsClose
        End Sub

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Jewel_Master.Splash
        End Sub
    End Class
End Namespace
