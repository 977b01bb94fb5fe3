Option Strict Off
Option Explicit On

Imports System.Runtime.Serialization

Namespace VsLoy
    
    ''' <summary>
    ''' The contract Name and Namespace, not the class name, are what the service matches on.
    ''' Changing either attribute value stops messages from binding to this class. The GeneratedCode
    ''' attribute marks this file as service-reference output, so updating the reference rewrites it
    ''' and drops hand edits.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="SYDANIA_LoyaltyMember", [Namespace]:="http://schemas.datacontract.org/2004/07/Dynamics.Ax.Application"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class SYDANIA_LoyaltyMember
        Inherits XppObjectBase
        
        ''' <summary>
        ''' OptionalField lets formatter-based (binary or SOAP) deserialization accept streams that
        ''' lack this field, leaving it at its default. On the data-contract wire the DataMember on
        ''' the property is optional by default, so an absent element also leaves the default:
        ''' Nothing for strings, and 0, False or Date.MinValue for value types.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AXCustAccountField As String
        
        ''' <summary>
        ''' DataMember sits on the properties, not on these fields, so the data-contract serializer
        ''' reads and writes each value through the property accessors. Formatter-based
        ''' serialization instead copies these fields directly and bypasses the setters and their
        ''' change branch.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private AddressLocationNameField As String
        
        ''' <summary>
        ''' An absent element leaves Date.MinValue, which cannot be told apart from that value
        ''' actually being sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BirthDateField As Date
        
        ''' <summary>
        ''' BlockNum is text, so content with a letter suffix is kept as sent. BuildingNum, beside
        ''' it, is a Long and accepts only whole numbers.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BlockNumField As String
        
        ''' <summary>
        ''' The wire element is named BuildingCompliment exactly as spelled here. Changing the
        ''' spelling of the property changes the element the service has to send.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BuildingComplimentField As String
        
        ''' <summary>
        ''' An absent element and a sent zero both read as 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BuildingNumField As Long
        
        ''' <summary>
        ''' In the written order, BusinessNature follows BuildingNum: at the third character, 's'
        ''' (0x73) sorts after 'i' (0x69).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private BusinessNatureField As String
        
        ''' <summary>
        ''' Card numbers are held as text, so leading zeros and any separators survive
        ''' deserialization unchanged, which a numeric member would not keep.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CardNumberField As String
        
        ''' <summary>
        ''' City is written before CompanyName, because at the second character 'i' (0x69) is lower
        ''' than 'o' (0x6F).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CityField As String
        
        ''' <summary>
        ''' CompanyName is a value of the member record itself. It is set independently of the
        ''' Company in the CallContext that TrLoyalty sends with each call.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CompanyNameField As String
        
        ''' <summary>
        ''' CountryRegion precedes County in the message: the names match up to "Count", and then
        ''' 'r' (0x72) sorts before 'y' (0x79).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountryRegionField As String
        
        ''' <summary>
        ''' County and CountryRegion are separate text members. Nothing here ties one to the other
        ''' or checks that they agree.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CountyField As String
        
        ''' <summary>
        ''' Nothing in this class checks the text it holds, so an email or phone value is stored
        ''' exactly as the service sends it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private EmailField As String
        
        ''' <summary>
        ''' Extension is an ordinary text member. It is unrelated to the ExtensionData mechanism of
        ''' the fault classes below, and this class itself declares no ExtensionData.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ExtensionField As String
        
        ''' <summary>
        ''' FirstName, MiddleName, LastName, Name, KnownAs and NameOnCard are separate members.
        ''' Setting one never updates another, so a change to one name has to be made on each member
        ''' that should show it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FirstNameField As String
        
        ''' <summary>
        ''' Gender, like MaritalStatus, Race and the other descriptive members, is free text, and
        ''' this class enforces no set of allowed values.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private GenderField As String
        
        ''' <summary>
        ''' Phone numbers stay text, which keeps a leading plus sign or zero that a numeric type
        ''' would lose.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HandphoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HighestEducationLevelField As String
        
        ''' <summary>
        ''' HomePhone is written after HighestEducationLevel, because at the second character 'o'
        ''' (0x6F) follows 'i' (0x69).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private HomePhoneField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private KnownAsField As String
        
        ''' <summary>
        ''' LastName sorts after KnownAs because 'L' (0x4C) follows 'K' (0x4B), and before
        ''' MaritalStatus because 'L' precedes 'M' (0x4D).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private LastNameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MaritalStatusField As String
        
        ''' <summary>
        ''' MemberNameAlias comes before MiddleName on the wire, because 'e' (0x65) sorts before 'i'
        ''' (0x69) at the second character.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MemberNameAliasField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MiddleNameField As String
        
        ''' <summary>
        ''' Ordinal order puts uppercase ahead of lowercase, so NRIC precedes Name: at the second
        ''' character, 'R' (0x52) is lower than 'a' (0x61).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NRICField As String
        
        ''' <summary>
        ''' A name that is a prefix of another sorts first, so Name is written before NameOnCard.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private NameOnCardField As String
        
        ''' <summary>
        ''' Occupation precedes OfficePhone, because 'c' (0x63) sorts before 'f' (0x66) at the
        ''' second character.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OccupationField As String
        
        ''' <summary>
        ''' OfficePhone, HomePhone and Handphone are independent members, so any one of them may be
        ''' Nothing while another is set.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private OfficePhoneField As String
        
        ''' <summary>
        ''' Race is written after OfficePhone, because 'O' (0x4F) precedes 'R' (0x52). It comes
        ''' before ReferalCardNumber, because 'a' (0x61) precedes 'e' (0x65).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private RaceField As String
        
        ''' <summary>
        ''' The element is named ReferalCardNumber exactly as spelled. It sorts before
        ''' ReplacementCardNumber because 'f' (0x66) precedes 'p' (0x70) at the third character.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReferalCardNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ReplacementCardNumberField As String
        
        ''' <summary>
        ''' ResidentialStatus is written after ReplacementCardNumber, because 's' (0x73) follows 'p'
        ''' (0x70) at the third character.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ResidentialStatusField As String
        
        ''' <summary>
        ''' SalaryRange is free text, so a range is kept as the service words it, and nothing here
        ''' parses bounds out of it.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private SalaryRangeField As String
        
        ''' <summary>
        ''' A DataSet writes itself as XML through its own serialization, schema included, so this
        ''' member's size grows with every table and row it holds.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StateField As DataSet
        
        ''' <summary>
        ''' An absent element leaves False, so a missing status reads the same as an explicit False.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StatusField As Boolean
        
        ''' <summary>
        ''' Street, StreetName and StreetNumber are written in that order. The shorter name Street
        ''' comes first as a prefix, and then 'a' (0x61) sorts before 'u' (0x75).
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StreetField As String
        
        ''' <summary>
        ''' This member is typed Long, so its element content must parse as a 64-bit integer.
        ''' Non-numeric text makes deserialization of the whole object fail. An absent element
        ''' leaves 0.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StreetNameField As Long
        
        ''' <summary>
        ''' StreetNumber is text while StreetName is a Long, so the two members accept different
        ''' content even though they sit side by side.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StreetNumberField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private UnitNumField As String
        
        ''' <summary>
        ''' ZipCode is text, so a code with leading zeros or letters is kept exactly as sent.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ZipCodeField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private messageField As String
        
        ''' <summary>
        ''' No Name or Order is given, so the wire element is the property name and members are
        ''' written in ordinal order of their names. That is why AXCustAccount ("AX") sorts ahead of
        ''' AddressLocationName ("Ad"), and why lowercase message comes last. Renaming a property
        ''' changes both its element name and its position in the message.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AXCustAccount() As String
            Get
                ' The getter returns the stored field itself. For strings that makes no
                ' difference, because a String cannot be changed in place.
                Return Me.AXCustAccountField
            End Get
            Set
                ' Strings are compared by reference, not by text. Assigning a different String
                ' instance with the same characters still stores it and raises PropertyChanged.
                ' Assigning the same instance, or Nothing over Nothing, does neither. Every
                ' String, array and DataSet setter in this file follows this rule.
                If (Object.ReferenceEquals(Me.AXCustAccountField, value) <> true) Then
                    ' The field is assigned before the event is raised, so handlers that read the
                    ' property see the new value.
                    Me.AXCustAccountField = value
                    ' The literal must equal the property name character for character. Listeners
                    ' that match on the name, such as data binding, ignore an event that carries
                    ' any other text.
                    Me.RaisePropertyChanged("AXCustAccount")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' During data-contract reading, this setter runs once for each element present. On the
        ''' freshly created object every field starts at Nothing, so any value other than Nothing
        ''' passes the reference check and takes the change branch.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property AddressLocationName() As String
            Get
                Return Me.AddressLocationNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.AddressLocationNameField, value) <> true) Then
                    Me.AddressLocationNameField = value
                    Me.RaisePropertyChanged("AddressLocationName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes a Date as xs:dateTime text whose ending depends on Kind. Utc
        ''' values end in Z, Local values carry the machine's offset, and Unspecified values carry
        ''' neither.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BirthDate() As Date
            Get
                ' On an object built in code, this getter returns Date.MinValue until a value is
                ' set, never Nothing, because Date is a value type.
                Return Me.BirthDateField
            End Get
            Set
                ' Date.Equals compares ticks only. Changing just the Kind of an otherwise equal
                ' value counts as no change: the field keeps its old Kind and no event is raised.
                If (Me.BirthDateField.Equals(value) <> true) Then
                    ' A value with equal ticks skips this line, so the written text keeps the
                    ' ending of the old Kind.
                    Me.BirthDateField = value
                    Me.RaisePropertyChanged("BirthDate")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BlockNum() As String
            Get
                Return Me.BlockNumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BlockNumField, value) <> true) Then
                    Me.BlockNumField = value
                    Me.RaisePropertyChanged("BlockNum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BuildingCompliment() As String
            Get
                Return Me.BuildingComplimentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BuildingComplimentField, value) <> true) Then
                    Me.BuildingComplimentField = value
                    Me.RaisePropertyChanged("BuildingCompliment")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' BuildingNum accepts whole numbers from -9223372036854775808 to 9223372036854775807.
        ''' Content such as 12A, or a value beyond that range, makes deserialization of the member
        ''' object fail.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BuildingNum() As Long
            Get
                Return Me.BuildingNumField
            End Get
            Set
                ' Value types compare with Equals, so assigning the number already held stores
                ' nothing and raises no event.
                If (Me.BuildingNumField.Equals(value) <> true) Then
                    Me.BuildingNumField = value
                    Me.RaisePropertyChanged("BuildingNum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property BusinessNature() As String
            Get
                Return Me.BusinessNatureField
            End Get
            Set
                If (Object.ReferenceEquals(Me.BusinessNatureField, value) <> true) Then
                    Me.BusinessNatureField = value
                    Me.RaisePropertyChanged("BusinessNature")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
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
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property City() As String
            Get
                Return Me.CityField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CityField, value) <> true) Then
                    Me.CityField = value
                    Me.RaisePropertyChanged("City")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CompanyName() As String
            Get
                Return Me.CompanyNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CompanyNameField, value) <> true) Then
                    Me.CompanyNameField = value
                    Me.RaisePropertyChanged("CompanyName")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A country code or name arrives as text, and this class does not map it to any region
        ''' type.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CountryRegion() As String
            Get
                Return Me.CountryRegionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountryRegionField, value) <> true) Then
                    Me.CountryRegionField = value
                    Me.RaisePropertyChanged("CountryRegion")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property County() As String
            Get
                Return Me.CountyField
            End Get
            Set
                If (Object.ReferenceEquals(Me.CountyField, value) <> true) Then
                    Me.CountyField = value
                    Me.RaisePropertyChanged("County")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Email() As String
            Get
                Return Me.EmailField
            End Get
            Set
                If (Object.ReferenceEquals(Me.EmailField, value) <> true) Then
                    Me.EmailField = value
                    Me.RaisePropertyChanged("Email")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Extension() As String
            Get
                Return Me.ExtensionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ExtensionField, value) <> true) Then
                    Me.ExtensionField = value
                    Me.RaisePropertyChanged("Extension")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FirstName() As String
            Get
                Return Me.FirstNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FirstNameField, value) <> true) Then
                    Me.FirstNameField = value
                    Me.RaisePropertyChanged("FirstName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Gender() As String
            Get
                Return Me.GenderField
            End Get
            Set
                If (Object.ReferenceEquals(Me.GenderField, value) <> true) Then
                    Me.GenderField = value
                    Me.RaisePropertyChanged("Gender")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Handphone() As String
            Get
                Return Me.HandphoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HandphoneField, value) <> true) Then
                    Me.HandphoneField = value
                    Me.RaisePropertyChanged("Handphone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HighestEducationLevel() As String
            Get
                Return Me.HighestEducationLevelField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HighestEducationLevelField, value) <> true) Then
                    Me.HighestEducationLevelField = value
                    Me.RaisePropertyChanged("HighestEducationLevel")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property HomePhone() As String
            Get
                Return Me.HomePhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.HomePhoneField, value) <> true) Then
                    Me.HomePhoneField = value
                    Me.RaisePropertyChanged("HomePhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property KnownAs() As String
            Get
                Return Me.KnownAsField
            End Get
            Set
                If (Object.ReferenceEquals(Me.KnownAsField, value) <> true) Then
                    Me.KnownAsField = value
                    Me.RaisePropertyChanged("KnownAs")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property LastName() As String
            Get
                Return Me.LastNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.LastNameField, value) <> true) Then
                    Me.LastNameField = value
                    Me.RaisePropertyChanged("LastName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MaritalStatus() As String
            Get
                Return Me.MaritalStatusField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MaritalStatusField, value) <> true) Then
                    Me.MaritalStatusField = value
                    Me.RaisePropertyChanged("MaritalStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MemberNameAlias() As String
            Get
                Return Me.MemberNameAliasField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MemberNameAliasField, value) <> true) Then
                    Me.MemberNameAliasField = value
                    Me.RaisePropertyChanged("MemberNameAlias")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property MiddleName() As String
            Get
                Return Me.MiddleNameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MiddleNameField, value) <> true) Then
                    Me.MiddleNameField = value
                    Me.RaisePropertyChanged("MiddleName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NRIC() As String
            Get
                Return Me.NRICField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NRICField, value) <> true) Then
                    Me.NRICField = value
                    Me.RaisePropertyChanged("NRIC")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' This member is named Name. It has no link to the Name parameter of the DataContract
        ''' attribute on the class, which fixes the contract name.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Name() As String
            Get
                Return Me.NameField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameField, value) <> true) Then
                    Me.NameField = value
                    Me.RaisePropertyChanged("Name")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' NameOnCard is independent of the card number members, so changing CardNumber leaves it
        ''' as it was.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property NameOnCard() As String
            Get
                Return Me.NameOnCardField
            End Get
            Set
                If (Object.ReferenceEquals(Me.NameOnCardField, value) <> true) Then
                    Me.NameOnCardField = value
                    Me.RaisePropertyChanged("NameOnCard")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Occupation() As String
            Get
                Return Me.OccupationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OccupationField, value) <> true) Then
                    Me.OccupationField = value
                    Me.RaisePropertyChanged("Occupation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property OfficePhone() As String
            Get
                Return Me.OfficePhoneField
            End Get
            Set
                If (Object.ReferenceEquals(Me.OfficePhoneField, value) <> true) Then
                    Me.OfficePhoneField = value
                    Me.RaisePropertyChanged("OfficePhone")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Race() As String
            Get
                Return Me.RaceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.RaceField, value) <> true) Then
                    Me.RaceField = value
                    Me.RaisePropertyChanged("Race")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReferalCardNumber() As String
            Get
                Return Me.ReferalCardNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReferalCardNumberField, value) <> true) Then
                    Me.ReferalCardNumberField = value
                    Me.RaisePropertyChanged("ReferalCardNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' A replacement number does not overwrite CardNumber. Both members hold their own values
        ''' and raise their own events.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ReplacementCardNumber() As String
            Get
                Return Me.ReplacementCardNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ReplacementCardNumberField, value) <> true) Then
                    Me.ReplacementCardNumberField = value
                    Me.RaisePropertyChanged("ReplacementCardNumber")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ResidentialStatus() As String
            Get
                Return Me.ResidentialStatusField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ResidentialStatusField, value) <> true) Then
                    Me.ResidentialStatusField = value
                    Me.RaisePropertyChanged("ResidentialStatus")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property SalaryRange() As String
            Get
                Return Me.SalaryRangeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.SalaryRangeField, value) <> true) Then
                    Me.SalaryRangeField = value
                    Me.RaisePropertyChanged("SalaryRange")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' State is written before Status: the names match up to "Stat", and then 'e' (0x65) sorts
        ''' before 'u' (0x75).
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property State() As DataSet
            Get
                ' The getter hands out the stored DataSet itself, so a caller that edits its
                ' tables changes this object's data directly.
                Return Me.StateField
            End Get
            Set
                ' Only replacing the DataSet raises PropertyChanged. Adding, editing or removing
                ' rows in the current DataSet leaves the field reference unchanged and raises
                ' nothing.
                If (Object.ReferenceEquals(Me.StateField, value) <> true) Then
                    ' Storing a different DataSet object takes this branch even when its contents
                    ' equal the old one's, because only the reference is compared.
                    Me.StateField = value
                    Me.RaisePropertyChanged("State")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' As an xs:boolean, Status accepts the texts true, false, 1 and 0 on the wire. Any other
        ''' content fails deserialization.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Status() As Boolean
            Get
                Return Me.StatusField
            End Get
            Set
                If (Me.StatusField.Equals(value) <> true) Then
                    Me.StatusField = value
                    Me.RaisePropertyChanged("Status")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Street is a text member separate from StreetName and StreetNumber, and setting one never
        ''' changes the others.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Street() As String
            Get
                Return Me.StreetField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StreetField, value) <> true) Then
                    Me.StreetField = value
                    Me.RaisePropertyChanged("Street")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StreetName() As Long
            Get
                Return Me.StreetNameField
            End Get
            Set
                If (Me.StreetNameField.Equals(value) <> true) Then
                    Me.StreetNameField = value
                    Me.RaisePropertyChanged("StreetName")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StreetNumber() As String
            Get
                Return Me.StreetNumberField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StreetNumberField, value) <> true) Then
                    Me.StreetNumberField = value
                    Me.RaisePropertyChanged("StreetNumber")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' UnitNum is text, unlike BuildingNum, which is a Long.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property UnitNum() As String
            Get
                Return Me.UnitNumField
            End Get
            Set
                If (Object.ReferenceEquals(Me.UnitNumField, value) <> true) Then
                    Me.UnitNumField = value
                    Me.RaisePropertyChanged("UnitNum")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ZipCode() As String
            Get
                Return Me.ZipCodeField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ZipCodeField, value) <> true) Then
                    Me.ZipCodeField = value
                    Me.RaisePropertyChanged("ZipCode")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' XML element names are case-sensitive. This member is written and read as lowercase
        ''' "message", and renaming the property to Message would stop it matching the service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property message() As String
            Get
                ' This returns Nothing when the service omitted the element, as every string
                ' member here does.
                Return Me.messageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.messageField, value) <> true) Then
                    Me.messageField = value
                    Me.RaisePropertyChanged("message")
                End If
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the fault detail the service returns. It binds on the Fault namespace, which differs
    ''' from the member contract's namespace. Through IExtensibleDataObject, elements this class
    ''' does not declare are kept in ExtensionData and written back out if the fault is serialized
    ''' again.
    ''' </summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="AifFault", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class AifFault
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' NonSerialized keeps the extension payload out of formatter-based serialization. Only the
        ''' data-contract serializer carries it, through ExtensionData.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' AifFault writes its members in the ordinal order of their names: CustomDetailXml first,
        ''' then FaultMessageListArray, InfologMessageList, StackTrace and XppExceptionType.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private CustomDetailXmlField As String
        
        ''' <summary>
        ''' Nesting runs AifFault, then FaultMessageList, then FaultMessage. Any level may be
        ''' Nothing when the service omits it, so walk each level with a check.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FaultMessageListArrayField() As FaultMessageList
        
        ''' <summary>
        ''' An absent element leaves Nothing here too, not an empty array.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InfologMessageListField() As InfologMessage
        
        ''' <summary>
        ''' This holds text sent by the service. It is an ordinary data member, and AifFault does
        ''' not derive from Exception, so it has nothing to do with Exception.StackTrace.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private StackTraceField As String
        
        ''' <summary>
        ''' As an Integer member, its element content must parse as a 32-bit whole number from
        ''' -2147483648 to 2147483647, or deserialization of the fault fails.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XppExceptionTypeField As Integer
        
        ''' <summary>
        ''' Hidden from the Windows Forms property grid and designers, which would otherwise list
        ''' the opaque extension payload.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                ' This is Nothing until the serializer sets it while reading or code assigns it,
                ' because the field has no other initializer.
                Return Me.extensionDataField
            End Get
            Set
                ' Unlike the data members, this setter stores the value unconditionally and never
                ' raises PropertyChanged.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any XML here arrives as plain text and is not turned into objects. Reading it needs a
        ''' separate XML load, which can fail on an empty or malformed string.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property CustomDetailXml() As String
            Get
                ' Returns the XML as one string exactly as received, or Nothing when the service
                ' sent no custom detail.
                Return Me.CustomDetailXmlField
            End Get
            Set
                ' Assigning an equal XML string that was built separately still takes this branch.
                ' The XML text is compared by reference only, never normalized or compared as
                ' text.
                If (Object.ReferenceEquals(Me.CustomDetailXmlField, value) <> true) Then
                    Me.CustomDetailXmlField = value
                    Me.RaisePropertyChanged("CustomDetailXml")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing the array raises PropertyChanged; changing an element inside the existing
        ''' array does not. An absent element leaves Nothing rather than an empty array, so check
        ''' before looping.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FaultMessageListArray() As FaultMessageList()
            Get
                ' Returns the stored array reference, not a copy, so every caller shares it with
                ' this fault.
                Return Me.FaultMessageListArrayField
            End Get
            Set
                ' Assigning Nothing over an existing array takes this branch too, and readers then
                ' have to treat the list as absent.
                If (Object.ReferenceEquals(Me.FaultMessageListArrayField, value) <> true) Then
                    Me.FaultMessageListArrayField = value
                    Me.RaisePropertyChanged("FaultMessageListArray")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is InfologMessageList, without the Array suffix of
        ''' FaultMessageListArray. Each name has to stay as written for the fault to bind.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InfologMessageList() As InfologMessage()
            Get
                ' Entries come back in the order the service wrote them, and nothing here sorts or
                ' filters them by type.
                Return Me.InfologMessageListField
            End Get
            Set
                If (Object.ReferenceEquals(Me.InfologMessageListField, value) <> true) Then
                    Me.InfologMessageListField = value
                    Me.RaisePropertyChanged("InfologMessageList")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property StackTrace() As String
            Get
                ' Returns Nothing when the service left the element out. Nothing here fills in a
                ' stack trace of its own.
                Return Me.StackTraceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.StackTraceField, value) <> true) Then
                    Me.StackTraceField = value
                    Me.RaisePropertyChanged("StackTrace")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property XppExceptionType() As Integer
            Get
                Return Me.XppExceptionTypeField
            End Get
            Set
                ' An absent element leaves 0, which cannot be told apart from a sent 0.
                If (Me.XppExceptionTypeField.Equals(value) <> true) Then
                    Me.XppExceptionTypeField = value
                    Me.RaisePropertyChanged("XppExceptionType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Raised from every data-member setter in this class. ExtensionData never raises it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each call builds a new PropertyChangedEventArgs that carries only the name, and handlers
        ''' read the new value back through the property. The method is Protected, so classes
        ''' derived from AifFault can raise the event for members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Handlers run synchronously on
            ' the setter's thread. If one throws, the exception reaches the caller of the setter
            ' after the new value has already been stored.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<summary>
    '''Auto-generated class
    '''</summary>
    <System.Runtime.Serialization.DataContractAttribute(Name:="FaultMessageList", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.SerializableAttribute()>  _
    Public Class FaultMessageList
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' As on AifFault, this is kept out of formatter-based serialization and carried only by
        ''' the data-contract serializer.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' The written order is Document, DocumentOperation, FaultMessageArray, Field, Service,
        ''' ServiceOperation, ServiceOperationParameter, XPath, XmlLine and XmlPosition, each name
        ''' sorted ordinally against the next.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private DocumentOperationField As String
        
        ''' <summary>
        ''' This array follows the reference rule: only replacing the whole array raises
        ''' PropertyChanged, and an absent element leaves Nothing.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FaultMessageArrayField() As FaultMessage
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private FieldField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOperationField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private ServiceOperationParameterField As String
        
        ''' <summary>
        ''' XPath sorts ahead of XmlLine because uppercase 'P' (0x50) is lower than 'm' (0x6D) at
        ''' the second character.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XPathField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XmlLineField As String
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private XmlPositionField As String
        
        ''' <summary>
        ''' Like every ExtensionData property here, this is not a data member, so it never appears
        ''' as an element of its own. The serializer fills it through the IExtensibleDataObject
        ''' interface.
        ''' </summary>
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' Stored without a change check or event, like the AifFault counterpart.
                Me.extensionDataField = value
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Document() As String
            Get
                Return Me.DocumentField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DocumentField, value) <> true) Then
                    Me.DocumentField = value
                    Me.RaisePropertyChanged("Document")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property DocumentOperation() As String
            Get
                Return Me.DocumentOperationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.DocumentOperationField, value) <> true) Then
                    Me.DocumentOperationField = value
                    Me.RaisePropertyChanged("DocumentOperation")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each FaultMessage in this array has its own ExtensionData, so unknown elements are kept
        ''' per message, not per list.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property FaultMessageArray() As FaultMessage()
            Get
                Return Me.FaultMessageArrayField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FaultMessageArrayField, value) <> true) Then
                    Me.FaultMessageArrayField = value
                    Me.RaisePropertyChanged("FaultMessageArray")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Field is a text member of the fault list and is written between FaultMessageArray and
        ''' Service.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Field() As String
            Get
                Return Me.FieldField
            End Get
            Set
                If (Object.ReferenceEquals(Me.FieldField, value) <> true) Then
                    Me.FieldField = value
                    Me.RaisePropertyChanged("Field")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Service, ServiceOperation and ServiceOperationParameter are independent text members. A
        ''' fault may fill any of them and leave the rest Nothing.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Service() As String
            Get
                Return Me.ServiceField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceField, value) <> true) Then
                    Me.ServiceField = value
                    Me.RaisePropertyChanged("Service")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceOperation() As String
            Get
                Return Me.ServiceOperationField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceOperationField, value) <> true) Then
                    Me.ServiceOperationField = value
                    Me.RaisePropertyChanged("ServiceOperation")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property ServiceOperationParameter() As String
            Get
                Return Me.ServiceOperationParameterField
            End Get
            Set
                If (Object.ReferenceEquals(Me.ServiceOperationParameterField, value) <> true) Then
                    Me.ServiceOperationParameterField = value
                    Me.RaisePropertyChanged("ServiceOperationParameter")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property XPath() As String
            Get
                ' Returns the XPath text as received, and nothing here evaluates it against any
                ' document.
                Return Me.XPathField
            End Get
            Set
                If (Object.ReferenceEquals(Me.XPathField, value) <> true) Then
                    Me.XPathField = value
                    Me.RaisePropertyChanged("XPath")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' XmlLine and XmlPosition are strings on the wire. Any numeric use needs parsing that can
        ''' fail on empty or non-numeric text.
        ''' </summary>
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property XmlLine() As String
            Get
                Return Me.XmlLineField
            End Get
            Set
                If (Object.ReferenceEquals(Me.XmlLineField, value) <> true) Then
                    Me.XmlLineField = value
                    Me.RaisePropertyChanged("XmlLine")
                End If
            End Set
        End Property
        
        <System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property XmlPosition() As String
            Get
                ' XmlPosition is independent of XmlLine, so either may be Nothing while the other
                ' is set.
                Return Me.XmlPositionField
            End Get
            Set
                If (Object.ReferenceEquals(Me.XmlPositionField, value) <> true) Then
                    Me.XmlPositionField = value
                    Me.RaisePropertyChanged("XmlPosition")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Each fault class declares its own PropertyChanged, so a handler attached to an AifFault
        ''' hears nothing from the lists and messages nested under it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Behaves like the AifFault version: a no-op without handlers, and handlers run after the
        ''' field is stored.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This contract has its own namespace, unlike AifFault, FaultMessageList and FaultMessage,
    ''' which share the Fault namespace. Its name and namespace have to match what the service sends
    ''' for the entries of InfologMessageList to bind.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="InfologMessage", [Namespace]:="http://schemas.datacontract.org/2004/07/Microsoft.Dynamics.AX.Framework.Services"),  _
     System.SerializableAttribute()>  _
    Public Class InfologMessage
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This holds the message's type as the service sends it. An absent element leaves the
        ''' default of that type.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private InfologMessageTypeField As InfologMessageType
        
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                ' The value is stored as is. Unknown elements of an infolog entry are kept here
                ' and written back when the entry is serialized again.
                Me.extensionDataField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The Global. prefix only roots the lookup of the attribute's namespace. It behaves
        ''' exactly like the unprefixed DataMember attributes elsewhere in this file.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property InfologMessageType() As InfologMessageType
            Get
                Return Me.InfologMessageTypeField
            End Get
            Set
                ' The comparison uses Equals rather than a reference check, so a value that equals
                ' the stored one is dropped without an event.
                If (Me.InfologMessageTypeField.Equals(value) <> true) Then
                    Me.InfologMessageTypeField = value
                    Me.RaisePropertyChanged("InfologMessageType")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' The element here is Message with a capital M, unlike the lowercase message of the member
        ''' contract. Case has to match exactly in each class.
        ''' </summary>
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the innermost fault level, one object for each entry of
    ''' FaultMessageList.FaultMessageArray, holding a single Message text plus any extension data.
    ''' DebuggerStepThrough makes the debugger step over its accessors instead of into them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Runtime.Serialization", "4.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Runtime.Serialization.DataContractAttribute(Name:="FaultMessage", [Namespace]:="http://schemas.microsoft.com/dynamics/2008/01/documents/Fault"),  _
     System.SerializableAttribute()>  _
    Public Class FaultMessage
        Inherits Object
        Implements System.Runtime.Serialization.IExtensibleDataObject, System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Elements the service adds to a fault message beyond Message end up here, so they are
        ''' kept when the object is written again.
        ''' </summary>
        <System.NonSerializedAttribute()>  _
        Private extensionDataField As System.Runtime.Serialization.ExtensionDataObject
        
        ''' <summary>
        ''' This is the only data member of the class, and a fault message with no text element
        ''' reads as Nothing here.
        ''' </summary>
        <System.Runtime.Serialization.OptionalFieldAttribute()>  _
        Private MessageField As String
        
        <Global.System.ComponentModel.BrowsableAttribute(false)>  _
        Public Property ExtensionData() As System.Runtime.Serialization.ExtensionDataObject Implements System.Runtime.Serialization.IExtensibleDataObject.ExtensionData
            Get
                Return Me.extensionDataField
            End Get
            Set
                Me.extensionDataField = value
            End Set
        End Property
        
        <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
        Public Property Message() As String
            Get
                Return Me.MessageField
            End Get
            Set
                If (Object.ReferenceEquals(Me.MessageField, value) <> true) Then
                    Me.MessageField = value
                    Me.RaisePropertyChanged("Message")
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Only the Message setter raises this event. ExtensionData changes pass without one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run synchronously after MessageField has been assigned, so they read the
            ' new text.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
