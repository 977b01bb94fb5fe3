Imports TestVb.VsLoy

' The client's operations, through LoyaltyMemberServiceClient's synchronous members, against the
' stand-in service.
<Collection("Stand-in")>
Public Class LoyaltyClientTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test has its own client, but all of them
    ''' talk to the one LoyaltyService that StandIn hosts for the whole run. Members created or
    ''' changed here stay that way for later tests.
    ''' </summary>
    Private ReadOnly xClient As New LoyaltyMemberServiceClient()
    Private ReadOnly xContext As New CallContext With {.Company = "DAT", .Language = "en-us", .LogonAsUser = "tester"}

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Abort closes without the handshake and does not throw on a faulted channel.
        xClient.Abort()
    End Sub

    <Fact>
    Public Sub MemberLookupReadsTheStoredCard()
        Dim xDetails = xClient.getMemberDetails(xContext, "8800000002")
        Dim xPoints = xClient.getMemberPoints(xContext, "8800000002")
        Dim xInfo = xClient.getMemberInfoDetails(xContext, "8800000002")

        Assert.Equal({"SITI AMINAH", "Siti", "Aminah", "S7654321B"}, {xDetails.NameOnCard, xDetails.FirstName, xDetails.LastName, xDetails.NRIC})
        ' The service derives available points as issued minus used minus expired: 2000 - 300 -
        ' 100 = 1600. LoyaltyDialogTests expects this card to keep 1600.
        Assert.Equal({2000D, 300D, 100D, 1600D}, {xPoints.IssuedPoints, xPoints.UsedPoints, xPoints.ExpiredPoints, xPoints.AvailablePoints})
        Assert.Equal({"8800000002", "SITI AMINAH"}, {xInfo.CardNumber, xInfo.NameOnCard})
    End Sub

    <Fact>
    Public Sub LookupListsComeFromTheService()
        Assert.Equal({"Chinese", "Malay", "Indian", "Others"}, xClient.getRaceList(xContext))
        Assert.Equal({"Citizen", "Permanent Resident", "Foreigner"}, xClient.getResidentialStatusList(xContext))
        Assert.Equal({"Primary", "Secondary", "Diploma", "Degree", "Postgraduate"}, xClient.getHighestEducationList(xContext))
        Assert.Equal({"Single", "Married", "Divorced", "Widowed"}, xClient.getMaritalStatusList(xContext))
        Assert.Equal({"Male", "Female"}, xClient.getGenderList(xContext))
    End Sub

    <Fact>
    Public Sub MemberUpkeepCreatesUpdatesLinksAndReplaces()
        ' The card must be unknown to the service, because the first create has to answer created,
        ' and no step removes the member afterwards.
        Dim xRecord As New SYDANIA_LoyaltyMember With {.CardNumber = "8800000010", .NameOnCard = "LIM MEI LING", .FirstName = "Mei Ling", .LastName = "Lim", .NRIC = "S1111111D"}
        Assert.Equal("Valid", xClient.validateUser(xContext, xRecord))
        Assert.Contains("created", xClient.createOrUpdateMember(xContext, xRecord))
        xRecord.Email = "meiling.lim@example.com"
        Assert.Contains("updated", xClient.createOrUpdateMember(xContext, xRecord))
        ' Card 8800000011 is unknown, so only the NRIC check can match, against the record stored
        ' under 8800000010.
        Assert.Contains("NRIC S1111111D belongs to another member", xClient.validateUser(xContext, New SYDANIA_LoyaltyMember With {.CardNumber = "8800000011", .NRIC = "S1111111D"}))

        Dim xStored = xClient.getMemberDetails(xContext, "8800000010")
        Assert.Equal({"LIM MEI LING", "Lim", "meiling.lim@example.com"}, {xStored.NameOnCard, xStored.LastName, xStored.Email})

        Dim xAccount = xClient.createCustomerLinkMember(xContext, xRecord)
        ' Compared with the stored value rather than a fixed one, since the account counter keeps
        ' rising while the host lives.
        Assert.Equal(xAccount, xClient.getMemberDetails(xContext, "8800000010").AXCustAccount)

        xRecord.ReplacementCardNumber = "8800000012"
        Assert.Equal("8800000012", xClient.replaceCustomerLinkMember(xContext, xRecord))
        Assert.Equal("meiling.lim@example.com", xClient.getMemberDetails(xContext, "8800000012").Email)
        ' Replacing moves the member, email included, to the new card and stores a fresh blocked
        ' member under the old one, which is what the points check reports.
        Assert.Equal(NoYes.Yes, xClient.vPOSCheckPointsSvc(xContext, "8800000010", "S001").CardBlocked)
    End Sub

    <Fact>
    Public Sub OnlineUserIsKnownByNameAndPassword()
        ' Name and password must match the same member; a mismatch gives False here, while
        ' getOnlineUserDetails would end in a fault.
        Assert.True(xClient.validateOnlineUser(xContext, "siti", "teh456"))
        Assert.False(xClient.validateOnlineUser(xContext, "siti", "wrong"))
        Assert.Equal("8800000002", xClient.getOnlineUserDetails(xContext, "siti", "teh456").CardNumber)
    End Sub

    <Fact>
    Public Sub UnknownCardEndsInAFault()
        Dim xFault = Assert.Throws(Of System.ServiceModel.FaultException(Of AifFault))(Function() xClient.getMemberDetails(xContext, "8800009999"))
        Assert.Contains("8800009999", xFault.Message)
        Assert.Equal(InfologMessageType.[Error], xFault.Detail.InfologMessageList.Single().InfologMessageType)
    End Sub

End Class
