' Stand-in for the loyalty member service of the business system, which can't be had here. It
' implements the project's own contract, keeps the members, lookup lists and conversion of
' LoyaltyData.txt in memory while it runs, and computes each reply from the request.
Imports System.ServiceModel
Imports TestVb.VsLoy

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, UseSynchronizationContext:=False)>
Public Class LoyaltyService
    Implements LoyaltyMemberService

    Private Class Member
        Public Detail As SYDANIA_LoyaltyMember
        Public IssuedPoints As Decimal
        Public UsedPoints As Decimal
        Public ExpiredPoints As Decimal
        Public Blocked As Boolean
        Public Affiliation As String
        Public Status As String
        Public OnlineUser As String
        Public OnlinePassword As String

        Public Function AvailablePoints() As Decimal
            Return IssuedPoints - UsedPoints - ExpiredPoints
        End Function
    End Class

    Private ReadOnly xMembers As New Dictionary(Of String, Member)
    Private ReadOnly xLists As New Dictionary(Of String, String())
    Private xConversionPoints As Decimal
    Private xConversionAmount As Decimal
    Private xLastAccount As Integer

    Public Sub New(ByVal zDataFile As String)
        For Each xLine As String In IO.File.ReadAllLines(zDataFile)
            If xLine.Trim() = "" OrElse xLine.StartsWith("#") Then Continue For
            Dim xKey As String = xLine.Substring(0, xLine.IndexOf("="c))
            Dim xValues As String() = xLine.Substring(xKey.Length + 1).Split("|"c)
            If xKey = "Conversion" Then
                xConversionPoints = Decimal.Parse(xValues(0), Globalization.CultureInfo.InvariantCulture)
                xConversionAmount = Decimal.Parse(xValues(1), Globalization.CultureInfo.InvariantCulture)
            ElseIf xKey = "Member" Then
                Dim xMember As New Member With {
                    .Detail = New SYDANIA_LoyaltyMember With {.CardNumber = xValues(0), .NameOnCard = xValues(1), .FirstName = xValues(2),
                                                              .LastName = xValues(3), .NRIC = xValues(4), .Email = xValues(5)},
                    .IssuedPoints = Decimal.Parse(xValues(6), Globalization.CultureInfo.InvariantCulture),
                    .UsedPoints = Decimal.Parse(xValues(7), Globalization.CultureInfo.InvariantCulture),
                    .ExpiredPoints = Decimal.Parse(xValues(8), Globalization.CultureInfo.InvariantCulture),
                    .Blocked = (xValues(9) = "Yes"), .Affiliation = xValues(10), .Status = xValues(11),
                    .OnlineUser = xValues(12), .OnlinePassword = xValues(13)}
                xMembers(xMember.Detail.CardNumber) = xMember
            Else
                xLists(xKey) = xValues
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hosts a new stand-in with the data file beside it, on the address of the client endpoint in
    ''' the application configuration.
    ''' </summary>
    Public Shared Function Open() As ServiceHost
        Dim xClients = CType(System.Configuration.ConfigurationManager.GetSection("system.serviceModel/client"), Configuration.ClientSection)
        Dim xAddress As Uri = xClients.Endpoints(0).Address
        Dim xHost As New ServiceHost(New LoyaltyService(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "LoyaltyData.txt")), xAddress)
        xHost.AddServiceEndpoint(GetType(LoyaltyMemberService), New BasicHttpBinding(), xAddress)
        xHost.Open()
        Return xHost
    End Function

    Private Shared Function Fault(ByVal zReason As String) As FaultException
        Dim xMessage As New InfologMessage With {.InfologMessageType = InfologMessageType.[Error], .Message = zReason}
        Return New FaultException(Of AifFault)(New AifFault With {.InfologMessageList = {xMessage}}, New FaultReason(zReason))
    End Function

    Private Function Find(ByVal zCardNumber As String) As Member
        Dim xMember As Member = Nothing
        If zCardNumber Is Nothing OrElse Not xMembers.TryGetValue(zCardNumber, xMember) Then
            Throw Fault("Unknown card number " & zCardNumber & ".")
        End If
        Return xMember
    End Function

    Private Function FindOnline(ByVal zUserName As String, ByVal zPassword As String) As Member
        Return xMembers.Values.FirstOrDefault(Function(m) m.OnlineUser = zUserName AndAlso m.OnlinePassword = zPassword)
    End Function

    Private Function Post(ByVal zCardNumber As String, ByVal zPoints As Decimal, ByVal zTrnsNum As String, ByVal zWhat As String) As String
        Dim xMember As Member = Find(zCardNumber)
        xMember.UsedPoints += zPoints
        Return "Transaction " & zTrnsNum & ": " & zWhat & ". Available points: " & xMember.AvailablePoints().ToString() & "."
    End Function

    Public Function vPOSCheckPointsSvc(ByVal request As LoyaltyMemberServiceVPOSCheckPointsSvcRequest) As LoyaltyMemberServiceVPOSCheckPointsSvcResponse Implements LoyaltyMemberService.vPOSCheckPointsSvc
        Dim xMember As Member = Find(request._cardNumber)
        Return New LoyaltyMemberServiceVPOSCheckPointsSvcResponse(New SYDANIA_LoyaltyMemberVPOSPoints With {
            .CardNumber = request._cardNumber, .StoreId = request._storeid, .AvailablePoints = xMember.AvailablePoints(),
            .AvailableAmount = xMember.AvailablePoints() * xConversionAmount / xConversionPoints,
            .ConversionPoints = xConversionPoints, .ConversionAmount = xConversionAmount,
            .CardBlocked = If(xMember.Blocked, NoYes.Yes, NoYes.No), .affiliation = xMember.Affiliation, .status = xMember.Status})
    End Function

    Public Function vPOSPostRedeemPointsSvc(ByVal request As LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest) As LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse Implements LoyaltyMemberService.vPOSPostRedeemPointsSvc
        Dim xMember As Member = Find(request._cardNumber)
        If xMember.Blocked Then Throw Fault("Card " & request._cardNumber & " is blocked.")
        If request._points > xMember.AvailablePoints() Then Throw Fault("Only " & xMember.AvailablePoints().ToString() & " points are available.")
        Return New LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse(Post(request._cardNumber, request._points, request._trnsNum, request._points.ToString() & " points redeemed"))
    End Function

    Public Function vPOSPostRefundPointsSvc(ByVal request As LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest) As LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse Implements LoyaltyMemberService.vPOSPostRefundPointsSvc
        Return New LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse(Post(request._cardNumber, -request._points, request._trnsNum, request._points.ToString() & " points refunded"))
    End Function

    Public Function getMemberDetails(ByVal request As LoyaltyMemberServiceGetMemberDetailsRequest) As LoyaltyMemberServiceGetMemberDetailsResponse Implements LoyaltyMemberService.getMemberDetails
        Return New LoyaltyMemberServiceGetMemberDetailsResponse(Find(request._cardNumber).Detail)
    End Function

    Public Function getMemberPoints(ByVal request As LoyaltyMemberServiceGetMemberPointsRequest) As LoyaltyMemberServiceGetMemberPointsResponse Implements LoyaltyMemberService.getMemberPoints
        Dim xMember As Member = Find(request._cardNumber)
        Return New LoyaltyMemberServiceGetMemberPointsResponse(New SYDANIA_LoyaltyMemberRewardPoints With {
            .CardNumber = xMember.Detail.CardNumber, .NameOnCard = xMember.Detail.NameOnCard, .IssuedPoints = xMember.IssuedPoints,
            .UsedPoints = xMember.UsedPoints, .ExpiredPoints = xMember.ExpiredPoints, .AvailablePoints = xMember.AvailablePoints()})
    End Function

    Public Function getMemberInfoDetails(ByVal request As LoyaltyMemberServiceGetMemberInfoDetailsRequest) As LoyaltyMemberServiceGetMemberInfoDetailsResponse Implements LoyaltyMemberService.getMemberInfoDetails
        Dim xMember As Member = Find(request._cardNumber)
        Return New LoyaltyMemberServiceGetMemberInfoDetailsResponse(New SYDANIA_LoyaltyMemberInfo With {.CardNumber = xMember.Detail.CardNumber, .NameOnCard = xMember.Detail.NameOnCard})
    End Function

    Public Function getRaceList(ByVal request As LoyaltyMemberServiceGetRaceListRequest) As LoyaltyMemberServiceGetRaceListResponse Implements LoyaltyMemberService.getRaceList
        Return New LoyaltyMemberServiceGetRaceListResponse(xLists("Race"))
    End Function

    Public Function getResidentialStatusList(ByVal request As LoyaltyMemberServiceGetResidentialStatusListRequest) As LoyaltyMemberServiceGetResidentialStatusListResponse Implements LoyaltyMemberService.getResidentialStatusList
        Return New LoyaltyMemberServiceGetResidentialStatusListResponse(xLists("ResidentialStatus"))
    End Function

    Public Function getHighestEducationList(ByVal request As LoyaltyMemberServiceGetHighestEducationListRequest) As LoyaltyMemberServiceGetHighestEducationListResponse Implements LoyaltyMemberService.getHighestEducationList
        Return New LoyaltyMemberServiceGetHighestEducationListResponse(xLists("HighestEducation"))
    End Function

    Public Function getMaritalStatusList(ByVal request As LoyaltyMemberServiceGetMaritalStatusListRequest) As LoyaltyMemberServiceGetMaritalStatusListResponse Implements LoyaltyMemberService.getMaritalStatusList
        Return New LoyaltyMemberServiceGetMaritalStatusListResponse(xLists("MaritalStatus"))
    End Function

    Public Function getGenderList(ByVal request As LoyaltyMemberServiceGetGenderListRequest) As LoyaltyMemberServiceGetGenderListResponse Implements LoyaltyMemberService.getGenderList
        Return New LoyaltyMemberServiceGetGenderListResponse(xLists("Gender"))
    End Function

    Public Function createOrUpdateMember(ByVal request As LoyaltyMemberServiceCreateOrUpdateMemberRequest) As LoyaltyMemberServiceCreateOrUpdateMemberResponse Implements LoyaltyMemberService.createOrUpdateMember
        Dim xRecord As SYDANIA_LoyaltyMember = request._memberDetail
        Dim xMember As Member = Nothing
        If xMembers.TryGetValue(xRecord.CardNumber, xMember) Then
            xMember.Detail = xRecord
            Return New LoyaltyMemberServiceCreateOrUpdateMemberResponse("Member " & xRecord.CardNumber & " updated.")
        End If
        xMembers(xRecord.CardNumber) = New Member With {.Detail = xRecord, .Status = "Active"}
        Return New LoyaltyMemberServiceCreateOrUpdateMemberResponse("Member " & xRecord.CardNumber & " created.")
    End Function

    Public Function validateUser(ByVal request As LoyaltyMemberServiceValidateUserRequest) As LoyaltyMemberServiceValidateUserResponse Implements LoyaltyMemberService.validateUser
        Dim xRecord As SYDANIA_LoyaltyMember = request._memberDetail
        For Each xMember As Member In xMembers.Values
            If xMember.Detail.CardNumber = xRecord.CardNumber AndAlso xMember.Detail.NRIC <> xRecord.NRIC Then
                Return New LoyaltyMemberServiceValidateUserResponse("Card number " & xRecord.CardNumber & " belongs to another member.")
            End If
            If xMember.Detail.NRIC = xRecord.NRIC AndAlso xMember.Detail.CardNumber <> xRecord.CardNumber Then
                Return New LoyaltyMemberServiceValidateUserResponse("NRIC " & xRecord.NRIC & " belongs to another member.")
            End If
        Next
        Return New LoyaltyMemberServiceValidateUserResponse("Valid")
    End Function

    Public Function createCustomerLinkMember(ByVal request As LoyaltyMemberServiceCreateCustomerLinkMemberRequest) As LoyaltyMemberServiceCreateCustomerLinkMemberResponse Implements LoyaltyMemberService.createCustomerLinkMember
        Dim xMember As Member = Find(request._memberDetail.CardNumber)
        xLastAccount += 1
        xMember.Detail.AXCustAccount = "LOY-" & xLastAccount.ToString("000000")
        Return New LoyaltyMemberServiceCreateCustomerLinkMemberResponse(xMember.Detail.AXCustAccount)
    End Function

    Public Function replaceCustomerLinkMember(ByVal request As LoyaltyMemberServiceReplaceCustomerLinkMemberRequest) As LoyaltyMemberServiceReplaceCustomerLinkMemberResponse Implements LoyaltyMemberService.replaceCustomerLinkMember
        Dim xOldCard As String = request._memberDetail.CardNumber
        Dim xNewCard As String = request._memberDetail.ReplacementCardNumber
        Dim xMember As Member = Find(xOldCard)
        xMembers(xOldCard) = New Member With {.Blocked = True, .Affiliation = xMember.Affiliation, .Status = xMember.Status,
            .Detail = New SYDANIA_LoyaltyMember With {.CardNumber = xOldCard, .NameOnCard = xMember.Detail.NameOnCard, .ReplacementCardNumber = xNewCard}}
        xMember.Detail.CardNumber = xNewCard
        xMembers(xNewCard) = xMember
        Return New LoyaltyMemberServiceReplaceCustomerLinkMemberResponse(xNewCard)
    End Function

    Public Function validateOnlineUser(ByVal request As LoyaltyMemberServiceValidateOnlineUserRequest) As LoyaltyMemberServiceValidateOnlineUserResponse Implements LoyaltyMemberService.validateOnlineUser
        Return New LoyaltyMemberServiceValidateOnlineUserResponse(FindOnline(request._userName, request._password) IsNot Nothing)
    End Function

    Public Function getOnlineUserDetails(ByVal request As LoyaltyMemberServiceGetOnlineUserDetailsRequest) As LoyaltyMemberServiceGetOnlineUserDetailsResponse Implements LoyaltyMemberService.getOnlineUserDetails
        Dim xMember As Member = FindOnline(request._userName, request._password)
        If xMember Is Nothing Then Throw Fault("Wrong user name or password.")
        Return New LoyaltyMemberServiceGetOnlineUserDetailsResponse(xMember.Detail)
    End Function

    ' The Async members answer with the synchronous result as a completed task.

    Public Function createOrUpdateMemberAsync(ByVal request As LoyaltyMemberServiceCreateOrUpdateMemberRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceCreateOrUpdateMemberResponse) Implements LoyaltyMemberService.createOrUpdateMemberAsync
        Return Threading.Tasks.Task.FromResult(createOrUpdateMember(request))
    End Function

    Public Function getRaceListAsync(ByVal request As LoyaltyMemberServiceGetRaceListRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetRaceListResponse) Implements LoyaltyMemberService.getRaceListAsync
        Return Threading.Tasks.Task.FromResult(getRaceList(request))
    End Function

    Public Function getResidentialStatusListAsync(ByVal request As LoyaltyMemberServiceGetResidentialStatusListRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetResidentialStatusListResponse) Implements LoyaltyMemberService.getResidentialStatusListAsync
        Return Threading.Tasks.Task.FromResult(getResidentialStatusList(request))
    End Function

    Public Function vPOSPostRefundPointsSvcAsync(ByVal request As LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse) Implements LoyaltyMemberService.vPOSPostRefundPointsSvcAsync
        Return Threading.Tasks.Task.FromResult(vPOSPostRefundPointsSvc(request))
    End Function

    Public Function getMemberDetailsAsync(ByVal request As LoyaltyMemberServiceGetMemberDetailsRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetMemberDetailsResponse) Implements LoyaltyMemberService.getMemberDetailsAsync
        Return Threading.Tasks.Task.FromResult(getMemberDetails(request))
    End Function

    Public Function getMemberPointsAsync(ByVal request As LoyaltyMemberServiceGetMemberPointsRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetMemberPointsResponse) Implements LoyaltyMemberService.getMemberPointsAsync
        Return Threading.Tasks.Task.FromResult(getMemberPoints(request))
    End Function

    Public Function getOnlineUserDetailsAsync(ByVal request As LoyaltyMemberServiceGetOnlineUserDetailsRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetOnlineUserDetailsResponse) Implements LoyaltyMemberService.getOnlineUserDetailsAsync
        Return Threading.Tasks.Task.FromResult(getOnlineUserDetails(request))
    End Function

    Public Function validateOnlineUserAsync(ByVal request As LoyaltyMemberServiceValidateOnlineUserRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceValidateOnlineUserResponse) Implements LoyaltyMemberService.validateOnlineUserAsync
        Return Threading.Tasks.Task.FromResult(validateOnlineUser(request))
    End Function

    Public Function replaceCustomerLinkMemberAsync(ByVal request As LoyaltyMemberServiceReplaceCustomerLinkMemberRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceReplaceCustomerLinkMemberResponse) Implements LoyaltyMemberService.replaceCustomerLinkMemberAsync
        Return Threading.Tasks.Task.FromResult(replaceCustomerLinkMember(request))
    End Function

    Public Function vPOSCheckPointsSvcAsync(ByVal request As LoyaltyMemberServiceVPOSCheckPointsSvcRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceVPOSCheckPointsSvcResponse) Implements LoyaltyMemberService.vPOSCheckPointsSvcAsync
        Return Threading.Tasks.Task.FromResult(vPOSCheckPointsSvc(request))
    End Function

    Public Function getHighestEducationListAsync(ByVal request As LoyaltyMemberServiceGetHighestEducationListRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetHighestEducationListResponse) Implements LoyaltyMemberService.getHighestEducationListAsync
        Return Threading.Tasks.Task.FromResult(getHighestEducationList(request))
    End Function

    Public Function getMaritalStatusListAsync(ByVal request As LoyaltyMemberServiceGetMaritalStatusListRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetMaritalStatusListResponse) Implements LoyaltyMemberService.getMaritalStatusListAsync
        Return Threading.Tasks.Task.FromResult(getMaritalStatusList(request))
    End Function

    Public Function getGenderListAsync(ByVal request As LoyaltyMemberServiceGetGenderListRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetGenderListResponse) Implements LoyaltyMemberService.getGenderListAsync
        Return Threading.Tasks.Task.FromResult(getGenderList(request))
    End Function

    Public Function vPOSPostRedeemPointsSvcAsync(ByVal request As LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse) Implements LoyaltyMemberService.vPOSPostRedeemPointsSvcAsync
        Return Threading.Tasks.Task.FromResult(vPOSPostRedeemPointsSvc(request))
    End Function

    Public Function validateUserAsync(ByVal request As LoyaltyMemberServiceValidateUserRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceValidateUserResponse) Implements LoyaltyMemberService.validateUserAsync
        Return Threading.Tasks.Task.FromResult(validateUser(request))
    End Function

    Public Function createCustomerLinkMemberAsync(ByVal request As LoyaltyMemberServiceCreateCustomerLinkMemberRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceCreateCustomerLinkMemberResponse) Implements LoyaltyMemberService.createCustomerLinkMemberAsync
        Return Threading.Tasks.Task.FromResult(createCustomerLinkMember(request))
    End Function

    Public Function getMemberInfoDetailsAsync(ByVal request As LoyaltyMemberServiceGetMemberInfoDetailsRequest) As Threading.Tasks.Task(Of LoyaltyMemberServiceGetMemberInfoDetailsResponse) Implements LoyaltyMemberService.getMemberInfoDetailsAsync
        Return Threading.Tasks.Task.FromResult(getMemberInfoDetails(request))
    End Function

End Class
