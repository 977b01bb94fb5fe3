Option Strict On
Option Explicit On


Namespace VsLoy
    
    ''' <summary>
    ''' The wrapper name and namespace must match the element the service writes around its reply.
    ''' With IsWrapped set, a mismatch means the reply cannot be read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMaritalStatusListResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMaritalStatusListResponse
        
        ''' <summary>
        ''' No element name is given, so the field name "response" is the XML element name. Renaming
        ''' the field changes what is expected on the wire.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response() As String
        
        ''' <summary>
        ''' The serializer uses the parameterless constructor, so it must stay even though nothing
        ''' here calls it.
        ''' </summary>
        Public Sub New()
            ' Only runs the base constructor, so response is Nothing until the serializer or a
            ' caller fills it. Code reading an empty reply should allow for Nothing as well as an
            ' empty array.
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's array itself, not a copy, because arrays are reference types.
        ''' Changing an item in that array after construction changes what this message holds.
        ''' </summary>
        Public Sub New(ByVal response() As String)
            MyBase.New
            ' Me. is needed because the parameter has the same name as the field. A bare response
            ' = response would assign the parameter to itself and leave the field Nothing.
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Request with a header and no body members, so its wrapper element is sent with no children.
    ''' The gender list response below pairs with it by wrapper name, which differs only in the
    ''' Request/Response suffix. The race, residential status, highest education and marital status
    ''' list requests share this header-only layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetGenderListRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetGenderListRequest
        
        ''' <summary>
        ''' The call context travels as a SOAP header in the Dynamics data contracts namespace, not
        ''' in the body. Moving it to a body member would change the message layout the service
        ''' expects.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        ''' <summary>
        ''' Leaves CallContext at Nothing. The serializer calls this constructor when it needs a new
        ''' instance.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as given with no check. A Nothing passed here stays Nothing in the
        ''' header field.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext)
            MyBase.New
            Me.CallContext = CallContext
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as the marital status response at the top: one string array member named
    ''' response at Order 0. All five list replies here (marital status, gender, race, residential
    ''' status, highest education) share this layout and differ only in wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetGenderListResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetGenderListResponse
        
        ''' <summary>
        ''' Only one body member here, so Order 0 orders it against nothing. A second member would
        ''' need its own Order value to fix its position.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps a reference to the caller's array rather than copying it, as in the other list
        ''' responses.
        ''' </summary>
        Public Sub New(ByVal response() As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Each body member's Order fixes its position inside the request wrapper. Reordering,
    ''' inserting or removing a member shifts every later element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceVPOSPostRedeemPointsSvcRequest
        
        ''' <summary>
        ''' A header is outside the body Order numbering, so it does not shift the body members
        ''' below. Card number is still the first body element at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        ''' <summary>
        ''' Body element names come from the field names, leading underscore included. A field
        ''' renamed to drop the underscore is sent under a different element name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _cardNumber As String
        
        ''' <summary>
        ''' Element names in XML are case-sensitive. Renaming this to _storeId would send a
        ''' different element even though the VB name compares equal ignoring case.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=1)>  _
        Public _storeid As String
        
        ''' <summary>
        ''' Third child of the wrapper at Order 2. It is stored as a plain string, and nothing in
        ''' this class checks or reformats it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=2)>  _
        Public _affiliation As String
        
        ''' <summary>
        ''' Decimal is a value type, so an unset points value is sent as 0, never omitted. The same
        ''' holds for the points amount and the transaction amount.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=3)>  _
        Public _points As Decimal
        
        ''' <summary>
        ''' Order 4 follows _points at Order 3. Both are Decimal, so the compiler gives no warning
        ''' if a caller puts them the wrong way round.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=4)>  _
        Public _pointsAmount As Decimal
        
        ''' <summary>
        ''' Order 5 makes this the sixth child of the wrapper: three strings at Orders 0 to 2, two
        ''' decimals at 3 and 4, then this string.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=5)>  _
        Public _trnsNum As String
        
        ''' <summary>
        ''' Date is a value type as well. A request built with the parameterless constructor and
        ''' never assigned a date sends the minimum Date value rather than leaving the element out.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=6)>  _
        Public _transDatetime As Date
        
        ''' <summary>
        ''' Last body member, at Order 7. A member added with Order 8 would follow it without moving
        ''' any earlier element, while one inserted at a lower Order would renumber those after it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=7)>  _
        Public _transAmount As Decimal
        
        ''' <summary>
        ''' Leaves the three Decimal fields at 0 and the Date at its minimum value. The strings and
        ''' CallContext stay Nothing until assigned.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Arguments map one-to-one onto the fields, in the same order as the body members.
        ''' Swapping two String or two Decimal arguments at a call site still compiles, but sends
        ''' the values under the wrong elements.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _cardNumber As String, ByVal _storeid As String, ByVal _affiliation As String, ByVal _points As Decimal, ByVal _pointsAmount As Decimal, ByVal _trnsNum As String, ByVal _transDatetime As Date, ByVal _transAmount As Decimal)
            ' Every parameter has the same name as its field, leading underscore included. Each
            ' assignment below therefore needs Me., or it would assign a parameter to itself and
            ' leave the field at its default.
            MyBase.New
            Me.CallContext = CallContext
            Me._cardNumber = _cardNumber
            Me._storeid = _storeid
            Me._affiliation = _affiliation
            ' Decimal is a value type, so the value is copied. Later changes to the caller's
            ' variable do not reach this request.
            Me._points = _points
            Me._pointsAmount = _pointsAmount
            Me._trnsNum = _trnsNum
            ' The Date is copied as passed, with its Kind unchanged. No conversion to or from
            ' local time happens here.
            Me._transDatetime = _transDatetime
            ' The last of nine assignments, one per parameter. A field added to the class needs
            ' both a matching parameter and an assignment here, or this constructor leaves it at
            ' its default.
            Me._transAmount = _transAmount
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the redeem request. Its one body member is a plain string, and this class does not
    ''' parse or check what the string contains.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceVPOSPostRedeemPointsSvcResponse
        
        ''' <summary>
        ''' Reference type, so the field is Nothing unless the reply supplies a value.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the string as given. The serializer can build the object with the parameterless
        ''' constructor instead.
        ''' </summary>
        Public Sub New(ByVal response As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends a whole member object rather than separate fields. The create-or-update, create-link
    ''' and replace-link requests use the same header plus _memberDetail layout and differ only in
    ''' wrapper name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceValidateUserRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceValidateUserRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        ''' <summary>
        ''' The whole member detail object is sent as one body element. Its own contract decides the
        ''' child elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _memberDetail As SYDANIA_LoyaltyMember
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both arguments are stored as given, with no check for Nothing on either. The field
        ''' assignments need Me. because the parameters share the field names.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _memberDetail As SYDANIA_LoyaltyMember)
            MyBase.New
            Me.CallContext = CallContext
            Me._memberDetail = _memberDetail
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with the validate user request by wrapper name. The reply body is one string and is
    ''' returned uninterpreted.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceValidateUserResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceValidateUserResponse
        
        ''' <summary>
        ''' Single string at Order 0. The serializer fills it when it reads the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to the create-link request, which is declared near the end of the file. Request and
    ''' reply are paired by wrapper name, not by where they sit in this file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceCreateCustomerLinkMemberResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceCreateCustomerLinkMemberResponse
        
        ''' <summary>
        ''' Holds the reply as one string and is Nothing until set, as in the other string replies.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs with the member info details request at the end of the file, which sends only a header
    ''' and a card number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMemberInfoDetailsResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMemberInfoDetailsResponse
        
        ''' <summary>
        ''' Unlike the other responses, which carry strings, this reply body is a single member info
        ''' object.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As SYDANIA_LoyaltyMemberInfo
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the member info object as given. The serializer can also set the field directly
        ''' after calling the parameterless constructor.
        ''' </summary>
        Public Sub New(ByVal response As SYDANIA_LoyaltyMemberInfo)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Same header and single _memberDetail body member as the validate user request. Only the
    ''' wrapper name tells the service which operation is meant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceCreateOrUpdateMemberRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceCreateOrUpdateMemberRequest
        
        ''' <summary>
        ''' The header namespace is the same as in every other request here. A header sent under a
        ''' different namespace is a different header.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        ''' <summary>
        ''' Order 0 and the name _memberDetail match the other member requests. A member object
        ''' built for one of them can be placed in this field unchanged.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _memberDetail As SYDANIA_LoyaltyMember
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the header and the member object in that order. Neither assignment depends on
        ''' the other.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _memberDetail As SYDANIA_LoyaltyMember)
            MyBase.New
            Me.CallContext = CallContext
            Me._memberDetail = _memberDetail
        End Sub
    End Class
    
    ''' <summary>
    ''' String reply to the create-or-update request. The class applies no meaning to the text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceCreateOrUpdateMemberResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceCreateOrUpdateMemberResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Header-only request, so the wrapper goes out empty. The race list is returned as a string
    ''' array in the paired response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetRaceListRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetRaceListRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext)
            MyBase.New
            Me.CallContext = CallContext
        End Sub
    End Class
    
    ''' <summary>
    ''' Same string array layout as the other list replies. Nothing is copied, so the field holds
    ''' whatever array the serializer or caller supplies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetRaceListResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetRaceListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response() As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Header-only request for the residential status list. Its body is empty, like the other list
    ''' requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetResidentialStatusListRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetResidentialStatusListRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext)
            MyBase.New
            Me.CallContext = CallContext
        End Sub
    End Class
    
    ''' <summary>
    ''' String array reply for the residential status list, with the same layout and defaults as the
    ''' gender and race replies.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetResidentialStatusListResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetResidentialStatusListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response() As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Has the same eight body members, types and Order values as the redeem request. On the wire
    ''' only the wrapper name tells a refund from a redeem, so values built for one produce the same
    ''' body under the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceVPOSPostRefundPointsSvcRequest
        
        ''' <summary>
        ''' Header field, so it takes no part in the body Order sequence of 0 to 7 below.
        ''' </summary>
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _cardNumber As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=1)>  _
        Public _storeid As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=2)>  _
        Public _affiliation As String
        
        ''' <summary>
        ''' Decimal, so an unset value is sent as 0, as in the redeem request.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=3)>  _
        Public _points As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=4)>  _
        Public _pointsAmount As Decimal
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=5)>  _
        Public _trnsNum As String
        
        ''' <summary>
        ''' A value type like the one in the redeem request: never Nothing, and at its minimum value
        ''' until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=6)>  _
        Public _transDatetime As Date
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=7)>  _
        Public _transAmount As Decimal
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Parameter order follows the body Order 0 to 7 after CallContext. Two adjacent String or
        ''' Decimal arguments can be swapped without a compile error, putting each value under the
        ''' other's element.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _cardNumber As String, ByVal _storeid As String, ByVal _affiliation As String, ByVal _points As Decimal, ByVal _pointsAmount As Decimal, ByVal _trnsNum As String, ByVal _transDatetime As Date, ByVal _transAmount As Decimal)
            ' Runs the base constructor before the nine assignments. None of the assignments reads
            ' another field, so their order among themselves has no effect.
            MyBase.New
            Me.CallContext = CallContext
            Me._cardNumber = _cardNumber
            Me._storeid = _storeid
            Me._affiliation = _affiliation
            Me._points = _points
            Me._pointsAmount = _pointsAmount
            Me._trnsNum = _trnsNum
            Me._transDatetime = _transDatetime
            Me._transAmount = _transAmount
        End Sub
    End Class
    
    ''' <summary>
    ''' String reply to the refund request, with the same layout as the redeem reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceVPOSPostRefundPointsSvcResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Header plus a single card number at Order 0. The member points and member info details
    ''' requests have the same layout under other wrapper names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMemberDetailsRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMemberDetailsRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _cardNumber As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the card number exactly as passed, with no trimming or checks. An empty string
        ''' and Nothing are both kept as they are.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _cardNumber As String)
            MyBase.New
            Me.CallContext = CallContext
            Me._cardNumber = _cardNumber
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns the same member type that the validate, create-or-update and link requests send. A
    ''' member read here can be placed in those requests' _memberDetail field without conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMemberDetailsResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMemberDetailsResponse
        
        ''' <summary>
        ''' Nothing until the serializer reads a reply or a caller assigns it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As SYDANIA_LoyaltyMember
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As SYDANIA_LoyaltyMember)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Same header plus card number body as the member details request. The reply type differs: a
    ''' reward points object rather than a member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMemberPointsRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMemberPointsRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _cardNumber As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext, ByVal _cardNumber As String)
            MyBase.New
            Me.CallContext = CallContext
            Me._cardNumber = _cardNumber
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for the member points request. Its body member is a reward points object, not a
    ''' string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMemberPointsResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMemberPointsResponse
        
        ''' <summary>
        ''' The structure of this element comes from the reward points type's own contract, not from
        ''' this class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As SYDANIA_LoyaltyMemberRewardPoints
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As SYDANIA_LoyaltyMemberRewardPoints)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends user name then password at Orders 0 and 1. The validate online user request has the
    ''' identical body, but its reply is a Boolean, while this one returns a member object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetOnlineUserDetailsRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetOnlineUserDetailsRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        ''' <summary>
        ''' First body element. Swapping the Order values of the two fields would put the password
        ''' element before the user name.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=1)>  _
        Public _password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Both string arguments have the same type, so swapped arguments compile and send each
        ''' value under the other element.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _userName As String, ByVal _password As String)
            MyBase.New
            Me.CallContext = CallContext
            Me._userName = _userName
            Me._password = _password
        End Sub
    End Class
    
    ''' <summary>
    ''' Returns a full member object, with the same type as the member details reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetOnlineUserDetailsResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetOnlineUserDetailsResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As SYDANIA_LoyaltyMember
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As SYDANIA_LoyaltyMember)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Same two-string body as the online user details request. Only the wrapper name distinguishes
    ''' the two calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceValidateOnlineUserRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceValidateOnlineUserRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _userName As String
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=1)>  _
        Public _password As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext, ByVal _userName As String, ByVal _password As String)
            MyBase.New
            Me.CallContext = CallContext
            Me._userName = _userName
            Me._password = _password
        End Sub
    End Class
    
    ''' <summary>
    ''' The only reply here whose body is a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceValidateOnlineUserResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceValidateOnlineUserResponse
        
        ''' <summary>
        ''' Boolean is a value type. An instance built with the parameterless constructor holds
        ''' False until the serializer or a caller sets it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As Boolean
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Copies the Boolean value into the field.
        ''' </summary>
        Public Sub New(ByVal response As Boolean)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Same header plus _memberDetail layout as the create-link request. Only the wrapper name
    ''' separates replacing a link from creating one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceReplaceCustomerLinkMemberRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceReplaceCustomerLinkMemberRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _memberDetail As SYDANIA_LoyaltyMember
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the header and the member object as given. Neither is checked for Nothing.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _memberDetail As SYDANIA_LoyaltyMember)
            MyBase.New
            Me.CallContext = CallContext
            Me._memberDetail = _memberDetail
        End Sub
    End Class
    
    ''' <summary>
    ''' String reply to the replace-link request, with no interpretation in this class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceReplaceCustomerLinkMemberResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceReplaceCustomerLinkMemberResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Sends card number and store id at Orders 0 and 1. These are the same names, types and
    ''' positions as the first two elements of the redeem and refund requests.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceVPOSCheckPointsSvcRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceVPOSCheckPointsSvcRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _cardNumber As String
        
        ''' <summary>
        ''' Lowercase _storeid, the same spelling as in the redeem and refund requests. The element
        ''' name must match exactly.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=1)>  _
        Public _storeid As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The card number and store id are both strings, so a call site that swaps them still
        ''' compiles.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _cardNumber As String, ByVal _storeid As String)
            MyBase.New
            Me.CallContext = CallContext
            Me._cardNumber = _cardNumber
            Me._storeid = _storeid
        End Sub
    End Class
    
    ''' <summary>
    ''' The reply carries its own points type rather than the reward points type used by the member
    ''' points reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceVPOSCheckPointsSvcResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceVPOSCheckPointsSvcResponse
        
        ''' <summary>
        ''' The child elements come from that type's contract. This class only places it at Order 0.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response As SYDANIA_LoyaltyMemberVPOSPoints
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response As SYDANIA_LoyaltyMemberVPOSPoints)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Header-only request for the highest education list. Its wrapper element has no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetHighestEducationListRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetHighestEducationListRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext)
            MyBase.New
            Me.CallContext = CallContext
        End Sub
    End Class
    
    ''' <summary>
    ''' String array reply for the highest education list, the last of the five list replies that
    ''' share this layout.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetHighestEducationListResponse", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetHighestEducationListResponse
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public response() As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal response() As String)
            MyBase.New
            Me.response = response
        End Sub
    End Class
    
    ''' <summary>
    ''' Header-only request whose reply is the marital status response declared first in the file.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMaritalStatusListRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMaritalStatusListRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext)
            MyBase.New
            Me.CallContext = CallContext
        End Sub
    End Class
    
    ''' <summary>
    ''' Same layout as the create-or-update, validate and replace-link requests. Only the wrapper
    ''' name selects the create-link operation, whose reply is declared earlier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceCreateCustomerLinkMemberRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceCreateCustomerLinkMemberRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        ''' <summary>
        ''' Order 0 is the only body position. The member's own contract decides what goes inside
        ''' this element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _memberDetail As SYDANIA_LoyaltyMember
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal CallContext As CallContext, ByVal _memberDetail As SYDANIA_LoyaltyMember)
            MyBase.New
            Me.CallContext = CallContext
            Me._memberDetail = _memberDetail
        End Sub
    End Class
    
    ''' <summary>
    ''' Header plus card number, the same layout as the member details and member points requests.
    ''' Its reply is the member info details response declared earlier.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="LoyaltyMemberServiceGetMemberInfoDetailsRequest", WrapperNamespace:="http://tempuri.org", IsWrapped:=True)>  _
    Public Class LoyaltyMemberServiceGetMemberInfoDetailsRequest
        
        <System.ServiceModel.MessageHeaderAttribute([Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts")>  _
        Public CallContext As CallContext
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://tempuri.org", Order:=0)>  _
        Public _cardNumber As String
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Assigns the header and card number with Me., since both parameters share their field
        ''' names. A bare assignment would leave the fields at Nothing.
        ''' </summary>
        Public Sub New(ByVal CallContext As CallContext, ByVal _cardNumber As String)
            MyBase.New
            Me.CallContext = CallContext
            Me._cardNumber = _cardNumber
        End Sub
    End Class
End Namespace
