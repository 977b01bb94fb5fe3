' Declares the client-side WCF contract for a loyalty member service, along with two data-contract
' enums whose XML names and member names set the wire format. Each interface operation comes as a
' pair: a blocking member and a Task-returning member that share the same SOAP action. Each member
' takes one request object and returns the response object of the matching name. Faults of type
' AifFault are declared on the blocking members so they can be read as typed faults. Option Strict
' rejects implicit narrowing conversions and late binding, and Option Explicit requires every
' variable to be declared.
Option Strict On
Option Explicit On


Namespace VsLoy
    
    ''' <summary>
    ''' The Name and Namespace in the data contract fix the XML type the service expects. The .NET
    ''' enum could be renamed, but these two strings must stay as they are or values no longer match
    ''' the service's schema.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="NoYes", [Namespace]:="http://schemas.datacontract.org/2004/07/Microsoft.Dynamics.Ax.Xpp")>  _
    Public Enum NoYes
        
        ''' <summary>
        ''' EnumMember has no Value here, so the serializer writes the member name. No travels as
        ''' the text No, not as 0, and renaming a member changes what is sent. The numeric values
        ''' matter only inside .NET, for example CInt(NoYes.Yes) gives 1.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        No = 0
        
        ''' <summary>
        ''' When a message is read, only the text No or Yes maps onto this type. The data contract
        ''' serializer rejects any other string with an exception instead of falling back to a
        ''' default.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Yes = 1
    End Enum
    
    ''' <summary>
    ''' This type lives in a different XML namespace from NoYes. The two are separate schema types
    ''' even though both are plain enums, so a value of one can't be sent where the other is
    ''' expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0")>  _
    <System.Runtime.Serialization.DataContractAttribute(Name:="InfologMessageType", [Namespace]:="http://schemas.datacontract.org/2004/07/Microsoft.Dynamics.AX.Framework.Services")>  _
    Public Enum InfologMessageType
        
        ''' <summary>
        ''' Info is 0, the default for any enum field. A response field of this type that was never
        ''' filled in reads as Info.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Info = 0
        
        ''' <summary>
        ''' The numbers rise with severity: Info, then Warning, then Error. A check such as value
        ''' &gt;= InfologMessageType.Warning therefore picks out warnings and errors. Because the
        ''' wire carries names, renumbering would change only such comparisons, not the messages.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        Warning = 1
        
        ''' <summary>
        ''' The brackets escape Error, which is a reserved word in Visual Basic. They are not part
        ''' of the name, so the member is still serialized as Error.
        ''' </summary>
        <System.Runtime.Serialization.EnumMemberAttribute()>  _
        [Error] = 2
    End Enum
    
    ''' <summary>
    ''' ConfigurationName must equal the contract attribute of the client endpoint in the
    ''' application's configuration, or WCF cannot find the endpoint settings for this interface.
    ''' Namespace sets the XML namespace of the messages and is also the prefix of every Action
    ''' string below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org", ConfigurationName:="VsLoy.LoyaltyMemberService")>  _
    Public Interface LoyaltyMemberService
        
        ''' <summary>
        ''' The Action is sent with each request and picks the operation on the service. A reply
        ''' must carry the ReplyAction. The FaultContract lets an AifFault sent back with the listed
        ''' fault action be caught as FaultException(Of AifFault); other faults arrive untyped. The
        ''' fault action is the operation's action with AifFaultFault appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/createOrUpdateMember", ReplyAction:="http://tempuri.org/LoyaltyMemberService/createOrUpdateMemberResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/createOrUpdateMemberAifFaultFault")>  _
        Function createOrUpdateMember(ByVal request As LoyaltyMemberServiceCreateOrUpdateMemberRequest) As LoyaltyMemberServiceCreateOrUpdateMemberResponse
        
        ''' <summary>
        ''' WCF pairs this Task-returning member with createOrUpdateMember because of its Async
        ''' suffix and identical Action and ReplyAction, so both describe one service operation.
        ''' Awaiting the task leaves the calling thread free while the reply is outstanding. Both
        ''' Action strings must be changed together with the blocking member's.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/createOrUpdateMember", ReplyAction:="http://tempuri.org/LoyaltyMemberService/createOrUpdateMemberResponse")>  _
        Function createOrUpdateMemberAsync(ByVal request As LoyaltyMemberServiceCreateOrUpdateMemberRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceCreateOrUpdateMemberResponse)
        
        ''' <summary>
        ''' The strings follow one pattern. For this operation the Action is the contract namespace
        ''' followed by /LoyaltyMemberService/getRaceList, the ReplyAction adds Response to that,
        ''' and the fault action adds AifFaultFault. A new operation added by hand needs all three
        ''' in the same form.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getRaceList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getRaceListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getRaceListAifFaultFault")>  _
        Function getRaceList(ByVal request As LoyaltyMemberServiceGetRaceListRequest) As LoyaltyMemberServiceGetRaceListResponse
        
        ''' <summary>
        ''' This is the asynchronous twin of getRaceList. Its request and response types are the
        ''' same as the blocking member's, and only the return is wrapped in a Task.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getRaceList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getRaceListResponse")>  _
        Function getRaceListAsync(ByVal request As LoyaltyMemberServiceGetRaceListRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetRaceListResponse)
        
        ''' <summary>
        ''' This lookup follows the same request and response shape as getRaceList, with its own
        ''' wrapper types. Each operation has distinct request and response classes, so one type
        ''' cannot be passed to another operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getResidentialStatusList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getResidentialStatusListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getResidentialStatusListAifFaultFault")>  _
        Function getResidentialStatusList(ByVal request As LoyaltyMemberServiceGetResidentialStatusListRequest) As LoyaltyMemberServiceGetResidentialStatusListResponse
        
        ''' <summary>
        ''' This member shares its action with getResidentialStatusList, so WCF sends the same
        ''' message whichever of the two is called.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getResidentialStatusList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getResidentialStatusListResponse")>  _
        Function getResidentialStatusListAsync(ByVal request As LoyaltyMemberServiceGetResidentialStatusListRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetResidentialStatusListResponse)
        
        ''' <summary>
        ''' The action ends in vPOSPostRefundPointsSvc. The response carries no separate status
        ''' channel beyond the typed AifFault declared here, so failures reported this way surface
        ''' as exceptions from the call, not as return values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/vPOSPostRefundPointsSvc", ReplyAction:="http://tempuri.org/LoyaltyMemberService/vPOSPostRefundPointsSvcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/vPOSPostRefundPointsSvcAifFaultFault")>  _
        Function vPOSPostRefundPointsSvc(ByVal request As LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest) As LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse
        
        ''' <summary>
        ''' This asynchronous member has no fault contract of its own. It shares the operation of
        ''' vPOSPostRefundPointsSvc through the matching Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/vPOSPostRefundPointsSvc", ReplyAction:="http://tempuri.org/LoyaltyMemberService/vPOSPostRefundPointsSvcResponse")>  _
        Function vPOSPostRefundPointsSvcAsync(ByVal request As LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse)
        
        ''' <summary>
        ''' This is the blocking member for getMemberDetails. The call waits on the channel until
        ''' the reply arrives or the binding's send timeout expires, and a timeout raises an
        ''' exception instead of returning a response.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMemberDetails", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMemberDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getMemberDetailsAifFaultFault")>  _
        Function getMemberDetails(ByVal request As LoyaltyMemberServiceGetMemberDetailsRequest) As LoyaltyMemberServiceGetMemberDetailsResponse
        
        ''' <summary>
        ''' Task-returning form of getMemberDetails; the same action string keeps it bound to the
        ''' same service operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMemberDetails", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMemberDetailsResponse")>  _
        Function getMemberDetailsAsync(ByVal request As LoyaltyMemberServiceGetMemberDetailsRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetMemberDetailsResponse)
        
        ''' <summary>
        ''' getMemberPoints follows the same action, reply and fault pattern as the other
        ''' operations. Only the operation name segment differs.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMemberPoints", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMemberPointsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getMemberPointsAifFaultFault")>  _
        Function getMemberPoints(ByVal request As LoyaltyMemberServiceGetMemberPointsRequest) As LoyaltyMemberServiceGetMemberPointsResponse
        
        ''' <summary>
        ''' The asynchronous form of getMemberPoints. A fault from the service faults the returned
        ''' task, and awaiting that task rethrows the exception.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMemberPoints", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMemberPointsResponse")>  _
        Function getMemberPointsAsync(ByVal request As LoyaltyMemberServiceGetMemberPointsRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetMemberPointsResponse)
        
        ''' <summary>
        ''' getOnlineUserDetails has its own request and response wrappers. The fault action follows
        ''' the same name-plus-AifFaultFault rule.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getOnlineUserDetails", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getOnlineUserDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getOnlineUserDetailsAifFaultFault")>  _
        Function getOnlineUserDetails(ByVal request As LoyaltyMemberServiceGetOnlineUserDetailsRequest) As LoyaltyMemberServiceGetOnlineUserDetailsResponse
        
        ''' <summary>
        ''' The asynchronous form of getOnlineUserDetails, tied to it by the identical Action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getOnlineUserDetails", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getOnlineUserDetailsResponse")>  _
        Function getOnlineUserDetailsAsync(ByVal request As LoyaltyMemberServiceGetOnlineUserDetailsRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetOnlineUserDetailsResponse)
        
        ''' <summary>
        ''' validateOnlineUser is declared like every other operation here, as a request and reply
        ''' exchange. No member uses IsOneWay, so each call waits for the response message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/validateOnlineUser", ReplyAction:="http://tempuri.org/LoyaltyMemberService/validateOnlineUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/validateOnlineUserAifFaultFault")>  _
        Function validateOnlineUser(ByVal request As LoyaltyMemberServiceValidateOnlineUserRequest) As LoyaltyMemberServiceValidateOnlineUserResponse
        
        ''' <summary>
        ''' The asynchronous form of validateOnlineUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/validateOnlineUser", ReplyAction:="http://tempuri.org/LoyaltyMemberService/validateOnlineUserResponse")>  _
        Function validateOnlineUserAsync(ByVal request As LoyaltyMemberServiceValidateOnlineUserRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceValidateOnlineUserResponse)
        
        ''' <summary>
        ''' replaceCustomerLinkMember carries the same AifFault contract as the rest. Its fault
        ''' action is this operation's action with AifFaultFault appended.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/replaceCustomerLinkMember", ReplyAction:="http://tempuri.org/LoyaltyMemberService/replaceCustomerLinkMemberResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/replaceCustomerLinkMemberAifFaultFault")>  _
        Function replaceCustomerLinkMember(ByVal request As LoyaltyMemberServiceReplaceCustomerLinkMemberRequest) As LoyaltyMemberServiceReplaceCustomerLinkMemberResponse
        
        ''' <summary>
        ''' The asynchronous form of replaceCustomerLinkMember.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/replaceCustomerLinkMember", ReplyAction:="http://tempuri.org/LoyaltyMemberService/replaceCustomerLinkMemberResponse")>  _
        Function replaceCustomerLinkMemberAsync(ByVal request As LoyaltyMemberServiceReplaceCustomerLinkMemberRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceReplaceCustomerLinkMemberResponse)
        
        ''' <summary>
        ''' The action ends in vPOSCheckPointsSvc. Like the other vPOS operations, it is an ordinary
        ''' request and reply call on this contract with its own wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/vPOSCheckPointsSvc", ReplyAction:="http://tempuri.org/LoyaltyMemberService/vPOSCheckPointsSvcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/vPOSCheckPointsSvcAifFaultFault")>  _
        Function vPOSCheckPointsSvc(ByVal request As LoyaltyMemberServiceVPOSCheckPointsSvcRequest) As LoyaltyMemberServiceVPOSCheckPointsSvcResponse
        
        ''' <summary>
        ''' The asynchronous form of vPOSCheckPointsSvc.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/vPOSCheckPointsSvc", ReplyAction:="http://tempuri.org/LoyaltyMemberService/vPOSCheckPointsSvcResponse")>  _
        Function vPOSCheckPointsSvcAsync(ByVal request As LoyaltyMemberServiceVPOSCheckPointsSvcRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceVPOSCheckPointsSvcResponse)
        
        ''' <summary>
        ''' getHighestEducationList is another list lookup shaped like getRaceList and
        ''' getGenderList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getHighestEducationList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getHighestEducationListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getHighestEducationListAifFaultFault")>  _
        Function getHighestEducationList(ByVal request As LoyaltyMemberServiceGetHighestEducationListRequest) As LoyaltyMemberServiceGetHighestEducationListResponse
        
        ''' <summary>
        ''' The asynchronous form of getHighestEducationList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getHighestEducationList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getHighestEducationListResponse")>  _
        Function getHighestEducationListAsync(ByVal request As LoyaltyMemberServiceGetHighestEducationListRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetHighestEducationListResponse)
        
        ''' <summary>
        ''' getMaritalStatusList follows the same pattern. The only difference from the other list
        ''' lookups is the operation name in the three action strings.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMaritalStatusList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMaritalStatusListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getMaritalStatusListAifFaultFault")>  _
        Function getMaritalStatusList(ByVal request As LoyaltyMemberServiceGetMaritalStatusListRequest) As LoyaltyMemberServiceGetMaritalStatusListResponse
        
        ''' <summary>
        ''' The asynchronous form of getMaritalStatusList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMaritalStatusList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMaritalStatusListResponse")>  _
        Function getMaritalStatusListAsync(ByVal request As LoyaltyMemberServiceGetMaritalStatusListRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetMaritalStatusListResponse)
        
        ''' <summary>
        ''' For getGenderList, the Action, ReplyAction and fault action differ only by the suffixes
        ''' Response and AifFaultFault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getGenderList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getGenderListResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getGenderListAifFaultFault")>  _
        Function getGenderList(ByVal request As LoyaltyMemberServiceGetGenderListRequest) As LoyaltyMemberServiceGetGenderListResponse
        
        ''' <summary>
        ''' The asynchronous form of getGenderList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getGenderList", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getGenderListResponse")>  _
        Function getGenderListAsync(ByVal request As LoyaltyMemberServiceGetGenderListRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetGenderListResponse)
        
        ''' <summary>
        ''' The action ends in vPOSPostRedeemPointsSvc. A fault declared as AifFault arrives as
        ''' FaultException(Of AifFault), whose Detail holds the deserialized fault.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/vPOSPostRedeemPointsSvc", ReplyAction:="http://tempuri.org/LoyaltyMemberService/vPOSPostRedeemPointsSvcResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/vPOSPostRedeemPointsSvcAifFaultFault")>  _
        Function vPOSPostRedeemPointsSvc(ByVal request As LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest) As LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse
        
        ''' <summary>
        ''' The asynchronous form of vPOSPostRedeemPointsSvc, sharing its action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/vPOSPostRedeemPointsSvc", ReplyAction:="http://tempuri.org/LoyaltyMemberService/vPOSPostRedeemPointsSvcResponse")>  _
        Function vPOSPostRedeemPointsSvcAsync(ByVal request As LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse)
        
        ''' <summary>
        ''' validateUser is a separate operation from validateOnlineUser, with different request and
        ''' response wrappers and a different action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/validateUser", ReplyAction:="http://tempuri.org/LoyaltyMemberService/validateUserResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/validateUserAifFaultFault")>  _
        Function validateUser(ByVal request As LoyaltyMemberServiceValidateUserRequest) As LoyaltyMemberServiceValidateUserResponse
        
        ''' <summary>
        ''' The asynchronous form of validateUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/validateUser", ReplyAction:="http://tempuri.org/LoyaltyMemberService/validateUserResponse")>  _
        Function validateUserAsync(ByVal request As LoyaltyMemberServiceValidateUserRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceValidateUserResponse)
        
        ''' <summary>
        ''' createCustomerLinkMember pairs with replaceCustomerLinkMember in name only. Each has its
        ''' own action and wrapper types.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/createCustomerLinkMember", ReplyAction:="http://tempuri.org/LoyaltyMemberService/createCustomerLinkMemberResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/createCustomerLinkMemberAifFaultFault")>  _
        Function createCustomerLinkMember(ByVal request As LoyaltyMemberServiceCreateCustomerLinkMemberRequest) As LoyaltyMemberServiceCreateCustomerLinkMemberResponse
        
        ''' <summary>
        ''' The asynchronous form of createCustomerLinkMember.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/createCustomerLinkMember", ReplyAction:="http://tempuri.org/LoyaltyMemberService/createCustomerLinkMemberResponse")>  _
        Function createCustomerLinkMemberAsync(ByVal request As LoyaltyMemberServiceCreateCustomerLinkMemberRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceCreateCustomerLinkMemberResponse)
        
        ''' <summary>
        ''' getMemberInfoDetails is a separate operation from getMemberDetails, with its own action
        ''' and response type. The two response types can't be swapped for each other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMemberInfoDetails", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMemberInfoDetailsResponse"),  _
         System.ServiceModel.FaultContractAttribute(GetType(AifFault), Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault", Action:="http://tempuri.org/LoyaltyMemberService/getMemberInfoDetailsAifFaultFault")>  _
        Function getMemberInfoDetails(ByVal request As LoyaltyMemberServiceGetMemberInfoDetailsRequest) As LoyaltyMemberServiceGetMemberInfoDetailsResponse
        
        ''' <summary>
        ''' This is the last asynchronous member. As with every pair here, it must keep the same
        ''' Action and ReplyAction as its blocking twin for WCF to merge them into one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/LoyaltyMemberService/getMemberInfoDetails", ReplyAction:="http://tempuri.org/LoyaltyMemberService/getMemberInfoDetailsResponse")>  _
        Function getMemberInfoDetailsAsync(ByVal request As LoyaltyMemberServiceGetMemberInfoDetailsRequest) As System.Threading.Tasks.Task(Of LoyaltyMemberServiceGetMemberInfoDetailsResponse)
    End Interface
End Namespace
