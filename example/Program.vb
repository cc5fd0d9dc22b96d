' Does Oracle Database's part: calls the stored function as its host would.
Imports Alrelio.Sample.WinDev0612

Module Program

    Sub Main()
        Console.WriteLine(HelloWorld.HelloNdpstr())
    End Sub

End Module
