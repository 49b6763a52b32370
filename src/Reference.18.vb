' Declares the SOAP-encoded message shapes for several vehicle-id lookups: request classes
' carrying a lookup key plus language, country and provider settings, and response classes
' carrying a status code, status text and a record sequence. An XmlSerializer in SOAP mode reads
' the SoapType namespace and SoapElement attributes to map each class and property to an encoded
' element. Data comes back along the path response, then data, then array, then individual
' records. Each property reads or writes its backing field directly, with no validation,
' conversion or cross-field rule, so every constraint must be enforced by the code that fills or
' reads these objects.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKTypeNumberResponse
    
    ''' <summary>
    ''' Holds the whole result sequence. The property carries IsNullable, so a missing sequence is
    ''' written as a nil element rather than omitted, and it reads back as Nothing. Callers must
    ''' test data before touching data.array.
    ''' </summary>
    Private dataField As VehicleIdsByKTypeNumberRecordSeq
    
    ''' <summary>
    ''' Integer is a value type, so this element is always serialized. A response whose status was
    ''' never set carries 0. No member here gives meaning to particular codes; that mapping lives
    ''' wherever responses are interpreted.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Textual companion to status. It is Nothing when the incoming element is nil, so it should
    ''' not be dereferenced unchecked.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByKTypeNumberRecordSeq
        Get
            ' Returns the stored reference itself, so changes made through the returned sequence
            ' object show up in this response.
            Return Me.dataField
        End Get
        Set
            ' No check is made, and assigning Nothing is accepted. The next serialization then
            ' writes data as a nil element.
            Me.dataField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            ' Any Integer is stored as given, including negative values; the class applies no
            ' range.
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
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKTypeNumberRequest
    
    ''' <summary>
    ''' In this request carType is an Integer and is always sent, as 0 when unset. The VendorId2 and
    ''' Motor2 requests declare carType as a nullable String instead, so the element type on the
    ''' wire differs between the variants, and values cannot be copied across without conversion.
    ''' </summary>
    Private carTypeField As Integer
    
    ''' <summary>
    ''' Nullable string. When left as Nothing it is sent as a nil element, not as an empty string.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Boolean value type, so it defaults to False and is always present in the serialized request,
    ''' even if the caller never set it.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Language selector sent with the lookup. It is nil on the wire when Nothing; the class
    ''' imposes no format on it.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Integer provider number, always serialized, with 0 when unset.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' The lookup key for this request. As an Integer it is limited to the Int32 range, unlike the
    ''' Long motorId, manuId and markId keys of the other requests. An unset key goes out as 0, not
    ''' nil.
    ''' </summary>
    Private typeNumberField As Integer
    
    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set
            ' Stored unchecked, so a caller can send 0 or a negative carType without any local
            ' error.
            Me.carTypeField = value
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
            Me.providerField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property typeNumber() As Integer
        Get
            Return Me.typeNumberField
        End Get
        Set
            ' Assigning the key is the only step that distinguishes one type-number lookup from
            ' another; all other fields are shared settings.
            Me.typeNumberField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotorResponse
    
    ''' <summary>
    ''' References VehicleIdsByMotorRecordSeq, not the Motor2 sequence. Each response type is bound
    ''' to its own sequence type, so a Motor2 result cannot be stored here.
    ''' </summary>
    Private dataField As VehicleIdsByMotorRecordSeq
    
    ''' <summary>
    ''' Always serialized, with the same default of 0 as the other response status fields.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nil-able text paired with status; it may be Nothing even when status is set.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByMotorRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            ' Replaces the whole sequence reference; the previous sequence object is no longer
            ' reachable through this response.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotorRequest
    
    ''' <summary>
    ''' Integer carType, sent as 0 when not set, matching the plain VendorId and KTypeNumber
    ''' requests.
    ''' </summary>
    Private carTypeField As Integer
    
    ''' <summary>
    ''' Same nil-able country selection string carried by every request in this namespace.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Always sent, and False unless set.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Sent as nil when Nothing.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Lookup key of this request. It is a Long, so values above Int32.MaxValue, for example
    ''' 3000000000, fit here but would not fit typeNumber.
    ''' </summary>
    Private motorIdField As Long
    
    ''' <summary>
    ''' Integer provider, 0 when unset.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set
            Me.carTypeField = value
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorId() As Long
        Get
            Return Me.motorIdField
        End Get
        Set
            ' Any Long is kept, including 0. Zero is also the value sent when the key was never
            ' assigned, so the two cases look the same on the wire.
            Me.motorIdField = value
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
Public Class VehicleIdsByMotor2RecordSeq
    
    ''' <summary>
    ''' Array of Motor2 records. With IsNullable it can arrive as nil (Nothing) or as an array with
    ''' zero elements; these are different states for a reader.
    ''' </summary>
    Private arrayField() As VehicleIdsByMotor2Record
    
    ''' <summary>
    ''' Stored separately from arrayField. Neither setter updates the other, so array can hold three
    ''' records while empty is True, or be Nothing while empty is False. Readers must choose which
    ''' one they trust.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByMotor2Record()
        Get
            ' Returns the live array, so element assignments through the result change this
            ' sequence's contents.
            Return Me.arrayField
        End Get
        Set
            ' Keeps the caller's array reference. Later edits to that array by the caller are seen
            ' here as well.
            Me.arrayField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property empty() As Boolean
        Get
            ' Just the stored flag; it is not computed from array length.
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
Public Class VehicleSimplifiedSelectionRecord
    
    ''' <summary>
    ''' Every member of this record is Nullable or a String, so each can be absent. A nil carId
    ''' reads back as a Nullable with HasValue False.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Display name; it is Nothing when the element was nil.
    ''' </summary>
    Private carNameField As String
    
    ''' <summary>
    ''' Nullable(Of Integer). Reading .Value without checking HasValue throws
    ''' InvalidOperationException when the element was nil.
    ''' </summary>
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nil-able country string. The class gives it no code format.
    ''' </summary>
    Private firstCountryField As String
    
    ''' <summary>
    ''' An Integer, not a Boolean. Any integer value is kept as delivered, and no member interprets
    ''' it.
    ''' </summary>
    Private linkedField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Lower end of the horsepower pair. Nothing checks it against powerHpTo, so a record with From
    ''' set and To Nothing, or with From greater than To, is accepted as is.
    ''' </summary>
    Private powerHpFromField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Upper end of the horsepower pair; nullable on its own, independent of powerHpFrom.
    ''' </summary>
    Private powerHpToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' The kW pair is stored separately from the hp pair. No property converts one into the other,
    ''' so they can disagree or one pair can be missing.
    ''' </summary>
    Private powerKwFromField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Upper end of the kW pair, independently nullable.
    ''' </summary>
    Private powerKwToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Start of the construction period. The class stores the integer without imposing a date
    ''' format or checking it against yearOfConstrTo.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' End of the construction period, nullable on its own, for example set while yearOfConstrFrom
    ''' is Nothing.
    ''' </summary>
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable as stored. A consumer should test HasValue, because nil
            ' elements produce an empty Nullable rather than 0.
            Return Me.carIdField
        End Get
        Set
            ' Assigning Nothing clears the value, and the next serialization writes a nil element.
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
    Public Property cylinderCapacity() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityField
        End Get
        Set
            Me.cylinderCapacityField = value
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
    Public Property linked() As System.Nullable(Of Integer)
        Get
            Return Me.linkedField
        End Get
        Set
            Me.linkedField = value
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
            Return Me.yearOfConstrToField
        End Get
        Set
            ' Stored unchanged; no range or ordering rule is applied.
            Me.yearOfConstrToField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKTypeNumberRecordSeq
    
    ''' <summary>
    ''' Array of KTypeNumber records. Nothing and a zero-length array are distinct results.
    ''' </summary>
    Private arrayField() As VehicleIdsByKTypeNumberRecord
    
    ''' <summary>
    ''' Independent of arrayField; see the Motor2 sequence for the same two-field rule.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByKTypeNumberRecord()
        Get
            ' Live array reference, not a copy.
            Return Me.arrayField
        End Get
        Set
            ' Shares the caller's array instead of cloning it.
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
Public Class VehicleIdsByVendorIdRecord
    
    ''' <summary>
    ''' Nullable car id for a vendor-id match. It is empty when the service sent nil.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nil-able country string, the same as in the motor and type-number records.
    ''' </summary>
    Private firstCountryField As String
    
    ''' <summary>
    ''' Carries a term string where the motor and type-number records carry carName, so code that
    ''' shows names must read a different property for this record type.
    ''' </summary>
    Private termField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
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
            Return Me.termField
        End Get
        Set
            ' Stored as given; Nothing is allowed.
            Me.termField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorIdRecordSeq
    
    ''' <summary>
    ''' Array of vendor-id records, which can be nil or empty.
    ''' </summary>
    Private arrayField() As VehicleIdsByVendorIdRecord
    
    ''' <summary>
    ''' Set independently of the array, like every empty flag in this namespace.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByVendorIdRecord()
        Get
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
Public Class VehicleIdsByVendorIdResponse
    
    ''' <summary>
    ''' Bound to VehicleIdsByVendorIdRecordSeq, not the VendorId2 sequence.
    ''' </summary>
    Private dataField As VehicleIdsByVendorIdRecordSeq
    
    ''' <summary>
    ''' Always serialized, with 0 as the default.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' It can be Nothing.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByVendorIdRecordSeq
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
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorIdRequest
    
    ''' <summary>
    ''' Integer carType here, whereas VehicleIdsByVendorId2Request uses a String for the same name.
    ''' </summary>
    Private carTypeField As Integer
    
    ''' <summary>
    ''' Sent as nil when Nothing.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Always present, and False unless set.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Nil-able language string.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Long manufacturer key. It has no null state, so an unset value is sent as 0.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Integer provider, 0 by default.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Nil-able name string sent alongside manuId. The class does not require either one to be set,
    ''' so a request with both empty still serializes.
    ''' </summary>
    Private vendorNameField As String
    
    '''<remarks/>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set
            Me.carTypeField = value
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
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorName() As String
        Get
            Return Me.vendorNameField
        End Get
        Set
            ' No trimming or length check is applied before storage.
            Me.vendorNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMarkRecord
    
    ''' <summary>
    ''' Nullable car id for a mark match.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Name text for the match. This record has no firstCountry member, unlike the vendor-id and
    ''' motor records.
    ''' </summary>
    Private termField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property term() As String
        Get
            Return Me.termField
        End Get
        Set
            ' Stored without processing.
            Me.termField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMarkRecordSeq
    
    ''' <summary>
    ''' Array of mark records, which can be nil or have zero length.
    ''' </summary>
    Private arrayField() As VehicleIdsByMarkRecord
    
    ''' <summary>
    ''' Not derived from the array.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByMarkRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Keeps the caller's array reference.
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
Public Class VehicleIdsByVendorId2RecordSeq
    
    ''' <summary>
    ''' Array of VehicleIdsByVendorId2Record, a type separate from VehicleIdsByVendorIdRecord, so
    ''' arrays of the two cannot be assigned to each other.
    ''' </summary>
    Private arrayField() As VehicleIdsByVendorId2Record
    
    ''' <summary>
    ''' Separate flag, not computed from array.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByVendorId2Record()
        Get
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
Public Class VehicleIdsByVendorId2Response
    
    ''' <summary>
    ''' Bound to the VendorId2 sequence type.
    ''' </summary>
    Private dataField As VehicleIdsByVendorId2RecordSeq
    
    ''' <summary>
    ''' Always serialized, with 0 when unset.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' It can be Nothing.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByVendorId2RecordSeq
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
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByVendorId2Request
    
    ''' <summary>
    ''' String carType with IsNullable, so it can be omitted as nil. The Integer carType of the
    ''' plain VendorId request is always sent, with 0 as the fallback.
    ''' </summary>
    Private carTypeField As String
    
    ''' <summary>
    ''' Nil-able country selection.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Always sent, and False unless set.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Nil-able language.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Long key, sent as 0 when unset.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Integer provider, 0 by default.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' Nil-able vendor name sent with manuId; neither one is required by the class.
    ''' </summary>
    Private vendorNameField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType() As String
        Get
            Return Me.carTypeField
        End Get
        Set
            ' Any string, including an empty one, is stored; only Nothing becomes nil on the wire.
            Me.carTypeField = value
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
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property vendorName() As String
        Get
            Return Me.vendorNameField
        End Get
        Set
            Me.vendorNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMarkResponse
    
    ''' <summary>
    ''' Bound to VehicleIdsByMarkRecordSeq.
    ''' </summary>
    Private dataField As VehicleIdsByMarkRecordSeq
    
    ''' <summary>
    ''' Always present in the serialized response.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' It can be Nothing.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByMarkRecordSeq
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
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMarkRequest
    
    ''' <summary>
    ''' Nil-able country selection, the same as in the other requests.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Always sent, with False as the default.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Appears only in the mark request, which has no carType member. Code that builds requests
    ''' generically cannot assume every request carries the same fields.
    ''' </summary>
    Private countryUserSettingField As String
    
    ''' <summary>
    ''' Nil-able language.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Long lookup key for the mark search. It is 0 on the wire when never assigned.
    ''' </summary>
    Private markIdField As Long
    
    ''' <summary>
    ''' Integer provider, 0 by default.
    ''' </summary>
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
    Public Property markId() As Long
        Get
            Return Me.markIdField
        End Get
        Set
            ' Stored unchecked.
            Me.markIdField = value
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
Public Class VehicleIdsByMotor2Record
    
    ''' <summary>
    ''' The same three fields as VehicleIdsByMotorRecord. Because the types are distinct, a
    ''' Motor2Record array must be copied element by element to become a MotorRecord array.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nil-able display name.
    ''' </summary>
    Private carNameField As String
    
    ''' <summary>
    ''' Nil-able country string.
    ''' </summary>
    Private firstCountryField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotorRecordSeq
    
    ''' <summary>
    ''' Array of motor records, which can be nil or empty.
    ''' </summary>
    Private arrayField() As VehicleIdsByMotorRecord
    
    ''' <summary>
    ''' Separate from array; neither setter keeps the two consistent.
    ''' </summary>
    Private emptyField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByMotorRecord()
        Get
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
Public Class VehicleIdsByMotor2Response
    
    ''' <summary>
    ''' Bound to the Motor2 sequence, not VehicleIdsByMotorRecordSeq.
    ''' </summary>
    Private dataField As VehicleIdsByMotor2RecordSeq
    
    ''' <summary>
    ''' Always serialized, with 0 when unset.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' It can be Nothing.
    ''' </summary>
    Private statusTextField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByMotor2RecordSeq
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
            Me.statusTextField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByMotor2Request
    
    ''' <summary>
    ''' String carType, nil when Nothing, unlike the Integer carType in VehicleIdsByMotorRequest.
    ''' </summary>
    Private carTypeField As String
    
    ''' <summary>
    ''' Nil-able country selection.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Always present, and False unless set.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' Nil-able language.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' Long motor key, matching VehicleIdsByMotorRequest. It is 0 when unset.
    ''' </summary>
    Private motorIdField As Long
    
    ''' <summary>
    ''' Integer provider, 0 by default.
    ''' </summary>
    Private providerField As Integer
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType() As String
        Get
            Return Me.carTypeField
        End Get
        Set
            Me.carTypeField = value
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
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property motorId() As Long
        Get
            Return Me.motorIdField
        End Get
        Set
            Me.motorIdField = value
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
Public Class VehicleIdsByMotorRecord
    
    ''' <summary>
    ''' Nullable car id. HasValue is False when the element was nil.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nil-able name.
    ''' </summary>
    Private carNameField As String
    
    ''' <summary>
    ''' Nil-able country string.
    ''' </summary>
    Private firstCountryField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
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
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByKTypeNumberRecord
    
    ''' <summary>
    ''' Nullable car id for a type-number match; check HasValue before using .Value.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nil-able name; an empty result and a nil one are different states.
    ''' </summary>
    Private carNameField As String
    
    ''' <summary>
    ''' Nil-able country string with no imposed format.
    ''' </summary>
    Private firstCountryField As String
    
    '''<remarks/>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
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
            ' Returns the stored string, which is Nothing when the element was nil.
            Return Me.firstCountryField
        End Get
        Set
            ' Stored as given, with no normalization.
            Me.firstCountryField = value
        End Set
    End Property
End Class
