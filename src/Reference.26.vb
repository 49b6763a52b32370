' Defines the message shapes for a SOAP-encoded web service as plain property bags that
' XmlSerializer reads and writes through their public properties. Each lookup uses up to four
' classes. A request carries a language string and an integer provider. A response carries an
' integer status, a status text and a data sequence, and that sequence wraps an array of records
' together with a separate empty flag. No class holds logic or validation, so any rule about the
' data, such as the empty flag matching the array, rests with whatever fills the objects. The
' classes share no state; each instance owns only the fields behind its own properties.
Option Strict Off
Option Explicit On


''' <summary>
''' One language entry of a lookup result: two strings with no link enforced between them.
''' SoapTypeAttribute fixes the XML type namespace that the SOAP-encoded serializer matches against
''' this class, so changing that namespace string stops incoming elements from binding to it.
''' Serializable lets the runtime formatters copy its private fields. DebuggerStepThrough keeps the
''' debugger from stopping inside the trivial accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesRecord
    
    ''' <summary>
    ''' Backing field. XmlSerializer never reads it directly and goes through the property instead.
    ''' Runtime serialization, enabled by Serializable, copies it by this field name, so renaming it
    ''' breaks data stored that way.
    ''' </summary>
    Private languageCodeField As String
    
    Private languageNameField As String
    
    ''' <summary>
    ''' With IsNullable true, a Nothing value is written as an element marked xsi:nil instead of
    ''' being left out, and a nil element reads back as Nothing. No element name is given, so the
    ''' property name itself is the case-sensitive XML element name, and renaming the property
    ''' changes the wire format.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property languageCode() As String
        Get
            Return Me.languageCodeField
        End Get
        Set
            Me.languageCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set independently of languageCode, so a record can carry a name with a Nothing code, or the
    ''' reverse, and nothing here rejects that.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property languageName() As String
        Get
            Return Me.languageNameField
        End Get
        Set
            Me.languageNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs the language records with a separate empty flag. The two are not tied together: setting
''' array leaves empty untouched. For example, empty False with array Nothing, or empty True with a
''' three-element array, both pass through unchanged, so a reader should check both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesRecordSeq
    
    ''' <summary>
    ''' The array is held by reference. The getter hands back this same instance, so writing arr(0)
    ''' = x on the returned array changes this object, and the setter does not copy the caller's
    ''' array.
    ''' </summary>
    Private arrayField() As LanguagesRecord
    
    Private emptyField As Boolean
    
    ''' <summary>
    ''' A nil or missing array element leaves this as Nothing rather than a zero-length array, so
    ''' code looping over it must test for Nothing first.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As LanguagesRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A Boolean has no nil form, so no IsNullable is given. If the element is missing, the field
    ''' keeps its default of False, which reads the same as a non-empty sequence.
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
''' Top-level reply for the language lookup: a numeric status, its text and the data sequence.
''' Nothing here relates status to data, so data can be Nothing whatever status holds, and callers
''' must judge from status and statusText whether data is usable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class LanguagesResponse
    
    ''' <summary>
    ''' Stays Nothing until it is set or deserialized. The implicit constructor creates no sequence
    ''' object.
    ''' </summary>
    Private dataField As LanguagesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As LanguagesRecordSeq
        Get
            Return Me.dataField
        End Get
        Set
            Me.dataField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An Integer with no nil form. A reply that lacks this element leaves it at 0, so a status of
    ''' 0 cannot be told apart from a missing status.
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
    ''' Can be Nothing even when status holds a value, since the two are independent fields.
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
''' One country entry: a code and a display name. Both are plain strings with no format or length
''' check, so casing and length arrive exactly as sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesRecord
    
    Private countryCodeField As String
    
    Private countryNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryCode() As String
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Same shape as the language sequence but typed to CountriesRecord. The element type of array is
''' what tells the serializer which record class to build for each item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesRecordSeq
    
    Private arrayField() As CountriesRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CountriesRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Only records what was sent or set. Reading it never inspects array.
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
''' Reply for the country lookup. Its data, status and statusText follow the same rules as the
''' language reply, with data typed to CountriesRecordSeq.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesResponse
    
    Private dataField As CountriesRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CountriesRecordSeq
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
''' Input for the country lookup: a language string and a provider number. XmlSerializer needs the
''' public read-write properties and the implicit public parameterless constructor to create and
''' fill the object. Adding a constructor with parameters would therefore also require an explicit
''' parameterless one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountriesRequest
    
    Private langField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' Nothing goes out as a nil element, while an empty string goes out as an empty element, so
    ''' the two are different values on the wire.
    ''' </summary>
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
    ''' Has no nil form, so an unset request still sends provider as 0.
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
''' Group entry with exactly the fields of CountriesRecord, yet a separate class. The serializer
''' binds by type, so one cannot stand in for the other, and converting between them means copying
''' each field by hand.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsRecord
    
    Private countryCodeField As String
    
    Private countryNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryCode() As String
        Get
            Return Me.countryCodeField
        End Get
        Set
            Me.countryCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property countryName() As String
        Get
            Return Me.countryNameField
        End Get
        Set
            Me.countryNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the group records. An empty array and a Nothing array are both possible and distinct:
