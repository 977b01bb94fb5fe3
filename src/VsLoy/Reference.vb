Option Strict On
Option Explicit On


Namespace VsLoy
    
    ''' <summary>
    ''' The contract Name and Namespace must match what the service sends. If either differs,
    ''' incoming data does not bind to this type. The attribute marks the class as tool-generated,
    ''' so hand edits here are lost when it is generated again.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SYDANIA_LoyaltyMemberRewardPoints", [Namespace]:="http://schemas.datacontract.org/2004/07/Dynamics.Ax.Application"),  _
     System.SerializableAttribute()>  _
    Public Class SYDANIA_LoyaltyMemberRewardPoints
        Inherits XppObjectBase
        
        ''' <summary>
        ''' Under serialization through SerializableAttribute, a stream without this field still
        ''' loads and the field stays at its default. Absent numbers read as 0 and absent strings as
        ''' Nothing, so 0 cannot be told apart from a missing value.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AvailablePointsField As Decimal
        
        ''' <summary>
        ''' The card number is stored exactly as given, with no check on length or format, and it is
        ''' written only by the CardNumber setter or by deserialization.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExpiredPointsField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private IssuedPointsField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameOnCardField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UsedPointsField As Decimal
        
        ''' <summary>
        ''' The serializer reads and writes this member through the property, so deserializing a
        ''' value that differs from the field's current value also raises a change notification.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AvailablePoints() As Decimal
            Get
                ' The getter returns whatever was last set or deserialized. Nothing in the class
                ' derives this value from IssuedPoints, UsedPoints or ExpiredPoints, so the class
                ' keeps no arithmetic relation between the four.
                Return Me.AvailablePointsField
            End Get
            Set
                ' Decimal.Equals compares numeric value and ignores scale. If 1.0 is stored and
                ' 1.00 is assigned, nothing changes: the field keeps 1.0 and no notification is
                ' raised.
                If (Me.AvailablePointsField.Equals(value) <> true) Then
                    ' The field is written before the event is raised, so a handler that reads
                    ' AvailablePoints during the notification already sees the new value.
                    Me.AvailablePointsField = value
                    ' The name passed here must match the property name exactly, or listeners
                    ' bound to AvailablePoints will not see the update.
                    Me.RaisePropertyChanged("AvailablePoints")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The DataMember attribute gives no Name, so the wire element is named after the property,
        ''' CardNumber. IsRequired is left false, so a message without this element still
        ''' deserializes.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardNumber() As String
            Get
                Return Me.CardNumberField
            End Get
            Set
                ' Compares references, not text, so assigning an equal string held in a different
                ' instance still counts as a change and raises a notification. Setting Nothing
                ' over Nothing raises none.
                If (Object.ReferenceEquals(Me.CardNumberField, value) <> true) Then
                    ' For example, suppose the field holds a string read from the service and the
                    ' same text is assigned again from a new string built at runtime. The
                    ' references differ, so the field is replaced and "CardNumber" is raised even
                    ' though the text is the same.
                    Me.CardNumberField = value
                    Me.RaisePropertyChanged("CardNumber")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ExpiredPoints() As Decimal
            Get
                Return Me.ExpiredPointsField
            End Get
            Set
                ' Only a numeric difference counts as a change. With 3 stored, assigning 3.000
                ' changes nothing, while assigning 2.5 stores 2.5 and raises "ExpiredPoints".
                If (Me.ExpiredPointsField.Equals(value) <> true) Then
                    Me.ExpiredPointsField = value
                    Me.RaisePropertyChanged("ExpiredPoints")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property IssuedPoints() As Decimal
            Get
                ' IssuedPoints is not limited to any range, so negative values are stored and
                ' returned unchanged.
                Return Me.IssuedPointsField
            End Get
            Set
                If (Me.IssuedPointsField.Equals(value) <> true) Then
                    Me.IssuedPointsField = value
                    Me.RaisePropertyChanged("IssuedPoints")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NameOnCard() As String
            Get
                Return Me.NameOnCardField
            End Get
            Set
                ' The name is compared by reference like CardNumber, so replacing Nothing with an
                ' empty string counts as a change and raises "NameOnCard".
                If (Object.ReferenceEquals(Me.NameOnCardField, value) <> true) Then
                    Me.NameOnCardField = value
                    Me.RaisePropertyChanged("NameOnCard")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UsedPoints() As Decimal
            Get
                Return Me.UsedPointsField
            End Get
            Set
                ' As in the other numeric setters, a value equal to the current one leaves the
                ' field alone and raises no event.
                If (Me.UsedPointsField.Equals(value) <> true) Then
                    Me.UsedPointsField = value
                    Me.RaisePropertyChanged("UsedPoints")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Point-of-sale view of a card. It follows the same change-only notification rules as the
    ''' reward point record above, with strings compared by reference and numbers by value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SYDANIA_LoyaltyMemberVPOSPoints", [Namespace]:="http://schemas.datacontract.org/2004/07/Dynamics.Ax.Application"),  _
     System.SerializableAttribute()>  _
    Public Class SYDANIA_LoyaltyMemberVPOSPoints
        Inherits XppObjectBase
        
        ''' <summary>
        ''' This amount is stored apart from AvailablePoints and from the two conversion values. No
        ''' code here converts between them, so a caller that derives one from another must set each
        ''' property itself.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AvailableAmountField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AvailablePointsField As Decimal
        
        ''' <summary>
        ''' If the field is absent, this holds the default value of NoYes, whatever that means to
        ''' the service.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardBlockedField As NoYes
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConversionAmountField As Decimal
        
        ''' <summary>
        ''' ConversionPoints and ConversionAmount are plain stored values. No code in this class
        ''' reads either of them.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ConversionPointsField As Decimal
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StoreIdField As String
        
        ''' <summary>
        ''' The field and property names start in lower case. With no Order given, the data contract
        ''' serializer writes members sorted by ordinal name, and upper-case letters sort before
        ''' lower-case ones. The wire order is therefore AvailableAmount through StoreId, then
        ''' affiliation, then status.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private affiliationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private statusField As String
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AvailableAmount() As Decimal
            Get
                Return Me.AvailableAmountField
            End Get
            Set
                If (Me.AvailableAmountField.Equals(value) <> true) Then
                    Me.AvailableAmountField = value
                    Me.RaisePropertyChanged("AvailableAmount")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AvailablePoints() As Decimal
            Get
                Return Me.AvailablePointsField
            End Get
            Set
                If (Me.AvailablePointsField.Equals(value) <> true) Then
                    Me.AvailablePointsField = value
                    Me.RaisePropertyChanged("AvailablePoints")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardBlocked() As NoYes
            Get
                ' The getter hands back the stored NoYes value without checking that it is a
                ' defined member of the enum.
                Return Me.CardBlockedField
            End Get
            Set
                ' Enum values are compared by value, so assigning the current value again raises
                ' no notification.
                If (Me.CardBlockedField.Equals(value) <> true) Then
                    ' An enum can hold any value of its underlying type, so a value the enum does
                    ' not name is stored and reported just like a named one.
                    Me.CardBlockedField = value
                    Me.RaisePropertyChanged("CardBlocked")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardNumber() As String
            Get
                Return Me.CardNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CardNumberField, value) <> true) Then
                    Me.CardNumberField = value
                    Me.RaisePropertyChanged("CardNumber")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConversionAmount() As Decimal
            Get
                Return Me.ConversionAmountField
            End Get
            Set
                If (Me.ConversionAmountField.Equals(value) <> true) Then
                    Me.ConversionAmountField = value
                    Me.RaisePropertyChanged("ConversionAmount")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ConversionPoints() As Decimal
            Get
                Return Me.ConversionPointsField
            End Get
            Set
                If (Me.ConversionPointsField.Equals(value) <> true) Then
                    Me.ConversionPointsField = value
                    Me.RaisePropertyChanged("ConversionPoints")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StoreId() As String
            Get
                ' The store identifier is kept as text and not checked against anything. Nothing
                ' is returned when the element was absent.
                Return Me.StoreIdField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StoreIdField, value) <> true) Then
                    Me.StoreIdField = value
                    Me.RaisePropertyChanged("StoreId")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The lower-case property name is the member name on the wire. Renaming it to match the
        ''' other members would stop it from binding to service data.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property affiliation() As String
            Get
                Return Me.affiliationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.affiliationField, value) <> true) Then
                    Me.affiliationField = value
                    Me.RaisePropertyChanged("affiliation")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property status() As String
            Get
                ' When no status was received, the getter returns Nothing, not an empty string.
                Return Me.statusField
            End Get
            Set
                ' Compares by reference, like the other string members, so an equal status in a
                ' new string instance is still reported as a change.
                If (Object.ReferenceEquals(Me.statusField, value) <> true) Then
                    Me.statusField = value
                    Me.RaisePropertyChanged("status")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base of the SYDANIA_ records. Every setter of a subclass reports its change through
    ''' RaisePropertyChanged here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="XppObjectBase", [Namespace]:="http://schemas.datacontract.org/2004/07/Dynamics.Ax.Application"),  _
     System.SerializableAttribute()>  _
    Public Class XppObjectBase
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This field is kept out of field-based serialization. The data contract serializer
        ''' reaches it instead through ExtensionData, where it stores elements this type does not
        ''' declare so that they are written back when the object is sent again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' Browsable(false) hides the property from designers and property grids. It does not
        ''' affect serialization.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' This setter stores the value with no comparison and no change notification,
                ' unlike the data member setters in the derived classes.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers run on the thread that assigns a property, and they run before the setter
        ''' returns.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The method is Protected, so only this class and its subclasses can raise the event.
        ''' Subclasses pass the property name as a literal string, which is not checked against any
        ''' real member.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Me is passed as the sender, so handlers receive the derived instance whose property
            ' changed. RaiseEvent does nothing when no handler is attached.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Minimal card record holding only the card number and the name on the card. It uses the same
    ''' reference-compared, change-only notification as the other string members derived from
    ''' XppObjectBase.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="SYDANIA_LoyaltyMemberInfo", [Namespace]:="http://schemas.datacontract.org/2004/07/Dynamics.Ax.Application"),  _
     System.SerializableAttribute()>  _
    Public Class SYDANIA_LoyaltyMemberInfo
        Inherits XppObjectBase
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameOnCardField As String
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CardNumber() As String
            Get
                Return Me.CardNumberField
            End Get
            Set
                ' Assigning the same string instance again, or Nothing over Nothing, skips both
                ' the store and the event.
                If (Object.ReferenceEquals(Me.CardNumberField, value) <> true) Then
                    Me.CardNumberField = value
                    Me.RaisePropertyChanged("CardNumber")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NameOnCard() As String
            Get
                Return Me.NameOnCardField
            End Get
            Set
                ' The name setter behaves like the card number setter. Only a different reference
                ' triggers the store and the "NameOnCard" event.
                If (Object.ReferenceEquals(Me.NameOnCardField, value) <> true) Then
                    Me.NameOnCardField = value
                    Me.RaisePropertyChanged("NameOnCard")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Sent as the SOAP header of every request: the company, language and user the service
    ''' works as.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="CallContext", [Namespace]:="http://schemas.microsoft.com/dynamics/2010/01/datacontracts"),  _
     System.SerializableAttribute()>  _
    Public Class CallContext
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' CallContext does not inherit XppObjectBase. It carries its own extension data field,
        ''' event and RaisePropertyChanged, so a change made to the base class does not reach it.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' EmitDefaultValue stays at its default of true on these members, so a Company left as
        ''' Nothing is still written, as a nil element, rather than omitted.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LanguageField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LogonAsUserField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The company is sent exactly as set. Any case or padding in the text reaches the service
        ''' unchanged.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Company() As String
            Get
                Return Me.CompanyField
            End Get
            Set
                ' The comparison is by reference, so setting Company to an equal string from
                ' another source still raises "Company".
                If (Object.ReferenceEquals(Me.CompanyField, value) <> true) Then
                    Me.CompanyField = value
                    Me.RaisePropertyChanged("Company")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Language() As String
            Get
                Return Me.LanguageField
            End Get
            Set
                ' The language code is stored as given and is not validated.
                If (Object.ReferenceEquals(Me.LanguageField, value) <> true) Then
                    Me.LanguageField = value
                    Me.RaisePropertyChanged("Language")
                End If
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LogonAsUser() As String
            Get
                Return Me.LogonAsUserField
            End Get
            Set
                ' Setting Nothing over a stored user name counts as a change, clears the field and
                ' raises "LogonAsUser".
                If (Object.ReferenceEquals(Me.LogonAsUserField, value) <> true) Then
                    Me.LogonAsUserField = value
                    Me.RaisePropertyChanged("LogonAsUser")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one in XppObjectBase. A handler attached here sees only
        ''' changes to Company, Language and LogonAsUser.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This copy mirrors the base class method. The setters above pass their own property
        ''' names, which must match exactly for bound listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
