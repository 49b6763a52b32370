' Plain data classes that the .NET XmlSerializer maps to SOAP-encoded XML for a car-selection
' service. Request objects carry filter values such as fuel type, power, tonnage and year ranges
' out to the service. Each response object wraps a record sequence, which holds an array of record
' objects and a separate empty flag, next to an integer status and a status text. Every property
' is a field-backed accessor with no validation, so whatever the caller assigns is exactly what
' gets serialized. Nullable members marked IsNullable go out as nil elements when unset, while
' plain Integer, Long and Boolean members are written with their value, which defaults to 0 or
' False.
Option Strict On
Option Explicit On



''' <summary>
''' Query object whose manufacturer and model keys are plain Long values, not Nullable, so both are
''' written on every serialization; if either is never assigned, 0 is sent. SoapType puts the type
''' in the service's XML namespace, so the serializer emits element names the endpoint matches.
''' Serializable also lets runtime formatters copy its private fields. DebuggerStepThrough makes the
''' debugger step over the trivial accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdModelIdCriteria2Request
    
    ''' <summary>
    ''' Backing store for axisConfigurationId; Nullable so that "no filter" (HasValue False) is
    ''' distinct from an id of 0.
    ''' </summary>
    Private axisConfigurationIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Plain Integer whose property has no IsNullable marker, so carType cannot be left out; an
    ''' unset request sends 0.
    ''' </summary>
    Private carTypeField As Integer
    
    Private constructionTypeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Passed through untouched: nothing in this class parses, splits or checks the string before
    ''' it is serialized.
    ''' </summary>
    Private countriesCarSelectionField As String
    
    ''' <summary>
    ''' Boolean without a Nullable wrapper, so it is always serialized and reads False until
    ''' assigned.
    ''' </summary>
    Private countryGroupFlagField As Boolean
    
    ''' <summary>
    ''' cylinderCapacityFrom and cylinderCapacityTo form a range pair stored independently; nothing
    ''' checks that From does not exceed To, so From = 2000 with To = 1600 is sent exactly as given.
    ''' </summary>
    Private cylinderCapacityFromField As System.Nullable(Of Integer)
    
    Private cylinderCapacityToField As System.Nullable(Of Integer)
    
    Private fuelTypeIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Nothing here becomes a nil element rather than an empty one, because the lang property is
    ''' marked IsNullable.
    ''' </summary>
    Private langField As String
    
    ''' <summary>
    ''' manuIdField and modIdField are required keys in this request: as plain Long they hold 0 when
    ''' not assigned, and 0 is serialized like any other value.
    ''' </summary>
    Private manuIdField As Long
    
    Private modIdField As Long
    
    ''' <summary>
    ''' powerFrom and powerTo are a second independent range pair; either end may be Nothing, in
    ''' which case only the other end is sent with a value.
    ''' </summary>
    Private powerFromField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Three states: Nothing, True or False. Only Nothing is written as nil; False is written as an
    ''' explicit value.
    ''' </summary>
    Private powerHpTypeField As System.Nullable(Of Boolean)
    
    Private powerToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' provider is a plain Integer and goes out on every request, 0 if never set.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' tonnageFrom and tonnageTo follow the same pattern as the other range pairs: both Nullable
    ''' and unchecked against each other.
    ''' </summary>
    Private tonnageFromField As System.Nullable(Of Integer)
    
    Private tonnageToField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Year filter held as Nullable(Of Integer); no range or format check is made here.
    ''' </summary>
    Private yearOfConstructionField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' IsNullable:=True makes the serializer write an element flagged nil when the value is Nothing
    ''' instead of dropping it, so the service receives the member explicitly empty. The same
    ''' attribute on the later properties has the same effect.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigurationId() As System.Nullable(Of Long)
        Get
            ' Returns the Nullable as stored; callers must test HasValue before reading Value,
            ' which throws InvalidOperationException when no value is present.
            Return Me.axisConfigurationIdField
        End Get
        Set
            Me.axisConfigurationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No SoapElement attribute here: default element mapping applies, and being a value type the
    ''' member is always written.
    ''' </summary>
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set
            Me.carTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId() As System.Nullable(Of Long)
        Get
            Return Me.constructionTypeIdField
        End Get
        Set
            Me.constructionTypeIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Strings are reference types, so Nothing and an empty string differ here: Nothing is written
    ''' as nil, an empty string as an empty element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set
            Me.countriesCarSelectionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the flag as given; no other member of the class reads or depends on it.
    ''' </summary>
    Public Property countryGroupFlag() As Boolean
        Get
            Return Me.countryGroupFlagField
        End Get
        Set
            Me.countryGroupFlagField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityFrom() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityFromField
        End Get
        Set
            Me.cylinderCapacityFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityTo() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityToField
        End Get
        Set
            Me.cylinderCapacityToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIdField
        End Get
        Set
            Me.fuelTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The manuId and modId setters accept any Long, including 0 and negative numbers, without
    ''' checking.
    ''' </summary>
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    Public Property modId() As Long
        Get
            Return Me.modIdField
        End Get
        Set
            Me.modIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerFromField
        End Get
        Set
            Me.powerFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting Nothing clears a previous True or False so the member goes back to being sent as
    ''' nil.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpType() As System.Nullable(Of Boolean)
        Get
            Return Me.powerHpTypeField
        End Get
        Set
            Me.powerHpTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerToField
        End Get
        Set
            Me.powerToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Read and written only through this accessor; no default other than the Integer default of 0
    ''' is applied.
    ''' </summary>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageFrom() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageFromField
        End Get
        Set
            Me.tonnageFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageTo() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageToField
        End Get
        Set
            Me.tonnageToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstruction() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionField
        End Get
        Set
            Me.yearOfConstructionField = value
        End Set
    End Property
