' Plain data classes that describe the messages of an axle-selection SOAP service. Each lookup has
' a Request class whose properties become the call's parameters, and a Response class that comes
' back with a status code, a status text and a data object. The data object is a RecordSeq that
' wraps an array of Record objects plus a separate empty flag, so results flow from Response to
' RecordSeq to Record. Every public property reads or writes its private backing field directly,
' with no validation or derived values, so the classes need no particular call order.
' XmlSerializer in SOAP-encoded mode maps property names to element names.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' SoapType puts this class in the XML namespace shared by every type here, and the serializer
''' matches elements by that namespace plus the class and property names. Renaming a class or
''' property, or changing the namespace, changes the wire format. Serializable also allows runtime
''' serialization, DebuggerStepThrough makes the debugger step over these accessors, and
''' DesignerCategory "code" keeps the IDE from opening the file in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByKeyNumberResponse
    
    ''' <summary>
    ''' The result set for a lookup of axle ids by key number. It stays Nothing when the reply
    ''' carries a nil or missing data element, so check it before reading its array.
    ''' </summary>
    Private dataField As AxleIdByKeyNumberRecordSeq
    
    ''' <summary>
    ''' A plain Integer, so it can never be Nothing. If the reply omits the element it keeps its
    ''' default of 0. Nothing in this class links the status value to whether data is filled.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    ''' <summary>
    ''' IsNullable true makes the serializer write a Nothing value as an element marked xsi:nil
    ''' rather than dropping it, and read such an element back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleIdByKeyNumberRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This property has no SoapElement attribute and is a value type, so its number is always
    ''' written out, even when it was never set.
    ''' </summary>
    Public Property status() As Integer
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text that comes with the status code. It may be Nothing, and no code here parses it.
    ''' </summary>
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
''' Holds the parameters for looking up axle ids by a key number. String members left as Nothing go
''' out as nil elements, while the numeric members always go out with their current value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByKeyNumberRequest
    
    ''' <summary>
    ''' Country and language are passed through as plain strings. No format or length is checked
    ''' here.
    ''' </summary>
    Private countryField As String
    
    Private langField As String
    
    ''' <summary>
    ''' A non-nullable Long, so a manufacturer id is always sent. A request built without setting it
    ''' sends 0.
    ''' </summary>
    Private manuIdField As Long
    
    ''' <summary>
    ''' Provider is sent on every request type in this file as a plain Integer, so it is always
    ''' present. Left unset, it goes out as 0.
    ''' </summary>
    Private providerField As Integer
    
    ''' <summary>
    ''' The key-number text to search for. It is forwarded as given, with no trimming or wildcard
    ''' handling here.
    ''' </summary>
    Private searchPatternField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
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
    ''' A required value, unlike the Nullable manuId on the Criteria3 request.
    ''' </summary>
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning any Integer is accepted, because no range is checked here.
    ''' </summary>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Leaving the pattern as Nothing sends a nil element, not an empty string.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchPattern() As String
        Get
            Return Me.searchPatternField
        End Get
        Set
            Me.searchPatternField = value
        End Set
    End Property
End Class

