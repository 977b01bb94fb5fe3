' Wraps the loyalty member service contract as a WCF client, so callers can create, update and
' validate members, read member details, points and lookup lists, and post points redemptions and
' refunds. Every operation comes in four forms: a request-object method that implements the
' contract and passes the request straight to the ClientBase channel, and a parameter-list
' overload that fills a new request and calls back through the contract interface. Each of these
' also has an async version. The synchronous overloads unwrap the response field, while the async
' overloads return the whole response wrapper inside a Task. The only state is the channel held by
' ClientBase, which depends on the constructor used, and no method checks or changes the data it
' carries.
Namespace VsLoy
    
    ''' <summary>
    ''' Every contract member is reached through MyBase.Channel, which ClientBase builds from the
    ''' endpoint chosen in the constructor. The DebuggerStepThrough attribute makes the debugger
    ''' step over these pass-through methods instead of into them. The instance owns its channel, so
    ''' callers close or abort it when finished, as with any ClientBase.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class LoyaltyMemberServiceClient
        Inherits System.ServiceModel.ClientBase(Of TestVb.VsLoy.LoyaltyMemberService)
        Implements TestVb.VsLoy.LoyaltyMemberService
        
        ''' <summary>
        ''' ClientBase reads the client endpoint for this contract from configuration, so exactly
        ''' one matching endpoint must be configured or the base constructor throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The name must match a client endpoint entry in configuration; both the binding and the
        ''' address come from that entry.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' The binding and behaviours still come from the named configuration entry, but this
        ''' string replaces the address configured there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, except the EndpointAddress object can also carry identity
        ''' and headers along with the URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration at all: the binding and address given here fully define the
        ''' channel, which suits code that builds endpoints at run time.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Contract implementation: the request object goes to the channel unchanged, and
        ''' ClientBase opens the channel on the first call if the caller has not opened it. No Try
        ''' block appears here, so communication and fault exceptions reach the caller directly.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createOrUpdateMember(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberRequest) As TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberResponse Implements TestVb.VsLoy.LoyaltyMemberService.createOrUpdateMember
            Return MyBase.Channel.createOrUpdateMember(request)
        End Function
        
        ''' <summary>
        ''' Convenience overload: it copies the context and member object into a fresh request,
        ''' sends it, and returns only the string carried in the response. The member object is
        ''' passed by reference, not copied, so any change made to it before the call is serialized.
        ''' </summary>
        Public Function createOrUpdateMember(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As String
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberRequest = New TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            ' The call goes through the interface cast rather than straight to Channel, so it
            ' always reaches whichever method implements the contract member, whatever that method
            ' is named.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).createOrUpdateMember(inValue)
            ' The string is returned as the service sent it. Nothing is parsed here, so a status
            ' or error text must be interpreted by the caller.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' The channel's Task is returned without being awaited, so the caller decides when to
        ''' observe its result or its failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createOrUpdateMemberAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberResponse) Implements TestVb.VsLoy.LoyaltyMemberService.createOrUpdateMemberAsync
            Return MyBase.Channel.createOrUpdateMemberAsync(request)
        End Function
        
        ''' <summary>
        ''' Unlike the synchronous overload, this returns the response wrapper. After awaiting,
        ''' callers read .response themselves to get the same string the synchronous form returns.
        ''' </summary>
        Public Function createOrUpdateMemberAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberRequest = New TestVb.VsLoy.LoyaltyMemberServiceCreateOrUpdateMemberRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).createOrUpdateMemberAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's getRaceList under a different public name. Callers of the
        ''' class normally use getRaceList(CallContext), which reaches this method through the
        ''' interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getRaceList(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetRaceListRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetRaceListResponse Implements TestVb.VsLoy.LoyaltyMemberService.getRaceList
            Return MyBase.Channel.getRaceList(request)
        End Function
        
        ''' <summary>
        ''' Sends a request carrying only the context and returns the string array from the
        ''' response. An empty or Nothing array is passed back unchanged, so callers binding it to a
        ''' list must allow for both.
        ''' </summary>
        Public Function getRaceList(ByVal CallContext As TestVb.VsLoy.CallContext) As String()
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetRaceListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetRaceListRequest()
            inValue.CallContext = CallContext
            ' The cast is required here: the class exposes no public getRaceList that takes the
            ' request type. Calling Me.getRaceList(inValue) would not compile, and the cast routes
            ' the call to VsLoy_LoyaltyMemberService_getRaceList.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetRaceListResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getRaceList(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async contract member, renamed like its synchronous partner.
        ''' getRaceListAsync(CallContext) reaches it only through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getRaceListAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetRaceListRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetRaceListResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getRaceListAsync
            Return MyBase.Channel.getRaceListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the Task of the response wrapper, so the string array is found under .response
        ''' once awaited.
        ''' </summary>
        Public Function getRaceListAsync(ByVal CallContext As TestVb.VsLoy.CallContext) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetRaceListResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetRaceListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetRaceListRequest()
            inValue.CallContext = CallContext
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getRaceListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's getResidentialStatusList under a prefixed name. The public
        ''' overload taking only CallContext reaches it through the interface.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getResidentialStatusList(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListResponse Implements TestVb.VsLoy.LoyaltyMemberService.getResidentialStatusList
            Return MyBase.Channel.getResidentialStatusList(request)
        End Function
        
        ''' <summary>
        ''' Same pattern as getRaceList: the request carries only the context, and the returned
        ''' string array is passed back without filtering or sorting.
        ''' </summary>
        Public Function getResidentialStatusList(ByVal CallContext As TestVb.VsLoy.CallContext) As String()
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListRequest()
            inValue.CallContext = CallContext
            ' The prefixed name of the implementing method makes the interface cast the only way
            ' this overload can reach the channel.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getResidentialStatusList(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async contract member under a prefixed name, forwarded to the channel without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getResidentialStatusListAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getResidentialStatusListAsync
            Return MyBase.Channel.getResidentialStatusListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper Task, so the caller reads .response after awaiting to get the status
        ''' list.
        ''' </summary>
        Public Function getResidentialStatusListAsync(ByVal CallContext As TestVb.VsLoy.CallContext) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetResidentialStatusListRequest()
            inValue.CallContext = CallContext
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getResidentialStatusListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Forwards a refund request object to the channel as it stands. Every field must already
        ''' be set by the caller, because nothing here fills in defaults.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function vPOSPostRefundPointsSvc(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest) As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse Implements TestVb.VsLoy.LoyaltyMemberService.vPOSPostRefundPointsSvc
            Return MyBase.Channel.vPOSPostRefundPointsSvc(request)
        End Function
        
        ''' <summary>
        ''' Builds a refund request from nine arguments, copying each one unchanged. For example,
        ''' _points = 250 and _pointsAmount = 12.5 arrive as 250 and 12.5, and nothing here relates
        ''' them to each other or to _transAmount. The redeem overload has the identical parameter
        ''' list, so the method chosen is the only thing that marks the call as a refund.
        ''' </summary>
        Public Function vPOSPostRefundPointsSvc(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String, ByVal _storeid As String, ByVal _affiliation As String, ByVal _points As Decimal, ByVal _pointsAmount As Decimal, ByVal _trnsNum As String, ByVal _transDatetime As Date, ByVal _transAmount As Decimal) As String
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest = New TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            inValue._storeid = _storeid
            inValue._affiliation = _affiliation
            ' _points, _pointsAmount and _transAmount are Decimal, so a caller passing Nothing
            ' sends 0, not an absent value. Likewise, Nothing for _transDatetime sends
            ' Date.MinValue.
            inValue._points = _points
            inValue._pointsAmount = _pointsAmount
            inValue._trnsNum = _trnsNum
            inValue._transDatetime = _transDatetime
            inValue._transAmount = _transAmount
            ' The call goes through the contract interface, which maps to the request-object
            ' vPOSPostRefundPointsSvc above. Any exception from the channel ends the method before
            ' .response is read.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).vPOSPostRefundPointsSvc(inValue)
            ' Returns the string from the response as is. Callers must interpret it to learn
            ' whether the refund was accepted.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async refund contract member, which returns the channel's Task unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function vPOSPostRefundPointsSvcAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse) Implements TestVb.VsLoy.LoyaltyMemberService.vPOSPostRefundPointsSvcAsync
            Return MyBase.Channel.vPOSPostRefundPointsSvcAsync(request)
        End Function
        
        ''' <summary>
        ''' Same nine-argument copy as the synchronous refund overload, but it returns the wrapper
        ''' Task instead of the unwrapped string.
        ''' </summary>
        Public Function vPOSPostRefundPointsSvcAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String, ByVal _storeid As String, ByVal _affiliation As String, ByVal _points As Decimal, ByVal _pointsAmount As Decimal, ByVal _trnsNum As String, ByVal _transDatetime As Date, ByVal _transAmount As Decimal) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest = New TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            inValue._storeid = _storeid
            inValue._affiliation = _affiliation
            inValue._points = _points
            inValue._pointsAmount = _pointsAmount
            inValue._trnsNum = _trnsNum
            inValue._transDatetime = _transDatetime
            inValue._transAmount = _transAmount
            ' Nothing happens after this call, so no field of the request is read or changed once
            ' it is sent.
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).vPOSPostRefundPointsSvcAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the card-number member lookup, which passes the request object
        ''' straight through.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMemberDetails(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsResponse Implements TestVb.VsLoy.LoyaltyMemberService.getMemberDetails
            Return MyBase.Channel.getMemberDetails(request)
        End Function
        
        ''' <summary>
        ''' getMemberDetails and getMemberInfoDetails both look up by card number but return
        ''' different types (SYDANIA_LoyaltyMember and SYDANIA_LoyaltyMemberInfo), so one cannot stand in
        ''' for the other.
        ''' </summary>
        Public Function getMemberDetails(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String) As TestVb.VsLoy.SYDANIA_LoyaltyMember
            ' Only the context and card number go into the request. The card number is not trimmed
            ' or checked, so a lookup with Nothing or a blank value is sent exactly as given.
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMemberDetails(inValue)
            ' Returns the member object from the response. If the service sends no member, the
            ' caller receives Nothing.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async member-lookup contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMemberDetailsAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getMemberDetailsAsync
            Return MyBase.Channel.getMemberDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper, so the SYDANIA_LoyaltyMember is found under .response after
        ''' awaiting.
        ''' </summary>
        Public Function getMemberDetailsAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsResponse)
            ' Fills the request in the same way as the synchronous lookup, then hands back the
            ' Task without awaiting it.
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMemberDetailsRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMemberDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the card-number points query, which forwards the request unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMemberPoints(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsResponse Implements TestVb.VsLoy.LoyaltyMemberService.getMemberPoints
            Return MyBase.Channel.getMemberPoints(request)
        End Function
        
        ''' <summary>
        ''' Needs only the card number and returns SYDANIA_LoyaltyMemberRewardPoints. vPOSCheckPointsSvc
        ''' also needs a store id and returns SYDANIA_LoyaltyMemberVPOSPoints, so the two results are
        ''' not interchangeable.
        ''' </summary>
        Public Function getMemberPoints(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String) As TestVb.VsLoy.SYDANIA_LoyaltyMemberRewardPoints
            ' The request carries only the context and card number; no store id is sent.
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMemberPoints(inValue)
            ' Returns the reward points object from the response field, with no conversion.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async points contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMemberPointsAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getMemberPointsAsync
            Return MyBase.Channel.getMemberPointsAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the response wrapper rather than the points object; callers read .response after
        ''' awaiting.
        ''' </summary>
        Public Function getMemberPointsAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMemberPointsRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMemberPointsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the online-user lookup, which forwards the request object unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getOnlineUserDetails(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsResponse Implements TestVb.VsLoy.LoyaltyMemberService.getOnlineUserDetails
            Return MyBase.Channel.getOnlineUserDetails(request)
        End Function
        
        ''' <summary>
        ''' Copies the user name and password into the request as given, with no encoding or hashing
        ''' here, and returns the member object from the response. The result type matches
        ''' getMemberDetails, but the lookup key is the user name and password, not a card number.
        ''' </summary>
        Public Function getOnlineUserDetails(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _userName As String, ByVal _password As String) As TestVb.VsLoy.SYDANIA_LoyaltyMember
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsRequest()
            inValue.CallContext = CallContext
            inValue._userName = _userName
            inValue._password = _password
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getOnlineUserDetails(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async online-user lookup, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getOnlineUserDetailsAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getOnlineUserDetailsAsync
            Return MyBase.Channel.getOnlineUserDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' Same request building as the synchronous online-user lookup; it returns the wrapper
        ''' Task.
        ''' </summary>
        Public Function getOnlineUserDetailsAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _userName As String, ByVal _password As String) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetOnlineUserDetailsRequest()
            inValue.CallContext = CallContext
            inValue._userName = _userName
            inValue._password = _password
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getOnlineUserDetailsAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for validating online credentials, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function validateOnlineUser(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserRequest) As TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserResponse Implements TestVb.VsLoy.LoyaltyMemberService.validateOnlineUser
            Return MyBase.Channel.validateOnlineUser(request)
        End Function
        
        ''' <summary>
        ''' Takes the same user name and password as getOnlineUserDetails but returns only a
        ''' Boolean. This lets a caller check credentials without receiving the member object.
        ''' </summary>
        Public Function validateOnlineUser(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _userName As String, ByVal _password As String) As Boolean
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserRequest = New TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserRequest()
            inValue.CallContext = CallContext
            inValue._userName = _userName
            inValue._password = _password
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).validateOnlineUser(inValue)
            ' The Boolean is returned directly from the response. A channel failure raises an
            ' exception instead of returning False.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async credential check, which returns the channel's Task of the response wrapper.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function validateOnlineUserAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserResponse) Implements TestVb.VsLoy.LoyaltyMemberService.validateOnlineUserAsync
            Return MyBase.Channel.validateOnlineUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper Task, so the Boolean is found under .response after awaiting.
        ''' </summary>
        Public Function validateOnlineUserAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _userName As String, ByVal _password As String) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserRequest = New TestVb.VsLoy.LoyaltyMemberServiceValidateOnlineUserRequest()
            inValue.CallContext = CallContext
            inValue._userName = _userName
            inValue._password = _password
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).validateOnlineUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for replacing a customer link, which forwards the request object
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function replaceCustomerLinkMember(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberRequest) As TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberResponse Implements TestVb.VsLoy.LoyaltyMemberService.replaceCustomerLinkMember
            Return MyBase.Channel.replaceCustomerLinkMember(request)
        End Function
        
        ''' <summary>
        ''' Takes the same SYDANIA_LoyaltyMember argument as createOrUpdateMember and
        ''' createCustomerLinkMember. Only the method chosen tells the service which operation is
        ''' meant.
        ''' </summary>
        Public Function replaceCustomerLinkMember(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As String
            ' Puts the context and member object into a new replace request. Nothing else is set,
            ' so everything the service needs must already be on the member object.
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberRequest = New TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).replaceCustomerLinkMember(inValue)
            ' Returns the service's string response as is.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async replace contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function replaceCustomerLinkMemberAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberResponse) Implements TestVb.VsLoy.LoyaltyMemberService.replaceCustomerLinkMemberAsync
            Return MyBase.Channel.replaceCustomerLinkMemberAsync(request)
        End Function
        
        ''' <summary>
        ''' Same request building as the synchronous replace; it returns the wrapper Task without
        ''' awaiting it.
        ''' </summary>
        Public Function replaceCustomerLinkMemberAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberRequest = New TestVb.VsLoy.LoyaltyMemberServiceReplaceCustomerLinkMemberRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).replaceCustomerLinkMemberAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the points check by card and store, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function vPOSCheckPointsSvc(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcRequest) As TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcResponse Implements TestVb.VsLoy.LoyaltyMemberService.vPOSCheckPointsSvc
            Return MyBase.Channel.vPOSCheckPointsSvc(request)
        End Function
        
        ''' <summary>
        ''' Copies the card number and store id into the request and returns the points object from
        ''' the response. Both strings are passed without checks, so a missing store id is sent as
        ''' Nothing.
        ''' </summary>
        Public Function vPOSCheckPointsSvc(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String, ByVal _storeid As String) As TestVb.VsLoy.SYDANIA_LoyaltyMemberVPOSPoints
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcRequest = New TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            inValue._storeid = _storeid
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).vPOSCheckPointsSvc(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async points-check contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function vPOSCheckPointsSvcAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcResponse) Implements TestVb.VsLoy.LoyaltyMemberService.vPOSCheckPointsSvcAsync
            Return MyBase.Channel.vPOSCheckPointsSvcAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same two-field request as the synchronous check and returns the wrapper Task;
        ''' the points object is under .response after awaiting.
        ''' </summary>
        Public Function vPOSCheckPointsSvcAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String, ByVal _storeid As String) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcRequest = New TestVb.VsLoy.LoyaltyMemberServiceVPOSCheckPointsSvcRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            inValue._storeid = _storeid
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).vPOSCheckPointsSvcAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's getHighestEducationList under a prefixed name. The public
        ''' overload taking CallContext reaches it through the interface cast.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getHighestEducationList(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListResponse Implements TestVb.VsLoy.LoyaltyMemberService.getHighestEducationList
            Return MyBase.Channel.getHighestEducationList(request)
        End Function
        
        ''' <summary>
        ''' Sends a context-only request and returns the string array from the response unchanged,
        ''' including an empty or Nothing array.
        ''' </summary>
        Public Function getHighestEducationList(ByVal CallContext As TestVb.VsLoy.CallContext) As String()
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListRequest()
            inValue.CallContext = CallContext
            ' The cast is needed because no public getHighestEducationList takes the request type;
            ' the prefixed method above receives this call.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getHighestEducationList(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async contract member under a prefixed name, forwarded to the channel without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getHighestEducationListAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getHighestEducationListAsync
            Return MyBase.Channel.getHighestEducationListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper Task; the education list is under .response once awaited.
        ''' </summary>
        Public Function getHighestEducationListAsync(ByVal CallContext As TestVb.VsLoy.CallContext) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetHighestEducationListRequest()
            inValue.CallContext = CallContext
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getHighestEducationListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's getMaritalStatusList under a prefixed name, forwarding the
        ''' request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getMaritalStatusList(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListResponse Implements TestVb.VsLoy.LoyaltyMemberService.getMaritalStatusList
            Return MyBase.Channel.getMaritalStatusList(request)
        End Function
        
        ''' <summary>
        ''' Context-only request. The string array in the response is returned with no filtering.
        ''' </summary>
        Public Function getMaritalStatusList(ByVal CallContext As TestVb.VsLoy.CallContext) As String()
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListRequest()
            inValue.CallContext = CallContext
            ' Only the interface cast reaches the prefixed implementing method, because the public
            ' getMaritalStatusList accepts a CallContext, not a request.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMaritalStatusList(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async contract member under a prefixed name, which returns the channel's Task as is.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getMaritalStatusListAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getMaritalStatusListAsync
            Return MyBase.Channel.getMaritalStatusListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper Task, so callers read .response after awaiting.
        ''' </summary>
        Public Function getMaritalStatusListAsync(ByVal CallContext As TestVb.VsLoy.CallContext) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMaritalStatusListRequest()
            inValue.CallContext = CallContext
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMaritalStatusListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Implements the contract's getGenderList under a prefixed name and forwards the request
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getGenderList(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetGenderListRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetGenderListResponse Implements TestVb.VsLoy.LoyaltyMemberService.getGenderList
            Return MyBase.Channel.getGenderList(request)
        End Function
        
        ''' <summary>
        ''' Sends only the context and returns the response's string array, which may be empty or
        ''' Nothing.
        ''' </summary>
        Public Function getGenderList(ByVal CallContext As TestVb.VsLoy.CallContext) As String()
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetGenderListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetGenderListRequest()
            inValue.CallContext = CallContext
            ' As with the other list lookups, the cast routes the call to the prefixed method,
            ' since no public getGenderList accepts the request type.
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetGenderListResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getGenderList(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async contract member under a prefixed name, forwarded to the channel without awaiting.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function VsLoy_LoyaltyMemberService_getGenderListAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetGenderListRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetGenderListResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getGenderListAsync
            Return MyBase.Channel.getGenderListAsync(request)
        End Function
        
        ''' <summary>
        ''' Returns the wrapper Task instead of the array; the list is under .response.
        ''' </summary>
        Public Function getGenderListAsync(ByVal CallContext As TestVb.VsLoy.CallContext) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetGenderListResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetGenderListRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetGenderListRequest()
            inValue.CallContext = CallContext
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getGenderListAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for posting a redemption, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function vPOSPostRedeemPointsSvc(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest) As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse Implements TestVb.VsLoy.LoyaltyMemberService.vPOSPostRedeemPointsSvc
            Return MyBase.Channel.vPOSPostRedeemPointsSvc(request)
        End Function
        
        ''' <summary>
        ''' Takes the same nine arguments as vPOSPostRefundPointsSvc and copies them the same way,
        ''' so swapping the two calls would still compile. Only the method chosen tells the service
        ''' that points are being redeemed. Amounts are sent without rounding; for example, a
        ''' _transAmount of 49.999 is sent as 49.999.
        ''' </summary>
        Public Function vPOSPostRedeemPointsSvc(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String, ByVal _storeid As String, ByVal _affiliation As String, ByVal _points As Decimal, ByVal _pointsAmount As Decimal, ByVal _trnsNum As String, ByVal _transDatetime As Date, ByVal _transAmount As Decimal) As String
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest = New TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            inValue._storeid = _storeid
            inValue._affiliation = _affiliation
            inValue._points = _points
            inValue._pointsAmount = _pointsAmount
            inValue._trnsNum = _trnsNum
            ' A Date cannot be Nothing, so a caller passing Nothing here sends Date.MinValue as
            ' the transaction time.
            inValue._transDatetime = _transDatetime
            inValue._transAmount = _transAmount
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).vPOSPostRedeemPointsSvc(inValue)
            ' Returns the response string unchanged for the caller to interpret.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async redemption contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function vPOSPostRedeemPointsSvcAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse) Implements TestVb.VsLoy.LoyaltyMemberService.vPOSPostRedeemPointsSvcAsync
            Return MyBase.Channel.vPOSPostRedeemPointsSvcAsync(request)
        End Function
        
        ''' <summary>
        ''' Same nine-field copy as the synchronous redemption, but it returns the wrapper Task
        ''' without awaiting it.
        ''' </summary>
        Public Function vPOSPostRedeemPointsSvcAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String, ByVal _storeid As String, ByVal _affiliation As String, ByVal _points As Decimal, ByVal _pointsAmount As Decimal, ByVal _trnsNum As String, ByVal _transDatetime As Date, ByVal _transAmount As Decimal) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest = New TestVb.VsLoy.LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            inValue._storeid = _storeid
            inValue._affiliation = _affiliation
            inValue._points = _points
            inValue._pointsAmount = _pointsAmount
            inValue._trnsNum = _trnsNum
            inValue._transDatetime = _transDatetime
            inValue._transAmount = _transAmount
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).vPOSPostRedeemPointsSvcAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for validating a user from a member object, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function validateUser(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceValidateUserRequest) As TestVb.VsLoy.LoyaltyMemberServiceValidateUserResponse Implements TestVb.VsLoy.LoyaltyMemberService.validateUser
            Return MyBase.Channel.validateUser(request)
        End Function
        
        ''' <summary>
        ''' Unlike validateOnlineUser, this sends a whole member object rather than a user name and
        ''' password, and it returns a string, not a Boolean.
        ''' </summary>
        Public Function validateUser(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As String
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceValidateUserRequest = New TestVb.VsLoy.LoyaltyMemberServiceValidateUserRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceValidateUserResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).validateUser(inValue)
            ' The string comes straight from the response, so callers must read it to tell whether
            ' validation passed.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async contract member for this validation, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function validateUserAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceValidateUserRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceValidateUserResponse) Implements TestVb.VsLoy.LoyaltyMemberService.validateUserAsync
            Return MyBase.Channel.validateUserAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous form and returns the wrapper Task.
        ''' </summary>
        Public Function validateUserAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceValidateUserResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceValidateUserRequest = New TestVb.VsLoy.LoyaltyMemberServiceValidateUserRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).validateUserAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for creating a customer link, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createCustomerLinkMember(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberRequest) As TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberResponse Implements TestVb.VsLoy.LoyaltyMemberService.createCustomerLinkMember
            Return MyBase.Channel.createCustomerLinkMember(request)
        End Function
        
        ''' <summary>
        ''' Puts the context and member object into a new create-link request and returns the
        ''' response string. It takes the same argument type as replaceCustomerLinkMember and
        ''' createOrUpdateMember.
        ''' </summary>
        Public Function createCustomerLinkMember(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As String
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberRequest = New TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).createCustomerLinkMember(inValue)
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async create-link contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function createCustomerLinkMemberAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberResponse) Implements TestVb.VsLoy.LoyaltyMemberService.createCustomerLinkMemberAsync
            Return MyBase.Channel.createCustomerLinkMemberAsync(request)
        End Function
        
        ''' <summary>
        ''' Same request building as the synchronous create-link; it hands back the wrapper Task.
        ''' </summary>
        Public Function createCustomerLinkMemberAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _memberDetail As TestVb.VsLoy.SYDANIA_LoyaltyMember) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberRequest = New TestVb.VsLoy.LoyaltyMemberServiceCreateCustomerLinkMemberRequest()
            inValue.CallContext = CallContext
            inValue._memberDetail = _memberDetail
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).createCustomerLinkMemberAsync(inValue)
        End Function
        
        ''' <summary>
        ''' Contract member for the card-number info lookup, forwarded unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMemberInfoDetails(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsRequest) As TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsResponse Implements TestVb.VsLoy.LoyaltyMemberService.getMemberInfoDetails
            Return MyBase.Channel.getMemberInfoDetails(request)
        End Function
        
        ''' <summary>
        ''' Returns SYDANIA_LoyaltyMemberInfo, not the SYDANIA_LoyaltyMember that getMemberDetails gives for
        ''' the same card number.
        ''' </summary>
        Public Function getMemberInfoDetails(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String) As TestVb.VsLoy.SYDANIA_LoyaltyMemberInfo
            ' Only the context and card number are sent, with no trimming or validation of the
            ' card number.
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            Dim retVal As TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsResponse = CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMemberInfoDetails(inValue)
            ' Returns the info object from the response; if the service sends none, the caller
            ' receives Nothing.
            Return retVal.response
        End Function
        
        ''' <summary>
        ''' Async info-lookup contract member, returned as the channel's Task.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function getMemberInfoDetailsAsync(ByVal request As TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsRequest) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsResponse) Implements TestVb.VsLoy.LoyaltyMemberService.getMemberInfoDetailsAsync
            Return MyBase.Channel.getMemberInfoDetailsAsync(request)
        End Function
        
        ''' <summary>
        ''' Builds the same request as the synchronous info lookup and returns the wrapper Task, so
        ''' the info object is under .response after awaiting.
        ''' </summary>
        Public Function getMemberInfoDetailsAsync(ByVal CallContext As TestVb.VsLoy.CallContext, ByVal _cardNumber As String) As System.Threading.Tasks.Task(Of TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsResponse)
            Dim inValue As TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsRequest = New TestVb.VsLoy.LoyaltyMemberServiceGetMemberInfoDetailsRequest()
            inValue.CallContext = CallContext
            inValue._cardNumber = _cardNumber
            Return CType(Me,TestVb.VsLoy.LoyaltyMemberService).getMemberInfoDetailsAsync(inValue)
        End Function
    End Class
End Namespace