''' array.Length is 0 in the first case and throws NullReferenceException in the second.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsRecordSeq
    
    Private arrayField() As CountryGroupsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As CountryGroupsRecord()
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
''' Reply for the group lookup. Its data is typed to CountryGroupsRecordSeq, so a CountriesRecordSeq
''' cannot be assigned to it even though the records match field for field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsResponse
    
    Private dataField As CountryGroupsRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As CountryGroupsRecordSeq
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
''' Takes the same two inputs as the country request. Because the classes are distinct types, a
''' CountriesRequest cannot be passed where this one is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CountryGroupsRequest
    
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
''' A key with its value, both strings. Nothing prevents duplicate keys within one array. Code that
''' builds a Dictionary from the sequence must handle a repeated key, since Dictionary.Add throws
''' ArgumentException on the second occurrence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeRecord
    
    Private keyField As String
    
    Private keyValueField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property key() As String
        Get
            Return Me.keyField
        End Get
        Set
            Me.keyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property keyValue() As String
        Get
            Return Me.keyValueField
        End Get
        Set
            Me.keyValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Keeps the entries in array order as received. Nothing here sorts or indexes them, so finding a
''' key means scanning the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeRecordSeq
    
    Private arrayField() As KeyValuesForTraderModeRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As KeyValuesForTraderModeRecord()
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
''' Reply carrying the key/value sequence. If data is Nothing or its array is Nothing, there are no
''' pairs to read, whatever status says.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeResponse
    
    Private dataField As KeyValuesForTraderModeRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As KeyValuesForTraderModeRecordSeq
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
''' Input for the key/value lookup. It has the same lang and provider pair as the other requests, so
''' the same defaults apply: lang Nothing becomes nil, and an unset provider is sent as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class KeyValuesForTraderModeRequest
    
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
''' criteriaId is Nullable(Of Long), so a record can carry a name with no id. A nil id element
''' deserializes with HasValue False, while a present one gives a 64-bit value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class Criteria2Record
    
    ''' <summary>
    ''' Reading .Value while HasValue is False throws InvalidOperationException. GetValueOrDefault
    ''' returns 0 instead, which could be mistaken for a real id of 0.
    ''' </summary>
    Private criteriaIdField As System.Nullable(Of Long)
    
    Private criteriaNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property criteriaId() As System.Nullable(Of Long)
        Get
            Return Me.criteriaIdField
        End Get
        Set
            Me.criteriaIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property criteriaName() As String
        Get
            Return Me.criteriaNameField
        End Get
        Set
            Me.criteriaNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps the criteria records. A record inside array can itself be Nothing, so each element needs
''' its own check before its id or name is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class Criteria2RecordSeq
    
    Private arrayField() As Criteria2Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As Criteria2Record()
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
''' Reply for the criteria lookup. Its status is 0 both when the service sends 0 and when the
''' element is absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class Criteria2Response
    
    Private dataField As Criteria2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As Criteria2RecordSeq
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
''' Request whose name lacks the 2 that the record, sequence and reply classes carry. Nothing in
''' these classes ties it to Criteria2Response; the pairing lies only in how they are used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class CriteriaRequest
    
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
''' One brand entry. brandNo is Nullable(Of Long) like criteriaId, so a nil brand number arrives as
''' a value with HasValue False, not as 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentRecord
    
    Private brandNoField As System.Nullable(Of Long)
    
    Private brandNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandNo() As System.Nullable(Of Long)
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property brandName() As String
        Get
            Return Me.brandNameField
        End Get
        Set
            Me.brandNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the brand records. Callers that pass a brand number on should skip entries whose brandNo
