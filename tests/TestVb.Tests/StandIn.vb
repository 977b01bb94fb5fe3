Imports Stubs

' Hosts the stand-in service once for all tests: its data lives as long as the run.
Public Class StandIn
    Implements IDisposable

    Private ReadOnly xHost As System.ServiceModel.ServiceHost = LoyaltyService.Open()

    Public Sub Dispose() Implements IDisposable.Dispose
        xHost.Close()
    End Sub

End Class

<CollectionDefinition("Stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class
