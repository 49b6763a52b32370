' Declares the data contracts sent to and received from a remote vehicle-catalogue SOAP service. A
' caller fills a request object with language, country, provider and identifier values and with
' Boolean switches, and XmlSerializer writes it under SOAP encoding. The reply comes back as a
' response or record object. Most list results are wrapped in a RecordSeq class that pairs an
' array of records with an empty flag, and VehicleByIds2Record nests several such wrappers, one
' per kind of detail. The classes hold no logic beyond field-backed properties, so every rule
' lives in the attributes and in the property types.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Serializable allows runtime serialization of AxleModelsResponse, and DebuggerStepThrough makes
''' the debugger step over its accessors. SoapType places the type in an XML namespace that must
''' match the one the service uses, or SOAP-encoded type matching between the two ends breaks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsResponse
    
    ''' <summary>
    ''' Holds the result sequence. Because the property is marked IsNullable, a nil data element in
    ''' the reply arrives as Nothing, so check it before dereferencing, for example when status
    ''' reports a problem.
    ''' </summary>
    Private dataField As AxleModelsRecordSeq
    
    ''' <summary>
    ''' Integer value type with no nullable marker, so it always has a value: if the reply leaves it
    ''' out it reads as 0, which cannot be told apart from a 0 that was actually sent.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Text accompanying status. It may be Nothing when the service sends a nil element.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleModelsRecordSeq
        Get
            ' Returns the stored reference itself, so changing the returned sequence changes the
            ' sequence held by this response.
            Return Me.dataField
        End Get
        Set
            ' No validation: any value, including Nothing, is stored exactly as given.
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            ' Plain read of the stored code. The serializer fills it through this property, so
            ' renaming the property would change the XML element name it expects.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsRequest
    
    ''' <summary>
    ''' The XML element names of this request come from the property names, since no ElementName is
    ''' given. Renaming country, lang, manuId or provider therefore changes what goes on the wire.
    ''' </summary>
    Private countryField As String
    
    ''' <summary>
    ''' With IsNullable:=true, leaving lang as Nothing makes the serializer write a nil element
    ''' rather than omitting the element.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Long with no nullable marker, so a request built without setting it sends 0. Set it before
    ''' every call.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Integer with no nullable marker: an unset provider is sent as 0, never as nil.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            ' Stores the reference as given; an empty string and Nothing are different here,
            ' because Nothing is written as nil and an empty string as an empty element.
            Me.countryField = value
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
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set
            ' Any Long is accepted, including negatives; nothing here checks the range.
            Me.manuIdField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2Record
    
    ''' <summary>
    ''' Nullable so that a nil id in the reply becomes Nothing instead of 0. Test HasValue before
    ''' reading Value, because Value throws InvalidOperationException when no id was sent.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Name paired with manuId. It may be Nothing independently of the id.
    ''' </summary>
    Private manuNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            ' Returns a copy of the Nullable structure, so calling methods on the result never
            ' alters the stored field.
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2RecordSeq
    
    ''' <summary>
    ''' The records of the sequence. A nil array in the reply becomes Nothing, and an array of
    ''' length 0 is also possible, so both cases need handling before indexing.
    ''' </summary>
    Private arrayField() As AxlesManufacturers2Record
    
    ''' <summary>
    ''' Independent flag next to the array. Nothing in this class keeps empty and array consistent
    ''' with each other, so test array for Nothing and for Length before indexing whatever empty
    ''' says.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxlesManufacturers2Record()
        Get
            ' Returns the live array, not a copy: writing into an element of the result changes
            ' the records held by this sequence.
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Boolean default is False, so a sequence created in code and never set reports empty
            ' as False even while array is still Nothing.
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2Response
    
    ''' <summary>
    ''' Same shape as AxleModelsResponse, but the payload is AxlesManufacturers2RecordSeq. Callers
    ''' reach individual records through data, then array, then an index, and each step can be
    ''' Nothing or out of range.
    ''' </summary>
    Private dataField As AxlesManufacturers2RecordSeq
    
    ''' <summary>
    ''' Value type, so it reads as 0 when the reply omits it.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxlesManufacturers2RecordSeq
        Get
            ' Returns the stored wrapper reference. Nothing here means the reply held no data
            ' element or a nil one.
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
            ' Any Integer is stored; no set of allowed codes is checked.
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
            ' Stored as given, including Nothing.
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxlesManufacturers2Request
    
    ''' <summary>
    ''' The only two parameters of this request. manuId is absent here, unlike AxleModelsRequest, so
    ''' this call is not narrowed to one manufacturer.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Sent as 0 when left unset, because Integer cannot be nil.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            ' Nothing is sent as a nil element because of IsNullable:=true.
            Me.langField = value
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2SingleRequest
    
    ''' <summary>
    ''' Every Boolean switch in this request defaults to False, so a freshly built request sends
    ''' each switch as false until it is set. The switch names axles, cabs, motorCodes,
    ''' secondaryTypes, vehicleDetails, vehicleTerms and wheelbases match property names of
    ''' VehicleByIds2Record, which holds one nested part under each of those names.
    ''' </summary>
    Private axlesField As Boolean
    
    ''' <summary>
    ''' Plain Boolean without IsNullable, so it is always written as true or false, never nil.
    ''' </summary>
    Private cabsField As Boolean
    
    ''' <summary>
    ''' Despite the plural name this holds a single Long. VehicleByIds2StringListRequest carries
    ''' several identifiers through a StringList instead. An unset value is sent as 0.
    ''' </summary>
    Private carIdsField As Long
    
    ''' <summary>
    ''' Three separate nullable strings: countriesCarSelection, country and countryUserSetting. Each
    ''' one left as Nothing is sent as its own nil element.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' Defaults to False and is always sent.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    ''' <summary>
    ''' Sent as a nil element when left Nothing.
    ''' </summary>
    Private langField As String
    
    Private motorCodesField As Boolean
    
    ''' <summary>
    ''' Integer, so 0 is sent when unset.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Each switch below is independent; setting one does not change any other.
    ''' </summary>
    Private secondaryTypesField As Boolean
    
    Private vehicleDetailsField As Boolean
    
    Private vehicleTermsField As Boolean
    
    ''' <summary>
    ''' Lower-case b here, while VehicleByIds2Record spells the property wheelBases. The serializer
    ''' matches element names case-sensitively, so keep each spelling as it stands.
    ''' </summary>
    Private wheelbasesField As Boolean
    
    '''<remarks/>
    Public Property axles() As Boolean
        Get
            Return Me.axlesField
        End Get
        Set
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
    Public Property carIds() As Long
        Get
            Return Me.carIdsField
        End Get
        Set
            ' Any Long is stored; 0 and negatives are not rejected here.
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
            ' Stored as given, with no trimming or format check.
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
            ' Stored as given.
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
            ' Stored as given; only true or false ever goes on the wire.
            Me.motorCodesField = value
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
    Public Property secondaryTypes() As Boolean
        Get
            Return Me.secondaryTypesField
        End Get
        Set
            Me.secondaryTypesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vehicleDetails() As Boolean
        Get
            Return Me.vehicleDetailsField
        End Get
        Set
            ' Stored as given.
            Me.vehicleDetailsField = value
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
            Me.wheelbasesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2StringListRequest
    
    ''' <summary>
    ''' Same fields as VehicleByIds2SingleRequest except for two: carIds is a StringList, and the
    ''' details switch is named vehicleDetails2 rather than vehicleDetails. Because element names
    ''' follow property names, the two requests write different element names for that switch.
    ''' </summary>
    Private axlesField As Boolean
    
    Private cabsField As Boolean
    
    ''' <summary>
    ''' Reference type marked IsNullable, so unlike the Long in the single-id request it can be sent
    ''' as nil when left Nothing.
    ''' </summary>
    Private carIdsField As StringList
    
    ''' <summary>
    ''' Nullable string, sent as nil when Nothing.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    Private countryField As String
    
    ''' <summary>
    ''' False unless set.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    Private countryUserSettingField As String
    
    Private langField As String
    
    Private motorCodesField As Boolean
    
    ''' <summary>
    ''' Sent as 0 when unset.
    ''' </summary>
    Private providerField As Integer
    
    Private secondaryTypesField As Boolean
    
    ''' <summary>
    ''' The counterpart of vehicleDetails in the single-id request. It shares its name with the
    ''' vehicleDetails2 property of VehicleByIds2Record, which is typed VehicleDetailsRecord.
    ''' </summary>
    Private vehicleDetails2Field As Boolean
    
    Private vehicleTermsField As Boolean
    
    ''' <summary>
    ''' Same lower-case spelling as in the single-id request.
    ''' </summary>
    Private wheelbasesField As Boolean
    
    '''<remarks/>
    Public Property axles() As Boolean
        Get
            Return Me.axlesField
        End Get
        Set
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
    Public Property carIds() As StringList
        Get
            ' Returns the stored StringList reference, so later changes made through it are seen
            ' by this request when it is serialized.
            Return Me.carIdsField
        End Get
        Set
            ' Stored as given; Nothing is allowed and is written as nil.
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
            ' Plain read of the switch.
            Return Me.vehicleDetails2Field
        End Get
        Set
            ' Setting this has no effect on vehicleDetails, which this class does not have.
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
            Me.wheelbasesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class WheelBasesByCarIdRecord
    
    ''' <summary>
    ''' Each record holds one wheelbase entry. All three properties are IsNullable, so any of them
    ''' can arrive as Nothing independently of the others.
    ''' </summary>
    Private axlePositionField As String
    
    ''' <summary>
    ''' Nullable Integer: a nil wheelbase becomes Nothing, not 0. GetValueOrDefault() would turn
    ''' Nothing into 0 and lose that distinction.
    ''' </summary>
    Private wheelbaseField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable Long: check HasValue before using Value as a key.
    ''' </summary>
    Private wheelbaseIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axlePosition() As String
        Get
            Return Me.axlePositionField
        End Get
        Set
            Me.axlePositionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelbase() As System.Nullable(Of Integer)
        Get
            ' Returns a copy of the Nullable structure.
            Return Me.wheelbaseField
        End Get
        Set
            Me.wheelbaseField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelbaseId() As System.Nullable(Of Long)
        Get
            Return Me.wheelbaseIdField
        End Get
        Set
            Me.wheelbaseIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class WheelBasesByCarIdRecordSeq
    
    ''' <summary>
    ''' Same array-plus-flag pair as the other RecordSeq classes. Nothing here ties the two
    ''' together, so check array for Nothing and Length first.
    ''' </summary>
    Private arrayField() As WheelBasesByCarIdRecord
    
    ''' <summary>
    ''' False by default.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As WheelBasesByCarIdRecord()
        Get
            ' Live array reference, not a copy.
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
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleDetailsRecord
    
    ''' <summary>
    ''' Every property in this record is either a String or a Nullable number marked IsNullable, so
    ''' any column the service sends as nil arrives as Nothing. No property here has a value-type
    ''' default that could hide a missing value.
    ''' </summary>
    Private brakeSystemField As String
    
    Private constructionTypeField As String
    
    ''' <summary>
    ''' Nullable Integer. For example, if cylinder arrives nil and valves arrives as a number,
    ''' cylinder.HasValue is False while valves.Value can be read.
    ''' </summary>
    Private cylinderField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' cylinderCapacityCcm and cylinderCapacityLiter are two separate Nullable Integer properties.
    ''' Nothing here derives one from the other, so either may be set while the other is Nothing.
    ''' </summary>
    Private cylinderCapacityCcmField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Integer, not a fractional type, so whatever the service sends must fit a whole number or
    ''' deserialization fails.
    ''' </summary>
    Private cylinderCapacityLiterField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' fuelType and fuelTypeProcess are separate strings with no link enforced between them.
    ''' </summary>
    Private fuelTypeField As String
    
    Private fuelTypeProcessField As String
    
    Private impulsionTypeField As String
    
    Private manuNameField As String
    
    Private modelNameField As String
    
    Private motorTypeField As String
    
    ''' <summary>
    ''' powerHP and powerKW are stored separately, and neither is computed from the other. If only
    ''' powerHP arrives, powerKW stays Nothing, and powerKW.GetValueOrDefault() would give 0.
    ''' </summary>
    Private powerHPField As System.Nullable(Of Integer)
    
    Private powerKWField As System.Nullable(Of Integer)
    
    Private typeNameField As String
    
    ''' <summary>
    ''' Nullable Integer even though it is called a number, so guard it with HasValue.
    ''' </summary>
    Private typeNumberField As System.Nullable(Of Integer)
    
    Private valvesField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' yearOfConstructionFrom and yearOfConstructionTo are independent Nullable Integers. In Visual
    ''' Basic, comparing them when one is Nothing yields Nothing, which an If statement treats as
    ''' False. For example, From = 5 and To = Nothing makes From &lt;= To fail in an If.
    ''' </summary>
    Private yearOfConstructionFromField As System.Nullable(Of Integer)
    
    Private yearOfConstructionToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSystem() As String
        Get
            ' Returns the stored string reference, which can be Nothing.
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
            ' Stored as given; no range check.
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
            ' Stored as given, with no conversion to or from powerKW.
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
            ' No check here that the From value is not after the To value.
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
            ' Stored as given.
            Me.yearOfConstructionToField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class SecondaryTypesByCarIdRecord
    
    ''' <summary>
    ''' A secondary type is a description paired with a nullable id. Either can arrive as Nothing on
    ''' its own.
    ''' </summary>
    Private subTypeDescriptionField As String
    
    ''' <summary>
    ''' Nullable Long: HasValue must be True before Value is read.
    ''' </summary>
    Private subTypeIdField As System.Nullable(Of Long)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property subTypeDescription() As String
        Get
            ' Returns the stored reference, which can be Nothing.
            Return Me.subTypeDescriptionField
        End Get
        Set
            Me.subTypeDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property subTypeId() As System.Nullable(Of Long)
        Get
            ' Returns a copy of the Nullable structure.
            Return Me.subTypeIdField
        End Get
        Set
            Me.subTypeIdField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class SecondaryTypesByCarIdRecordSeq
    
    ''' <summary>
    ''' Array of secondary types plus the independent empty flag. array can be Nothing or have
    ''' length 0 whatever empty says.
    ''' </summary>
    Private arrayField() As SecondaryTypesByCarIdRecord
    
    ''' <summary>
    ''' False by default.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As SecondaryTypesByCarIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Any array is stored as given, including Nothing or one containing Nothing elements.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CabsByCarIdRecord
    
    ''' <summary>
    ''' A one-property record; each cab entry is just a nullable name.
    ''' </summary>
    Private cabNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cabName() As String
        Get
            ' May return Nothing when the service sent a nil name.
            Return Me.cabNameField
        End Get
        Set
            Me.cabNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CabsByCarIdRecordSeq
    
    ''' <summary>
    ''' Holds the cab entries for one vehicle when nested in VehicleByIds2Record.
    ''' </summary>
    Private arrayField() As CabsByCarIdRecord
    
    ''' <summary>
    ''' Not derived from array; kept as a separate stored value.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CabsByCarIdRecord()
        Get
            ' Live array reference.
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
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByCarIdRecord
    
    ''' <summary>
    ''' Four independent nullable strings describing one axle. None of them is required by this
    ''' class.
    ''' </summary>
    Private axleDescriptionField As String
    
    Private axleManufacturerField As String
    
    Private axleModelField As String
    
    ''' <summary>
    ''' The same property name as in WheelBasesByCarIdRecord, but held in a separate class and
    ''' namespace context, so values are not shared between the two.
    ''' </summary>
    Private axlePositionField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDescription() As String
        Get
            ' May be Nothing.
            Return Me.axleDescriptionField
        End Get
        Set
            Me.axleDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleManufacturer() As String
        Get
            Return Me.axleManufacturerField
        End Get
        Set
            Me.axleManufacturerField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleModel() As String
        Get
            Return Me.axleModelField
        End Get
        Set
            Me.axleModelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axlePosition() As String
        Get
            Return Me.axlePositionField
        End Get
        Set
            Me.axlePositionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByCarIdRecordSeq
    
    ''' <summary>
    ''' Axle entries for one vehicle when nested in VehicleByIds2Record.
    ''' </summary>
    Private arrayField() As AxleByCarIdRecord
    
    ''' <summary>
    ''' Independent of array, as in the other sequence wrappers.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleByCarIdRecord()
        Get
            ' Live array reference; changes to elements are visible to every holder of this
            ' wrapper.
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
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleByIds2Record
    
    ''' <summary>
    ''' The per-vehicle result that gathers every detail kind into one record. carId is a plain
    ''' Long, so it always has a value (0 if the reply omitted it), while every other property is a
    ''' reference marked IsNullable and can be Nothing. Check each nested part before use.
    ''' </summary>
    Private axlesField As AxleByCarIdRecordSeq
    
    ''' <summary>
    ''' Cab entries wrapped in their own sequence. Nothing here means the reply held no cabs element
    ''' or a nil one.
    ''' </summary>
    Private cabsField As CabsByCarIdRecordSeq
    
    ''' <summary>
    ''' The only value-type property of this record, so it is the one part that is never Nothing.
    ''' </summary>
    Private carIdField As Long
    
    ''' <summary>
    ''' Motor code entries wrapped in MotorCodesByCarIdRecordSeq.
    ''' </summary>
    Private motorCodesField As MotorCodesByCarIdRecordSeq
    
    ''' <summary>
    ''' Secondary type entries for this vehicle.
    ''' </summary>
    Private secondaryTypesField As SecondaryTypesByCarIdRecordSeq
    
    ''' <summary>
    ''' vehicleDetails and vehicleDetails2 are distinct types, VehicleByIdRecord and
    ''' VehicleDetailsRecord, stored side by side. Either, both or neither may be filled.
    ''' </summary>
    Private vehicleDetailsField As VehicleByIdRecord
    
    ''' <summary>
    ''' Typed VehicleDetailsRecord, whose numeric fields are all Nullable.
    ''' </summary>
    Private vehicleDetails2Field As VehicleDetailsRecord
    
    ''' <summary>
    ''' Typed VehicleByIdWithTermRecord, which sits under the property name vehicleTerms.
    ''' </summary>
    Private vehicleTermsField As VehicleByIdWithTermRecord
    
    ''' <summary>
    ''' Capital B in wheelBases, which differs from the lower-case wheelbases switch in the request
    ''' classes. Keep both spellings as they are, because the serializer matches element names
    ''' case-sensitively.
    ''' </summary>
    Private wheelBasesField As WheelBasesByCarIdRecordSeq
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axles() As AxleByCarIdRecordSeq
        Get
            ' Returns the stored wrapper reference, possibly Nothing.
            Return Me.axlesField
        End Get
        Set
            Me.axlesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cabs() As CabsByCarIdRecordSeq
        Get
            Return Me.cabsField
        End Get
        Set
            Me.cabsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property carId() As Long
        Get
            ' Plain Long read; 0 may mean either an identifier of 0 or an omitted element.
            Return Me.carIdField
        End Get
        Set
            ' Stored as given; nothing checks that it matches the identifier that was requested.
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCodes() As MotorCodesByCarIdRecordSeq
        Get
            ' May be Nothing. Reaching a motor code takes motorCodes, then array, then an index,
            ' then motorCode, and each step needs its own check.
            Return Me.motorCodesField
        End Get
        Set
            Me.motorCodesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property secondaryTypes() As SecondaryTypesByCarIdRecordSeq
        Get
            Return Me.secondaryTypesField
        End Get
        Set
            Me.secondaryTypesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleDetails() As VehicleByIdRecord
        Get
            Return Me.vehicleDetailsField
        End Get
        Set
            ' Stored as given; setting it does not touch vehicleDetails2.
            Me.vehicleDetailsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vehicleDetails2() As VehicleDetailsRecord
        Get
            Return Me.vehicleDetails2Field
        End Get
        Set
            ' Stored as given; setting it does not touch vehicleDetails.
            Me.vehicleDetails2Field = value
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
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wheelBases() As WheelBasesByCarIdRecordSeq
        Get
            Return Me.wheelBasesField
        End Get
        Set
            ' Stored as given.
            Me.wheelBasesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorCodesByCarIdRecordSeq
    
    ''' <summary>
    ''' Array of motor code entries. It can be Nothing or have length 0 independently of the empty
    ''' flag.
    ''' </summary>
    Private arrayField() As MotorCodesByCarIdRecord
    
    ''' <summary>
    ''' Defaults to False.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MotorCodesByCarIdRecord()
        Get
            ' Live array reference.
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
            ' Stored as given, with no check against array.
            Me.emptyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MotorCodesByCarIdRecord
    
    ''' <summary>
    ''' The single value of a motor code entry. It arrives as Nothing when the service sends nil.
    ''' </summary>
    Private motorCodeField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorCode() As String
        Get
            ' May return Nothing, so guard string operations on it.
            Return Me.motorCodeField
        End Get
        Set
            ' Stored as given, including Nothing or an empty string.
            Me.motorCodeField = value
        End Set
    End Property
End Class
