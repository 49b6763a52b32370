' Defines the data objects a SOAP-encoded car-selection service exchanges: request objects
' carrying lookup keys and Boolean option flags, response objects pairing an Integer status and
' status text with a data sequence, sequence objects wrapping a record array beside a separate
' empty flag, and record objects holding per-vehicle values. A caller fills a request, and the
' reply is read back as a response whose data holds a sequence whose array holds records, some of
' which nest further records. XmlSerializer reads and writes every class through its public
' properties, and each property only stores or returns its private backing field. Reference and
' Nullable members are marked nullable, so Nothing travels as a nil element, while plain Integer,
' Long and Boolean members always carry a value.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdRecord
    
    ''' <summary>
    ''' Vehicle detail record in which every member is either a String or a Nullable value, so any
    ''' single value can be missing from a reply without failing deserialization. No element name is
    ''' given in the attributes, so the serializer uses each property name as the element name;
    ''' renaming a property changes the wire contract, while renaming a backing field affects only
    ''' the formatters that the Serializable attribute enables.
    ''' </summary>
    Private axisConfigurationField As String
    
    ''' <summary>
    ''' A nil carId element reads back with HasValue False. Reading .Value on it throws
    ''' InvalidOperationException, so test HasValue or use GetValueOrDefault first.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nothing and 0 are distinct states: a nil ccmTech element gives HasValue = False, while an
    ''' element carrying 0 gives HasValue = True and Value = 0.
    ''' </summary>
    Private ccmTechField As System.Nullable(Of Integer)
    
    Private constructionTypeField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private modIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' The horsepower pair and the kilowatt pair below are stored separately. Nothing here converts
    ''' one unit into the other or requires From not to exceed To, so each of the four values stands
    ''' alone and may be absent alone.
    ''' </summary>
    Private powerHpFromField As System.Nullable(Of Integer)
    
    Private powerHpToField As System.Nullable(Of Integer)
    
    Private powerKwFromField As System.Nullable(Of Integer)
    
    Private powerKwToField As System.Nullable(Of Integer)
    
    Private tonnageField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The year bounds follow the same rule as the power bounds: each is optional by itself, and no
    ''' ordering between From and To is enforced by this class.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfiguration() As String
        Get
            ' Returns the stored reference unchanged, with no trimming or defaulting, so callers
            ' see exactly what was deserialized or last assigned.
            Return Me.axisConfigurationField
        End Get
        Set
            ' Stores the value without validation. An empty string and Nothing stay different:
            ' Nothing is written as a nil element and an empty string as an empty element.
            Me.axisConfigurationField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            ' Assigning Nothing clears the id, so it is serialized as nil rather than as 0.
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property ccmTech() As System.Nullable(Of Integer)
        Get
            Return Me.ccmTechField
        End Get
        Set
            Me.ccmTechField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionType() As String
        Get
            Return Me.constructionTypeField
        End Get
        Set
            Me.constructionTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modId() As System.Nullable(Of Long)
        Get
            ' Same Nullable pattern as carId and manuId; check HasValue before use.
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerHpFromField
        End Get
        Set
            Me.powerHpFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerHpToField
        End Get
        Set
            Me.powerHpToField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKwFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerKwFromField
        End Get
        Set
            Me.powerKwFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKwTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerKwToField
        End Get
        Set
            Me.powerKwToField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnage() As System.Nullable(Of Integer)
        Get
            ' Nullable like the other numeric members; an absent tonnage does not default to 0
            ' here.
            Return Me.tonnageField
        End Get
        Set
            Me.tonnageField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstrFromField
        End Get
        Set
            Me.yearOfConstrFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrTo() As System.Nullable(Of Integer)
        Get
            ' The getter returns the Nullable as stored, so callers comparing years must handle
            ' the case where either bound has no value.
            Return Me.yearOfConstrToField
        End Get
        Set
            Me.yearOfConstrToField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdWithTermRecord
    
    ''' <summary>
    ''' Pairs the vehicle, manufacturer and model ids with their text values. The ids are
    ''' Nullable(Of Long) and the texts are Strings, so an id and its matching text can each be
    ''' present or missing independently.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private carTypeField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nothing ties manuName to manuId; setting one leaves the other unchanged.
    ''' </summary>
    Private manuNameField As String
    
    Private modIdField As System.Nullable(Of Long)
    
    Private modelNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' A nil carId reads back as a Nullable with no value rather than as 0.
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType() As String
        Get
            Return Me.carTypeField
        End Get
        Set
            ' Stored as given; an empty string is kept rather than turned into Nothing.
            Me.carTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuName() As String
        Get
            Return Me.manuNameField
        End Get
        Set
            Me.manuNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modId() As System.Nullable(Of Long)
        Get
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelName() As String
        Get
            ' The getter does no lookup; the model name exists only if it was deserialized or
            ' assigned.
            Return Me.modelNameField
        End Get
        Set
            ' Assigning Nothing makes the model name serialize as a nil element.
            Me.modelNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIds2RecordSeq
    
    ''' <summary>
    ''' Holds the records of a VehicleByIds2Response reply. The array can be Nothing, so check it
    ''' before reading Length or indexing.
    ''' </summary>
    Private arrayField() As VehicleByIds2Record
    
    ''' <summary>
    ''' Kept separately from the array. No code here derives it from the array's length, so a
    ''' consumer should check the array itself before trusting either value alone.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleByIds2Record()
        Get
            ' Returns the stored array reference, not a copy, so changing an element through the
            ' result changes this object's contents too.
            Return Me.arrayField
        End Get
        Set
            ' Keeps the caller's array reference. Later changes the caller makes to that array
            ' show up here, because arrays are reference types and assignment does not copy them.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Boolean cannot be Nothing, so an object made with New reports False here until it is
            ' set.
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIds2Response
    
    ''' <summary>
    ''' Reply wrapper: data holds the sequence, while status and statusText sit beside it. data is
    ''' nullable, so read data.array only after checking that data is not Nothing.
    ''' </summary>
    Private dataField As VehicleByIds2RecordSeq
    
    ''' <summary>
    ''' A plain Integer, so a reply lacking this element leaves it at 0, which cannot be told apart
    ''' from an explicit 0.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nullable text that goes with status; it may be Nothing even when status is set.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleByIds2RecordSeq
        Get
            ' Returns the sequence object by reference; changes made through it affect this
            ' response.
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            Return Me.statusTextField
        End Get
        Set
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIds2Request
    
    ''' <summary>
    ''' Lookup request by numeric ids with several Boolean option flags. Every flag is a value type
    ''' with no null state, so a request built with New and given only carIds is sent with each flag
    ''' False and provider 0.
    ''' </summary>
    Private axlesField As Boolean
    
    Private cabsField As Boolean
    
    ''' <summary>
    ''' The ids to look up, held in a LongList. Nullable, so leaving it unset sends a nil element
    ''' instead of an empty list.
    ''' </summary>
    Private carIdsField As LongList
    
    ''' <summary>
    ''' Free-text String passed through unchanged; this class does not parse or validate its format.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' Because Boolean has no Nothing, this flag is always sent and defaults to False.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Sent as a nil element while Nothing; otherwise its text goes out unchanged.
    ''' </summary>
    Private countryUserSettingField As String
    
    ''' <summary>
    ''' Nullable String; left unset, it goes out as nil.
    ''' </summary>
    Private langField As String
    
    Private motorCodesField As Boolean
    
    ''' <summary>
    ''' An Integer that starts at 0 and is always serialized; leaving it unset sends 0.
    ''' </summary>
    Private providerField As Integer
    
    Private secondaryTypesField As Boolean
    
    ''' <summary>
    ''' Like the other flags in this request, it is always sent and is False unless set to True.
    ''' </summary>
    Private vehicleDetails2Field As Boolean
    
    Private vehicleTermsField As Boolean
    
    Private wheelbasesField As Boolean
    
    '''<remarks/>
    Public Property axles() As Boolean
        Get
            Return Me.axlesField
        End Get
        Set
            ' The setter does no checks; any Boolean is accepted.
            Me.axlesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cabs() As Boolean
        Get
            Return Me.cabsField
        End Get
        Set
            Me.cabsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carIds() As LongList
        Get
            ' Returns the LongList reference as stored, with no copy.
            Return Me.carIdsField
        End Get
        Set
            Me.carIdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set
            ' Stored without trimming or validation.
            Me.countriesCarSelectionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property countryGroupFlag() As Boolean
        Get
            Return Me.countryGroupFlagField
        End Get
        Set
            Me.countryGroupFlagField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryUserSetting() As String
        Get
            Return Me.countryUserSettingField
        End Get
        Set
            Me.countryUserSettingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorCodes() As Boolean
        Get
            Return Me.motorCodesField
        End Get
        Set
            Me.motorCodesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' No range check: any Integer, negative ones included, is kept and sent.
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property secondaryTypes() As Boolean
        Get
            Return Me.secondaryTypesField
        End Get
        Set
            Me.secondaryTypesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vehicleDetails2() As Boolean
        Get
            Return Me.vehicleDetails2Field
        End Get
        Set
            Me.vehicleDetails2Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vehicleTerms() As Boolean
        Get
            Return Me.vehicleTermsField
        End Get
        Set
            Me.vehicleTermsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property wheelbases() As Boolean
        Get
            Return Me.wheelbasesField
        End Get
        Set
            ' Last flag; same always-sent, default-False rule as the others.
            Me.wheelbasesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdsStringListRequest
    
    ''' <summary>
    ''' Same members as VehicleByIdsRequest except that carIds is a StringList rather than a
    ''' LongList, so the ids go out as text and this class does no numeric conversion.
    ''' </summary>
    Private carIdsField As StringList
    
    ''' <summary>
    ''' Nullable String; Nothing goes out as a nil element.
    ''' </summary>
    Private countryField As String
    
    Private countryUserSettingField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Value-typed flags in this request are always sent; leaving one unset sends False.
    ''' </summary>
    Private motorCodesField As Boolean
    
    Private passengerCarDetailsField As Boolean
    
    ''' <summary>
    ''' Defaults to 0 and is always serialized, the same as in the other request types here.
    ''' </summary>
    Private providerField As Integer
    
    Private vehicleTermsField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carIds() As StringList
        Get
            Return Me.carIdsField
        End Get
        Set
            ' Keeps the caller's StringList reference without copying it.
            Me.carIdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryUserSetting() As String
        Get
            Return Me.countryUserSettingField
        End Get
        Set
            Me.countryUserSettingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            ' Plain store with no validation of the language text.
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorCodes() As Boolean
        Get
            Return Me.motorCodesField
        End Get
        Set
            Me.motorCodesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property passengerCarDetails() As Boolean
        Get
            Return Me.passengerCarDetailsField
        End Get
        Set
            Me.passengerCarDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vehicleTerms() As Boolean
        Get
            Return Me.vehicleTermsField
        End Get
        Set
            ' Last flag of this request; always serialized, False by default.
            Me.vehicleTermsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PassengerCarDetailsRecord
    
    ''' <summary>
    ''' Descriptive vehicle record made of Strings and Nullable(Of Integer) values, so any member
    ''' may be absent from a reply. It appears nested inside VehicleByIdsRecord.
    ''' </summary>
    Private brakeSystemField As String
    
    Private constructionTypeField As String
    
    ''' <summary>
    ''' Nil in the reply gives a Nullable with no value; check HasValue before arithmetic.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The two capacity members are stored separately; nothing here computes one from the other, so
    ''' they can disagree or each be missing.
    ''' </summary>
    Private cylinderCapacityCcmField As System.Nullable(Of Integer)
    
    Private cylinderCapacityLiterField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Text stored as received; no mapping to an enumeration is done here.
    ''' </summary>
    Private fuelTypeField As String
    
    Private fuelTypeProcessField As String
    
    Private impulsionTypeField As String
    
    Private manuNameField As String
    
    Private modelNameField As String
    
    Private motorTypeField As String
    
    ''' <summary>
    ''' The horsepower and kilowatt values are independent fields; setting one does not update the
    ''' other.
    ''' </summary>
    Private powerHPField As System.Nullable(Of Integer)
    
    Private powerKWField As System.Nullable(Of Integer)
    
    Private typeNameField As String
    
    ''' <summary>
    ''' Nullable Integer, so code reading it must decide what to do when HasValue is False.
    ''' </summary>
    Private typeNumberField As System.Nullable(Of Integer)
    
    Private valvesField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The year bounds are optional one by one, and no order between From and To is checked.
    ''' </summary>
    Private yearOfConstructionFromField As System.Nullable(Of Integer)
    
    Private yearOfConstructionToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSystem() As String
        Get
            ' Returns the stored String as is, possibly Nothing.
            Return Me.brakeSystemField
        End Get
        Set
            Me.brakeSystemField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionType() As String
        Get
            Return Me.constructionTypeField
        End Get
        Set
            Me.constructionTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderField
        End Get
        Set
            ' Accepts any Nullable Integer, Nothing included; Nothing serializes as nil.
            Me.cylinderField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityCcm() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityCcmField
        End Get
        Set
            Me.cylinderCapacityCcmField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityLiter() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityLiterField
        End Get
        Set
            Me.cylinderCapacityLiterField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelType() As String
        Get
            Return Me.fuelTypeField
        End Get
        Set
            Me.fuelTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeProcess() As String
        Get
            Return Me.fuelTypeProcessField
        End Get
        Set
            Me.fuelTypeProcessField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property impulsionType() As String
        Get
            Return Me.impulsionTypeField
        End Get
        Set
            Me.impulsionTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuName() As String
        Get
            Return Me.manuNameField
        End Get
        Set
            Me.manuNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelName() As String
        Get
            Return Me.modelNameField
        End Get
        Set
            Me.modelNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorType() As String
        Get
            Return Me.motorTypeField
        End Get
        Set
            Me.motorTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHP() As System.Nullable(Of Integer)
        Get
            Return Me.powerHPField
        End Get
        Set
            Me.powerHPField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKW() As System.Nullable(Of Integer)
        Get
            Return Me.powerKWField
        End Get
        Set
            Me.powerKWField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property typeName() As String
        Get
            Return Me.typeNameField
        End Get
        Set
            Me.typeNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property typeNumber() As System.Nullable(Of Integer)
        Get
            Return Me.typeNumberField
        End Get
        Set
            Me.typeNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property valves() As System.Nullable(Of Integer)
        Get
            ' Same Nullable handling as the other counts in this record.
            Return Me.valvesField
        End Get
        Set
            Me.valvesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstructionFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionFromField
        End Get
        Set
            Me.yearOfConstructionFromField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstructionTo() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionToField
        End Get
        Set
            ' Setter of the last member; plain assignment with no validation.
            Me.yearOfConstructionToField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdsRecord
    
    ''' <summary>
    ''' Per-vehicle result that nests up to four sub-records under one id. carId is a plain Long, so
    ''' a reply lacking it reads as 0, unlike the Nullable ids in the nested records.
    ''' </summary>
    Private carIdField As Long
    
    ''' <summary>
    ''' Nullable sequence; read its array only after checking for Nothing, since the four nested
    ''' members can each be absent alone.
    ''' </summary>
    Private motorCodesField As MotorCodesByCarIdRecordSeq
    
    ''' <summary>
    ''' Property name matches the passengerCarDetails flag of VehicleByIdsRequest; the object itself
    ''' may be Nothing.
    ''' </summary>
    Private passengerCarDetailsField As PassengerCarDetailsRecord
    
    ''' <summary>
    ''' A VehicleByIdRecord nested here; its own members are Nullable too, so both this reference
    ''' and the inner values need checks.
    ''' </summary>
    Private vehicleDetailsField As VehicleByIdRecord
    
    ''' <summary>
    ''' Holds the ids-and-names record; may be Nothing in a reply.
    ''' </summary>
    Private vehicleTermsField As VehicleByIdWithTermRecord
    
    '''<remarks/>
    Public Property carId() As Long
        Get
            ' Returns the Long directly; 0 is also what an unset or missing id looks like.
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCodes() As MotorCodesByCarIdRecordSeq
        Get
            Return Me.motorCodesField
        End Get
        Set
            ' Stores the reference given, without a copy.
            Me.motorCodesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property passengerCarDetails() As PassengerCarDetailsRecord
        Get
            Return Me.passengerCarDetailsField
        End Get
        Set
            Me.passengerCarDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleDetails() As VehicleByIdRecord
        Get
            Return Me.vehicleDetailsField
        End Get
        Set
            Me.vehicleDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleTerms() As VehicleByIdWithTermRecord
        Get
            Return Me.vehicleTermsField
        End Get
        Set
            Me.vehicleTermsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdsRecordSeq
    
    ''' <summary>
    ''' Sequence holding VehicleByIdsRecord entries for VehicleByIdsResponse. The array may be
    ''' Nothing, and it is stored by reference.
    ''' </summary>
    Private arrayField() As VehicleByIdsRecord
    
    ''' <summary>
    ''' Set on its own, apart from the array; nothing here keeps it in step with the array's length.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleByIdsRecord()
        Get
            ' Returns the same array instance every call, not a copy.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            ' Plain assignment; setting True does not clear the array, nor does setting False
            ' create one.
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdsResponse
    
    ''' <summary>
    ''' Reply wrapper for VehicleByIdsRequest. Check data for Nothing before reaching data.array and
    ''' then each record's nested members.
    ''' </summary>
    Private dataField As VehicleByIdsRecordSeq
    
    ''' <summary>
    ''' Always present as a number; a missing element leaves 0.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleByIdsRecordSeq
        Get
            ' Returns the sequence reference, not a copy.
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            Return Me.statusTextField
        End Get
        Set
            ' Stored as given; may be Nothing.
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleByIdsRequest
    
    ''' <summary>
    ''' Numeric-id version of the lookup request; the three Boolean flags share their names with the
    ''' nested members of VehicleByIdsRecord.
    ''' </summary>
    Private carIdsField As LongList
    
    Private countryField As String
    
    Private countryUserSettingField As String
    
    Private langField As String
    
    ''' <summary>
    ''' Value-typed, so False is sent when the caller never sets it.
    ''' </summary>
    Private motorCodesField As Boolean
    
    Private passengerCarDetailsField As Boolean
    
    ''' <summary>
    ''' Integer that is always serialized; 0 unless assigned.
    ''' </summary>
    Private providerField As Integer
    
    Private vehicleTermsField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carIds() As LongList
        Get
            Return Me.carIdsField
        End Get
        Set
            ' Keeps the caller's LongList reference without copying.
            Me.carIdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryUserSetting() As String
        Get
            Return Me.countryUserSettingField
        End Get
        Set
            Me.countryUserSettingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorCodes() As Boolean
        Get
            Return Me.motorCodesField
        End Get
        Set
            Me.motorCodesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property passengerCarDetails() As Boolean
        Get
            Return Me.passengerCarDetailsField
        End Get
        Set
            Me.passengerCarDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vehicleTerms() As Boolean
        Get
            Return Me.vehicleTermsField
        End Get
        Set
            Me.vehicleTermsField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleIdsByKeyNumberPlates3Record
    
    ''' <summary>
    ''' Result record for the key-number lookup. It names its model id modelId rather than the modId
    ''' used elsewhere; since element names follow property names, renaming either to match would
    ''' change what is read from the wire.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nullable String; Nothing is written as nil.
    ''' </summary>
    Private carNameField As String
    
    Private firstCountryField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nullable(Of Long); a nil element yields HasValue False.
    ''' </summary>
    Private modelIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            ' Plain store; Nothing clears the id.
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carName() As String
        Get
            Return Me.carNameField
        End Get
        Set
            Me.carNameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property firstCountry() As String
        Get
            Return Me.firstCountryField
        End Get
        Set
            Me.firstCountryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            Me.modelIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleIdsByKeyNumberPlates3RecordSeq
    
    ''' <summary>
    ''' Holds the key-number lookup records; the array can be Nothing and is kept by reference.
    ''' </summary>
    Private arrayField() As VehicleIdsByKeyNumberPlates3Record
    
    ''' <summary>
    ''' Independent of the array; a consumer should look at the array too rather than relying on
    ''' this flag alone.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByKeyNumberPlates3Record()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Stores the caller's array itself, so later changes to it are visible here.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleIdsByKeyNumberPlates3Response
    
    ''' <summary>
    ''' Reply wrapper for the key-number lookup; data may be Nothing, so check it before using
    ''' data.array.
    ''' </summary>
    Private dataField As VehicleIdsByKeyNumberPlates3RecordSeq
    
    ''' <summary>
    ''' Plain Integer that reads as 0 when the element is missing.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByKeyNumberPlates3RecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statusText() As String
        Get
            Return Me.statusTextField
        End Get
        Set
            ' Stored as given; Nothing stays Nothing.
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleIdsByKeyNumberPlates2Request
    
    ''' <summary>
    ''' Request for the key-number lookup. Strings go out as nil when Nothing, while the Boolean and
    ''' the two Integers are always sent, defaulting to False and 0.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    ''' <summary>
    ''' Sent as a String exactly as set; this class does no formatting or validation of it.
    ''' </summary>
    Private keySystemNumberField As String
    
    ''' <summary>
    ''' Integer with no range check; 0 when left unset.
    ''' </summary>
    Private keySystemTypeField As Integer
    
    Private langField As String
    
    Private providerField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set
            Me.countriesCarSelectionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property countryGroupFlag() As Boolean
        Get
            ' Always serialized because Boolean has no null state.
            Return Me.countryGroupFlagField
        End Get
        Set
            Me.countryGroupFlagField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryUserSetting() As String
        Get
            Return Me.countryUserSettingField
        End Get
        Set
            Me.countryUserSettingField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property keySystemNumber() As String
        Get
            Return Me.keySystemNumberField
        End Get
        Set
            Me.keySystemNumberField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property keySystemType() As Integer
        Get
            Return Me.keySystemTypeField
        End Get
        Set
            Me.keySystemTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            ' Plain store with no validation; defaults to 0.
            Me.providerField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class VehicleIdsByVendorId2Record
    
    ''' <summary>
    ''' Small result record of a vehicle id and two Strings, each of which may be absent.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private firstCountryField As String
    
    ''' <summary>
    ''' Nullable String; an empty string and Nothing serialize differently, as an empty element and
    ''' a nil element.
    ''' </summary>
    Private termField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' A nil element gives HasValue False; check before reading Value.
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property firstCountry() As String
        Get
            Return Me.firstCountryField
        End Get
        Set
            Me.firstCountryField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property term() As String
        Get
            ' Returns the stored String without changes.
            Return Me.termField
        End Get
        Set
            ' Plain assignment, the last member; no validation or change notification.
            Me.termField = value
        End Set
    End Property
End Class
