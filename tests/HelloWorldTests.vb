Imports Alrelio.Sample.WinDev0612
Imports Xunit

Public Class HelloWorldTests

    <Fact>
    Public Sub HelloNdpstrReturnsGreeting()
        ' Compares the whole string exactly, so any change to the greeting's wording or spacing
        ' fails this test.
        Assert.Equal("Hello .NET StoredProcedure World", HelloWorld.HelloNdpstr())
    End Sub

End Class
