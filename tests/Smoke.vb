Public Class Smoke
    <Test>
    Public Sub LoginFormIsShown()
        Dim form = Global.selrario.My.MyProject.Forms.LoginForm1
        form.Show()
        Application.DoEvents()
        Assert.That(form.Visible)
        Console.WriteLine(Threading.Thread.CurrentThread.ManagedThreadId)
    End Sub
    <Test>
    Public Sub Two()
        Console.WriteLine(Threading.Thread.CurrentThread.ManagedThreadId)
    End Sub
End Class