End Class

''' <summary>
''' Result row for the Term2 query: an optional numeric id plus two strings. It has the same members
''' as VehicleIdsByCarTypeManuIdTermRecord but is a separate type, so instances of one cannot be
''' stored in the other's sequence array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTerm2Record
    
    ''' <summary>
    ''' Nullable(Of Long), so a row may come back without an id; check HasValue before using carId
    ''' as a key for later lookups.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private carNameField As String
    
    Private firstCountryField As String
    
    ''' <summary>
    ''' A row whose id element arrives as nil deserializes with carId = Nothing rather than 0.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' carName and firstCountry are both nullable strings; either may be Nothing on a deserialized
    ''' row, so guard before calling string methods on them.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carName() As String
        Get
            Return Me.carNameField
        End Get
        Set
            Me.carNameField = value
        End Set
    End Property
    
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

''' <summary>
''' Wrapper that pairs the row array with a separate empty flag. The two are independent fields:
''' assigning array does not update empty, and nothing here keeps them consistent, so a reader
''' should check both array Is Nothing and empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTerm2RecordSeq
    
    ''' <summary>
    ''' The array reference is stored as given; the getter hands back that same array, not a copy,
    ''' so element changes made through any holder are seen by all.
    ''' </summary>
    Private arrayField() As VehicleIdsByCarTypeManuIdTerm2Record
    
    Private emptyField As Boolean
    
    ''' <summary>
    ''' A nil array element deserializes to Nothing, which differs from a zero-length array; code
    ''' looping over array must handle Nothing first.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByCarTypeManuIdTerm2Record()
        Get
            Return Me.arrayField
        End Get
        Set
            ' Assigning Nothing drops the rows but leaves the empty flag unchanged.
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Boolean: always written, False by default, regardless of what array holds.
    ''' </summary>
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply envelope for the Term2 query: data holds the rows, status and statusText carry the
''' outcome. Deserialization fills these from the reply; nothing in this class interprets the status
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTerm2Response
    
    ''' <summary>
    ''' May be Nothing after deserialization if the reply marks it nil, so test data before reaching
    ''' into data.array.
    ''' </summary>
    Private dataField As VehicleIdsByCarTypeManuIdTerm2RecordSeq
    
    ''' <summary>
    ''' Integer status, 0 when the element is absent or never set; its meaning is defined by the
    ''' service, not by this class.
    ''' </summary>
    Private statusField As Integer
    
    ''' <summary>
    ''' Nullable string accompanying status; it can be Nothing even when status is set.
    ''' </summary>
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByCarTypeManuIdTerm2RecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No IsNullable marker, so status is always present in serialized output.
    ''' </summary>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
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

''' <summary>
''' Request for the Term2 query. Unlike VehicleIdsByCarTypeManuIdTermRequest, carType here is a
''' String and manuId is Nullable(Of Long), so both can be left out and sent as nil, while provider
''' and countryGroupFlag remain mandatory value types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTerm2Request
    
    Private axisConfigurationIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' String, not Integer as in the other two vehicle requests; changing its type would change the
    ''' XML type sent for carType.
    ''' </summary>
    Private carTypeField As String
    
    Private constructionTypeIdField As System.Nullable(Of Long)
    
    Private countriesCarSelectionField As String
    
    Private countryGroupFlagField As Boolean
    
    Private cylinderCapacityFromField As System.Nullable(Of Integer)
    
    Private cylinderCapacityToField As System.Nullable(Of Integer)
    
    Private fuelTypeIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable here, whereas the Term request and the Criteria2 request hold manuId as plain Long.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Text criterion that the Criteria2 request lacks; that request takes a numeric modId instead.
    ''' </summary>
    Private modelDescriptionField As String
    
    Private powerFromField As System.Nullable(Of Integer)
    
    Private powerHpTypeField As System.Nullable(Of Boolean)
    
    Private powerToField As System.Nullable(Of Integer)
    
    Private providerField As Integer
    
    Private tonnageFromField As System.Nullable(Of Integer)
    
    Private tonnageToField As System.Nullable(Of Integer)
    
    Private yearOfConstructionField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigurationId() As System.Nullable(Of Long)
        Get
            Return Me.axisConfigurationIdField
        End Get
        Set
            Me.axisConfigurationIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing is written as nil; any other string, including one holding only digits, is passed as
    ''' text.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carType() As String
        Get
            Return Me.carTypeField
        End Get
        Set
            Me.carTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId() As System.Nullable(Of Long)
        Get
            Return Me.constructionTypeIdField
        End Get
        Set
            Me.constructionTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set
            Me.countriesCarSelectionField = value
        End Set
    End Property
    
    Public Property countryGroupFlag() As Boolean
        Get
            Return Me.countryGroupFlagField
        End Get
        Set
            Me.countryGroupFlagField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityFrom() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityFromField
        End Get
        Set
            Me.cylinderCapacityFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityTo() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityToField
        End Get
        Set
            Me.cylinderCapacityToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIdField
        End Get
        Set
            Me.fuelTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A manuId of Nothing is sent as nil rather than 0, which the Long-typed manuId of the other
    ''' requests cannot express.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No trimming, case change or length check is done on the description before it is serialized.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelDescription() As String
        Get
            Return Me.modelDescriptionField
        End Get
        Set
            Me.modelDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerFromField
        End Get
        Set
            Me.powerFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpType() As System.Nullable(Of Boolean)
        Get
            Return Me.powerHpTypeField
        End Get
        Set
            Me.powerHpTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerToField
        End Get
        Set
            Me.powerToField = value
        End Set
    End Property
    
    ''' <summary>
    ''' provider has neither the IsNullable marker nor a Nullable wrapper, so it is written on every
    ''' serialization.
    ''' </summary>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageFrom() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageFromField
        End Get
        Set
            Me.tonnageFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageTo() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageToField
        End Get
        Set
            Me.tonnageToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstruction() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionField
        End Get
        Set
            Me.yearOfConstructionField = value
        End Set
    End Property
