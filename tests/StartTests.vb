Public Class StartTests
    <Fact>
    Public Sub CreateDatabaseWritesTheFile()
        Dim file As String = NewDatabase()
        Assert.True(IO.File.Exists(file))
        Assert.True(NAVFIT98A.Procedures.ValidDBPath())
    End Sub
End Class