''' <summary>
''' Reply to a key-number listing. It has the same status, status-text and data shape as the other
''' responses, with data typed as AxleKeyNumbersRecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersResponse
    
    ''' <summary>
    ''' May be Nothing when the reply marks data as nil, even if status is set.
    ''' </summary>
    Private dataField As AxleKeyNumbersRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleKeyNumbersRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This value is always present, so a missing element reads back as 0 and cannot be told apart
    ''' from a real 0.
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
''' Parameters for listing key numbers. Here axleId and searchExact are Nullable, so each can be
''' left out as a nil element instead of being sent with a default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleKeyNumbersRequest
    
    ''' <summary>
    ''' With Nullable(Of Long), an unset id has HasValue False and goes out as nil. Setting it to 42
    ''' gives HasValue True and writes 42.
    ''' </summary>
    Private axleIdField As System.Nullable(Of Long)
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' A three-state switch: Nothing sends nil, while True or False sends that value. Leaving it
    ''' unset is not the same as sending False.
    ''' </summary>
    Private searchExactField As System.Nullable(Of Boolean)
    
    Private searchPatternField As String
    
    ''' <summary>
    ''' Reading this property returns the Nullable wrapper. Use HasValue or GetValueOrDefault before
    ''' treating it as a Long, because .Value throws when it is empty.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId() As System.Nullable(Of Long)
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property country() As String
        Get
            Return Me.countryField
        End Get
        Set
            Me.countryField = value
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
    ''' Unlike the optional members around it, provider is always sent.
    ''' </summary>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because IsNullable is set, the serializer can write and read the empty state as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchExact() As System.Nullable(Of Boolean)
        Get
            Return Me.searchExactField
        End Get
        Set
            Me.searchExactField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The search text goes out unchanged. Whether it is matched exactly depends on what the
    ''' service does with searchExact.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchPattern() As String
        Get
            Return Me.searchPatternField
        End Get
        Set
            Me.searchPatternField = value
        End Set
    End Property
End Class

''' <summary>
''' A single result row that carries only an axle id. The id is Nullable, so a row may read back
''' with no id when the reply marks it nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria3Record
    
    ''' <summary>
    ''' Nothing when the element was nil. Check HasValue before use.
    ''' </summary>
    Private axleIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId() As System.Nullable(Of Long)
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps the result rows of the Criteria3 lookup. The array and the empty flag are two independent
''' values taken from the reply; neither is computed from the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria3RecordSeq
    
    ''' <summary>
    ''' VB arrays are reference types, so the setter stores the caller's array itself. Changing that
    ''' array's elements later also changes what this object holds.
    ''' </summary>
    Private arrayField() As AxleIdByTypeManCriteria3Record
    
    ''' <summary>
    ''' Not derived from arrayField. The flag can be False while the array is Nothing, or True while
    ''' the array holds rows, so code that iterates should test the array itself for Nothing.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleIdByTypeManCriteria3Record()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A plain Boolean, always serialized. It reads back as False when the element is absent.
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
''' Reply to the Criteria3 axle-id search. It has the same three-part shape as the other responses,
''' with data typed as the Criteria3 sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria3Response
    
    ''' <summary>
    ''' Nothing when the reply marks data as nil. Otherwise it holds a sequence whose array may
    ''' still be Nothing.
    ''' </summary>
    Private dataField As AxleIdByTypeManCriteria3RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleIdByTypeManCriteria3RecordSeq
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
''' Search filters for the Criteria3 axle-id lookup. Every filter except provider is nullable, so
''' any subset can be sent, and unset members go out as nil elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria3Request
    
    ''' <summary>
    ''' A text filter forwarded as given. Nothing sends nil rather than an empty string.
    ''' </summary>
    Private axleDescriptionField As String
    
    ''' <summary>
    ''' Style, type and brake-size ids use Nullable(Of Long). An unset filter is sent as nil, not as
    ''' 0, which keeps "no filter" apart from an id of 0.
    ''' </summary>
    Private axleStyleIdField As System.Nullable(Of Long)
    
    Private axleTypeIdField As System.Nullable(Of Long)
    
    Private brakeSizeIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    ''' <summary>
    ''' Nullable here, so the manufacturer can be left out. The Criteria2 request declares the same
    ''' member as a plain Long that is always sent.
    ''' </summary>
    Private manuIdField As System.Nullable(Of Long)
    
    Private modelIdField As System.Nullable(Of Long)
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Three states: Nothing, True or False. It goes out as nil while unset.
    ''' </summary>
    Private searchExactField As System.Nullable(Of Boolean)
    
    ''' <summary>
    ''' A year as Nullable(Of Integer). Setting it to 2005 writes 2005, and leaving it unset writes
    ''' nil. No range is checked.
    ''' </summary>
    Private yearOfConstructionField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDescription() As String
        Get
            Return Me.axleDescriptionField
        End Get
        Set
            Me.axleDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleStyleId() As System.Nullable(Of Long)
        Get
            Return Me.axleStyleIdField
        End Get
        Set
            Me.axleStyleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId() As System.Nullable(Of Long)
        Get
            Return Me.axleTypeIdField
        End Get
        Set
            Me.axleTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSizeId() As System.Nullable(Of Long)
        Get
            Return Me.brakeSizeIdField
        End Get
        Set
            Me.brakeSizeIdField = value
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
    ''' Because this is Nullable(Of Long), code that copies values between the Criteria2 and
    ''' Criteria3 requests must convert: Nothing has no Long equivalent except a chosen default.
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            Me.modelIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The only member of this request that is not nullable, so it is always sent and is 0 if never
    ''' set.
    ''' </summary>
    Public Property provider() As Integer
        Get
            Return Me.providerField
        End Get
        Set
            Me.providerField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading returns the Nullable wrapper. Call GetValueOrDefault, which gives False, only if
    ''' treating unset as False is acceptable.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property searchExact() As System.Nullable(Of Boolean)
        Get
            Return Me.searchExactField
        End Get
        Set
            Me.searchExactField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes HasValue False as a nil element.
    ''' </summary>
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
''' A single Criteria2 result row with a Nullable axle id. It has the same layout as the Criteria3
''' row but is a distinct type, so the two cannot be assigned to each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria2Record
    
    Private axleIdField As System.Nullable(Of Long)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleId() As System.Nullable(Of Long)
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for Criteria2 rows. The array and the empty flag are independent values, the
''' same as in the other sequences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria2RecordSeq
    
    ''' <summary>
    ''' Stores the assigned array by reference and does not copy it. It may be Nothing after
    ''' deserialization.
    ''' </summary>
    Private arrayField() As AxleIdByTypeManCriteria2Record
    
    ''' <summary>
    ''' Kept separately from the array. No code here keeps the two consistent.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleIdByTypeManCriteria2Record()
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
''' Reply to the Criteria2 search, with status, status text and data typed as the Criteria2
''' sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria2Response
    
    ''' <summary>
    ''' Nothing when the reply's data element is nil.
    ''' </summary>
    Private dataField As AxleIdByTypeManCriteria2RecordSeq
    
    ''' <summary>
    ''' Always present. It defaults to 0 when absent from the reply.
    ''' </summary>
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleIdByTypeManCriteria2RecordSeq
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
''' Criteria2 search filters. The optional filters are nullable, but manuId is a plain Long and
''' there is no searchExact member, so a manufacturer value is always sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleIdByTypeManCriteria2Request
    
    ''' <summary>
    ''' Nothing goes out as a nil element.
    ''' </summary>
    Private axleDescriptionField As String
    
    Private axleStyleIdField As System.Nullable(Of Long)
    
    Private axleTypeIdField As System.Nullable(Of Long)
    
    Private brakeSizeIdField As System.Nullable(Of Long)
    
    Private langField As String
    
    ''' <summary>
    ''' A plain Long, so a request built without setting it sends 0 as the manufacturer id.
    ''' </summary>
    Private manuIdField As Long
    
    Private modelIdField As System.Nullable(Of Long)
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Nullable year filter. Unset sends nil, and a set value such as 1998 is sent unchanged.
    ''' </summary>
    Private yearOfConstructionField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleDescription() As String
        Get
            Return Me.axleDescriptionField
        End Get
        Set
            Me.axleDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An optional style filter. HasValue False means it is sent as nil.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleStyleId() As System.Nullable(Of Long)
        Get
            Return Me.axleStyleIdField
        End Get
        Set
            Me.axleStyleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId() As System.Nullable(Of Long)
        Get
            Return Me.axleTypeIdField
        End Get
        Set
            Me.axleTypeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSizeId() As System.Nullable(Of Long)
        Get
            Return Me.brakeSizeIdField
        End Get
        Set
            Me.brakeSizeIdField = value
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
    ''' Has no SoapElement attribute and cannot hold Nothing, so its value is written every time.
    ''' </summary>
    Public Property manuId() As Long
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Optional model filter. Check HasValue before reading .Value.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            Me.modelIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always sent, and 0 when never set.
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
''' One axle type: a Nullable id paired with a display name. Either member may come back as Nothing
''' when the reply marks it nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesRecord
    
    ''' <summary>
    ''' The id that can be passed as axleTypeId in the Criteria2 or Criteria3 requests.
    ''' </summary>
    Private axleTypeIdField As System.Nullable(Of Long)
    
    Private axleTypeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeId() As System.Nullable(Of Long)
        Get
            Return Me.axleTypeIdField
        End Get
        Set
            Me.axleTypeIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Free text from the reply, not checked here.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleTypeName() As String
        Get
            Return Me.axleTypeNameField
        End Get
        Set
            Me.axleTypeNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for axle-type rows. The empty flag is stored apart from the array and not