''' has no value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentRecordSeq
    
    Private arrayField() As BrandsForAssortmentRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As BrandsForAssortmentRecord()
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
''' Reply for the brand lookup. It follows the same data, status and statusText rules as the other
''' replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentResponse
    
    Private dataField As BrandsForAssortmentRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As BrandsForAssortmentRecordSeq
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
''' Input for the brand lookup. The provider number is a plain Integer, so it always has a value,
''' and the default is 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://options.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class BrandsForAssortmentRequest
    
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
''' Contact details for one manufacturer: eight strings, each marked nullable, so any subset may be
''' Nothing. Display code should test each one rather than assume that a name implies an address.
''' The SOAP type namespace here differs from the classes above, so this class binds only to
''' elements sent under that other namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdRecord
    
    Private addressLine1Field As String
    
    Private addressLine2Field As String
    
    Private countryField As String
    
    Private emailField As String
    
    Private faxField As String
    
    Private nameField As String
    
    Private phoneField As String
    
    ''' <summary>
    ''' Each of these eight fields backs one property of the same name without the Field suffix. The
    ''' property name, not the field name, sets the XML element.
    ''' </summary>
    Private wwwURLField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressLine1() As String
        Get
            Return Me.addressLine1Field
        End Get
        Set
            Me.addressLine1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property addressLine2() As String
        Get
            Return Me.addressLine2Field
        End Get
        Set
            Me.addressLine2Field = value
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
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fax() As String
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as a raw string that nothing parses or validates, so turning it into a Uri can fail on
    ''' whatever text arrives.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property wwwURL() As String
        Get
            Return Me.wwwURLField
        End Get
        Set
            Me.wwwURLField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps the manufacturer records. It lives in the same second namespace as the record, which the
''' serializer needs in order to match the two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdRecordSeq
    
    Private arrayField() As ManufacturerInfosByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ManufacturerInfosByIdRecord()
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
''' Reply for the manufacturer lookup, in the same namespace as its data sequence. A lookup by one
''' id can still deliver any number of records in array, including none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdResponse
    
    Private dataField As ManufacturerInfosByIdRecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ManufacturerInfosByIdRecordSeq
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
''' Unlike the other requests, this one also takes a brand number and a country string. Here brandNo
''' is a plain Long, not the Nullable(Of Long) used in BrandsForAssortmentRecord, so a number taken
''' from such a record must be unwrapped first. In a file with Option Strict Off, a direct
''' assignment still compiles, and it throws InvalidOperationException at run time when the record's
''' value is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ManufacturerInfosByIdRequest
    
    ''' <summary>
    ''' A Long has no nil form, so this is always serialized, and 0 is sent when it was never set.
    ''' </summary>
    Private brandNoField As Long
    
    Private countryField As String
    
    Private langField As String
    
    Private providerField As Integer
    
    ''' <summary>
    ''' No IsNullable here because a Long cannot be Nothing. Only the string properties of this
    ''' class carry that attribute.
    ''' </summary>
    Public Property brandNo() As Long
        Get
            Return Me.brandNoField
        End Get
        Set
            Me.brandNoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Sent alongside lang as a separate string. A country with a Nothing lang, or the reverse,
    ''' goes out exactly as given.
    ''' </summary>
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
    ''' Last input of the request. Like every provider property in these classes, it is sent as 0
    ''' when never assigned.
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
