Imports Xunit

Public Class BuildTests
    <Fact>
    Public Sub ElEntornoDePruebasArranca()
        Assert.True(IO.Directory.Exists(IO.Path.GetTempPath()))
    End Sub
End Class