''' checked against it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesRecordSeq
    
    ''' <summary>
    ''' Reference to the row array. It may be Nothing or zero-length, and the empty flag does not
    ''' tell you which.
    ''' </summary>
    Private arrayField() As AxleTypesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleTypesRecord()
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
''' Reply to the axle-type listing, with the usual status, text and data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesResponse
    
    ''' <summary>
    ''' Nothing when the reply marks data as nil.
    ''' </summary>
    Private dataField As AxleTypesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleTypesRecordSeq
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
''' Takes only a language and a provider, so this listing has no filter beyond those two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleTypesRequest
    
    ''' <summary>
    ''' Nothing sends a nil language element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Always written, and 0 when unset.
    ''' </summary>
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
''' One axle style: a Nullable id and its name. The id can be passed as axleStyleId in the search
''' requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesRecord
    
    ''' <summary>
    ''' Read through HasValue, because a nil element leaves it empty.
    ''' </summary>
    Private axleStyleIdField As System.Nullable(Of Long)
    
    Private axleStyleNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleStyleId() As System.Nullable(Of Long)
        Get
            Return Me.axleStyleIdField
        End Get
        Set
            Me.axleStyleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleStyleName() As String
        Get
            Return Me.axleStyleNameField
        End Get
        Set
            Me.axleStyleNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for style rows. The array and the flag are independent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesRecordSeq
    
    ''' <summary>
    ''' Stored by reference, so later changes to the caller's array show up here.
    ''' </summary>
    Private arrayField() As AxleStylesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleStylesRecord()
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
''' Reply to the style listing, with the same three members as the other responses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesResponse
    
    ''' <summary>
    ''' May be Nothing even when status and statusText are filled.
    ''' </summary>
    Private dataField As AxleStylesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleStylesRecordSeq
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
''' Style listing parameters: language and provider only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleStylesRequest
    
    ''' <summary>
    ''' Forwarded as given. Nothing sends nil.
    ''' </summary>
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
''' One brake-size row with three members: a brakeSize string, a Nullable id and a name. The id can
''' be passed as brakeSizeId in the search requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesRecord
    
    ''' <summary>
    ''' Held as text, not as a number, so no numeric parsing or unit conversion happens here.
    ''' </summary>
    Private brakeSizeField As String
    
    ''' <summary>
    ''' A nil element in the reply leaves this with HasValue False.
    ''' </summary>
    Private brakeSizeIdField As System.Nullable(Of Long)
    
    Private brakeSizeNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSize() As String
        Get
            Return Me.brakeSizeField
        End Get
        Set
            Me.brakeSizeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSizeId() As System.Nullable(Of Long)
        Get
            Return Me.brakeSizeIdField
        End Get
        Set
            Me.brakeSizeIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brakeSizeName() As String
        Get
            Return Me.brakeSizeNameField
        End Get
        Set
            Me.brakeSizeNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for brake-size rows. The empty flag is not derived from the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesRecordSeq
    
    ''' <summary>
    ''' May be Nothing after deserialization. Test it before looping.
    ''' </summary>
    Private arrayField() As AxleBrakeSizesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleBrakeSizesRecord()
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
''' Reply to the brake-size listing, carrying status, status text and data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesResponse
    
    ''' <summary>
    ''' Nothing when the data element is nil.
    ''' </summary>
    Private dataField As AxleBrakeSizesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As AxleBrakeSizesRecordSeq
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
''' Brake-size listing parameters: language and provider only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleBrakeSizesRequest
    
    Private langField As String
    
    ''' <summary>
    ''' Always written, with a default of 0.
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
''' One model row: a Nullable id, a name, and a pair of Nullable construction years. The id can be
''' passed as modelId in the search requests.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsRecord
    
    ''' <summary>
    ''' Check HasValue before using this as a filter value.
    ''' </summary>
    Private modelIdField As System.Nullable(Of Long)
    
    Private modelNameField As String
    
    ''' <summary>
    ''' Each year bound is a separate Nullable(Of Integer) and may be Nothing on its own. Nothing
    ''' here checks that From is not after To, so a row with From 2010 and To 2004 would be kept as
    ''' is.
    ''' </summary>
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelId() As System.Nullable(Of Long)
        Get
            Return Me.modelIdField
        End Get
        Set
            Me.modelIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelName() As String
        Get
            Return Me.modelNameField
        End Get
        Set
            Me.modelNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Reading gives the Nullable wrapper. .Value throws if the reply left it nil.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstrFromField
        End Get
        Set
            Me.yearOfConstrFromField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of yearOfConstrFrom. Either one can be set while the other is Nothing.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrTo() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstrToField
        End Get
        Set
            Me.yearOfConstrToField = value
        End Set
    End Property
End Class

''' <summary>
''' Sequence wrapper for model rows. The array and the empty flag are stored separately, the same as
''' in every other sequence in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleModelsRecordSeq
    
    ''' <summary>
    ''' Stores the caller's array reference without copying it. It may be Nothing.
    ''' </summary>
    Private arrayField() As AxleModelsRecord
    
    ''' <summary>
    ''' Reads back as False when absent. It is never recomputed from arrayField.
    ''' </summary>
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleModelsRecord()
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