End Class

''' <summary>
''' Result row for the Term query; member for member the same as
''' VehicleIdsByCarTypeManuIdTerm2Record, but a distinct type bound to
''' VehicleIdsByCarTypeManuIdTermRecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTermRecord
    
    Private carIdField As System.Nullable(Of Long)
    
    Private carNameField As String
    
    Private firstCountryField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carId() As System.Nullable(Of Long)
        Get
            Return Me.carIdField
        End Get
        Set
            Me.carIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carName() As String
        Get
            Return Me.carNameField
        End Get
        Set
            Me.carNameField = value
        End Set
    End Property
    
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

''' <summary>
''' Sequence wrapper for Term rows; as with the other sequences, array and the empty flag are set
''' independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTermRecordSeq
    
    ''' <summary>
    ''' Nothing and a zero-length array are distinct states; a nil array element in the reply
    ''' deserializes to Nothing.
    ''' </summary>
    Private arrayField() As VehicleIdsByCarTypeManuIdTermRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As VehicleIdsByCarTypeManuIdTermRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply envelope for the Term query, laid out like the Term2 response but typed to the Term row
''' sequence, so the two responses cannot share data objects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTermResponse
    
    ''' <summary>
    ''' Check for Nothing before reading data.array, since a nil data element leaves this field
    ''' unset.
    ''' </summary>
    Private dataField As VehicleIdsByCarTypeManuIdTermRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As VehicleIdsByCarTypeManuIdTermRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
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

