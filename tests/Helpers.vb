<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Reaches the program's own forms and raises their controls' events as a player would.
Module Helpers
    Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance

    ReadOnly Property Forms As Jewel_Master.My.MyProject.MyForms
        Get
            Return Jewel_Master.My.MyProject.Forms
        End Get
    End Property

    ' Closes every open form and puts Storage back as it is when the program starts.
    Sub Reset()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        For Each field In GetType(Jewel_Master.Storage).GetFields()
            field.SetValue(Nothing, Activator.CreateInstance(field.FieldType))
        Next
    End Sub

    ' Calls or reads a member the program keeps Protected, such as a control's OnClick.
    Function Raise(target As Object, member As String, ParamArray args() As Object) As Object
        Return target.GetType().InvokeMember(member, Hidden Or Reflection.BindingFlags.InvokeMethod Or Reflection.BindingFlags.GetProperty Or Reflection.BindingFlags.GetField, Nothing, target, args)
    End Function

    Sub Click(target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    ' Each Jewel_N placeholder is a flat colour of its own, so one pixel tells which jewel a box shows.
    Sub AssertShows(box As Control, jewel As Integer)
        Dim expected = CType(Jewel_Master.My.Resources.ResourceManager.GetObject("Jewel_" & jewel), Bitmap).GetPixel(0, 0)
        Assert.Equal(expected, CType(box.BackgroundImage, Bitmap).GetPixel(0, 0))
    End Sub

    Sub Tick(timer As Timer, Optional times As Integer = 1)
        For i = 1 To times
            Raise(timer, "OnTick", EventArgs.Empty)
        Next
    End Sub
End Module
