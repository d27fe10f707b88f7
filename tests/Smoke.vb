Public Class Smoke
    <Fact>
    Public Sub Runs()
        Assert.True(IO.File.Exists(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppData", "Empty.sdf")))
    End Sub
End Class