''' <summary>
''' Request for the Term query: the same filters as the Term2 request, but carType is Integer and
''' manuId is a plain Long, so both are always sent and default to 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class VehicleIdsByCarTypeManuIdTermRequest
    
    Private axisConfigurationIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Integer here, String in the Term2 request; code copying filters between the two requests
    ''' needs an explicit conversion under Option Strict.
    ''' </summary>
    Private carTypeField As Integer
    
    Private constructionTypeIdField As System.Nullable(Of Long)
    
    Private countriesCarSelectionField As String
    
    Private countryGroupFlagField As Boolean
    
    Private cylinderCapacityFromField As System.Nullable(Of Integer)
    
    Private cylinderCapacityToField As System.Nullable(Of Integer)
    
    Private fuelTypeIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    ''' <summary>
    ''' Plain Long: there is no way to leave the manufacturer out of this request, only to send 0.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Text filter; a Nothing value goes out as nil, an empty string as an empty element.
    ''' </summary>
    Private modelDescriptionField As String
    
    Private powerFromField As System.Nullable(Of Integer)
    
    Private powerHpTypeField As System.Nullable(Of Boolean)
    
    Private powerToField As System.Nullable(Of Integer)
    
    Private providerField As Integer
    
    Private tonnageFromField As System.Nullable(Of Integer)
    
    Private tonnageToField As System.Nullable(Of Integer)
    
    Private yearOfConstructionField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigurationId() As System.Nullable(Of Long)
        Get
            Return Me.axisConfigurationIdField
        End Get
        Set
            Me.axisConfigurationIdField = value
        End Set
    End Property
    
    Public Property carType() As Integer
        Get
            Return Me.carTypeField
        End Get
        Set
            Me.carTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constructionTypeId() As System.Nullable(Of Long)
        Get
            Return Me.constructionTypeIdField
        End Get
        Set
            Me.constructionTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countriesCarSelection() As String
        Get
            Return Me.countriesCarSelectionField
        End Get
        Set
            Me.countriesCarSelectionField = value
        End Set
    End Property
    
    Public Property countryGroupFlag() As Boolean
        Get
            Return Me.countryGroupFlagField
        End Get
        Set
            Me.countryGroupFlagField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityFrom() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityFromField
        End Get
        Set
            Me.cylinderCapacityFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacityTo() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityToField
        End Get
        Set
            Me.cylinderCapacityToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeId() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIdField
        End Get
        Set
            Me.fuelTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelDescription() As String
        Get
            Return Me.modelDescriptionField
        End Get
        Set
            Me.modelDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerFromField
        End Get
        Set
            Me.powerFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpType() As System.Nullable(Of Boolean)
        Get
            Return Me.powerHpTypeField
        End Get
        Set
            Me.powerHpTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerToField
        End Get
        Set
            Me.powerToField = value
        End Set
    End Property
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageFrom() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageFromField
        End Get
        Set
            Me.tonnageFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnageTo() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageToField
        End Get
        Set
            Me.tonnageToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstruction() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionField
        End Get
        Set
            Me.yearOfConstructionField = value
        End Set
    End Property
