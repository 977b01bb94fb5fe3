' Stand-in for the loyalty member service: hosts LoyaltyService on the address of the client
' endpoint in example/app.config until it is stopped.
Module Program

    Sub Main()
        Dim xHost As System.ServiceModel.ServiceHost = LoyaltyService.Open()
        Console.WriteLine("Loyalty member service stand-in listening on " & xHost.BaseAddresses(0).ToString())
        System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
    End Sub

End Module