End Class

''' <summary>
''' Lookup row pairing a fuel type id with its name. The id is Nullable(Of Long), the same type the
''' vehicle requests use for fuelTypeId, so an id can be assigned there directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesRecord
    
    ''' <summary>
    ''' Element names follow property names exactly, so this member serializes as fuelTypeID with
    ''' that casing, unlike fuelTypeId on the requests.
    ''' </summary>
    Private fuelTypeIDField As System.Nullable(Of Long)
    
    Private fuelTypeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeID() As System.Nullable(Of Long)
        Get
            Return Me.fuelTypeIDField
        End Get
        Set
            Me.fuelTypeIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fuelTypeName() As String
        Get
            Return Me.fuelTypeNameField
        End Get
        Set
            Me.fuelTypeNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for fuel type rows, with its own empty flag that is not derived from the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesRecordSeq
    
    Private arrayField() As FuelTypesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As FuelTypesRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply envelope for the fuel type list; status and statusText sit beside the row sequence exactly
''' as in the vehicle replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesResponse
    
    ''' <summary>
    ''' Can be Nothing on a deserialized reply; guard before reading data.array.
    ''' </summary>
    Private dataField As FuelTypesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As FuelTypesRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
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

''' <summary>
''' Fuel type lookup needs only a language string and a provider number.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class FuelTypesRequest
    
    Private langField As String
    
    ''' <summary>
    ''' Plain Integer, so provider is sent on every call; 0 when not set.
    ''' </summary>
    Private providerField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
End Class

''' <summary>
''' Lookup row for construction types: a nullable id plus a name, with the same layout as
''' FuelTypesRecord.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesRecord
    
    ''' <summary>
    ''' Nullable(Of Long), matching the type of the constructionTypeId filter on the vehicle
    ''' requests.
    ''' </summary>
    Private constrTypeIDField As System.Nullable(Of Long)
    
    Private constrTypeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constrTypeID() As System.Nullable(Of Long)
        Get
            Return Me.constrTypeIDField
        End Get
        Set
            Me.constrTypeIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property constrTypeName() As String
        Get
            Return Me.constrTypeNameField
        End Get
        Set
            Me.constrTypeNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for construction type rows; array and empty are independent, as in the other
''' sequences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesRecordSeq
    
    ''' <summary>
    ''' The getter returns this same array reference, so changes to its elements are visible to
    ''' every holder.
    ''' </summary>
    Private arrayField() As ConstructionTypesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ConstructionTypesRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    Public Property empty() As Boolean
        Get
            Return Me.emptyField
        End Get
        Set
            Me.emptyField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply envelope for the construction type list: row sequence plus status and status text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesResponse
    
    Private dataField As ConstructionTypesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ConstructionTypesRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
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

''' <summary>
''' Same two inputs as FuelTypesRequest: a nullable language string and a mandatory Integer
''' provider.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ConstructionTypesRequest
    
    Private langField As String
    
    Private providerField As Integer
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property lang() As String
        Get
            Return Me.langField
        End Get
        Set
            Me.langField = value
        End Set
    End Property
    
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
End Class

''' <summary>
''' Lookup row for axis configurations with the same id-and-name layout as the other lookup rows.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxisConfigurationsRecord
    
    ''' <summary>
    ''' Nullable(Of Long), the type used by the axisConfigurationId filter on the vehicle requests,
    ''' so a HasValue id can be copied across as is.
    ''' </summary>
    Private axisConfigIDField As System.Nullable(Of Long)
    
    Private axisConfigNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigID() As System.Nullable(Of Long)
        Get
            Return Me.axisConfigIDField
        End Get
        Set
            Me.axisConfigIDField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Nullable string; a row may arrive with a nil name even when axisConfigID has a value.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfigName() As String
        Get
            Return Me.axisConfigNameField
        End Get
        Set
            Me.axisConfigNameField = value
        End Set
    End Property
End Class
