' Defines plain data classes that the .NET XmlSerializer maps to SOAP-encoded messages of a web
' service: a version request and reply, a request for everything linked to one article link, and
' the nested reply records. Each class only pairs private backing fields with public properties,
' so all behaviour comes from attributes. SoapType fixes the namespace of each encoded type name.
' SoapElement with IsNullable lets a member travel as nil, and SoapInclude registers a derived
' request type. Reply data nests downward: a response owns a sequence wrapper, the wrapper owns an
' array of records, and a record may own further sequence wrappers.
Option Strict Off
Option Explicit On

Imports System


''' <summary>
''' Reply to a version query. The five Integer members are value types, so the serializer always
''' writes them, and an instance that was never filled carries zeros. Only date and statusText can
''' be nil. A reader therefore cannot tell an unset number from a real 0. Serializable allows
''' runtime serialization of the object. DebuggerStepThrough makes the debugger skip over these
''' accessors, and DesignerCategory "code" keeps designers from opening the class as a component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class VersionInfoResponse
    
    Private buildField As Integer
    
    ''' <summary>
    ''' Kept as a String rather than a DateTime, so the text passes through exactly as received and
    ''' no parsing or culture rules are applied; any date arithmetic must parse it first.
    ''' </summary>
    Private dateField As String
    
    Private majorField As Integer
    
    Private minorField As Integer
    
    Private revisionField As Integer
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    ''' <summary>
    ''' Like every property in this file, get and set only read and write the backing field with no
    ''' checks, so negative or otherwise odd version parts are accepted as they come.
    ''' </summary>
    Public Property build() As Integer
        Get
            Return Me.buildField
        End Get
        Set
            Me.buildField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=true makes the serializer write a nil-marked element when the value is Nothing
    ''' instead of leaving the element out, and read a nil element back as Nothing. Without it the
    ''' two sides could disagree about how a missing value is sent.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property [date]() As String
        Get
            Return Me.dateField
        End Get
        Set
            Me.dateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each version part is its own Integer, so two versions must be compared part by part as
    ''' numbers. Joining them into text first would rank 9 above 10, because "9" sorts after "10" as
    ''' a string.
    ''' </summary>
    Public Property major() As Integer
        Get
            Return Me.majorField
        End Get
        Set
            Me.majorField = value
        End Set
    End Property
    
    Public Property minor() As Integer
        Get
            Return Me.minorField
        End Get
        Set
            Me.minorField = value
        End Set
    End Property
    
    Public Property revision() As Integer
        Get
            Return Me.revisionField
        End Get
        Set
            Me.revisionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written, even when never set, so an unfilled reply reads as status 0. The code gives
    ''' no meaning to particular status values; callers must rely on the service's own codes.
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
    ''' Nillable text that goes with status; it may be Nothing even when status is non-zero, so
    ''' guard before using string members on it.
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
''' Empty base type. SoapInclude registers VersionInfoRequest with the SOAP serializer, so where
''' this base type is expected a VersionInfoRequest instance can be written with its own encoded
''' type name. Without the attribute, serializing the derived object through the base fails with an
''' InvalidOperationException saying the type was not expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net"),  _
 System.Xml.Serialization.SoapIncludeAttribute(GetType(VersionInfoRequest))>  _
Public Class VersionInfoRequestSrc
End Class

''' <summary>
''' Request that adds only the provider number to its empty base; it inherits no data, only the type
''' identity the serializer uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class VersionInfoRequest
    Inherits VersionInfoRequestSrc
    
    ''' <summary>
    ''' Integer value type, so a request sent without setting it carries provider 0 rather than
    ''' omitting the element.
    ''' </summary>
    Private providerField As Integer
    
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
''' Asks for all linking targets of one article link. The three Long ids, provider and
''' immediateAttributs are value types and always sent, so any left unset go out as 0 or False.
''' country, lang and linkingTargetType may be sent as nil. Nothing here checks that the ids belong
''' together or that the strings have any format.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2SingleRequest
    
    Private articleIdField As Long
    
    Private articleLinkIdField As Long
    
    ''' <summary>
    ''' Free text with no format, length or case check before sending; whatever is set is what the
    ''' service receives.
    ''' </summary>
    Private countryField As String
    
    ''' <summary>
    ''' Boolean, so it defaults to False and is always sent. The property name becomes the element
    ''' name in the message, so the spelling must stay exactly as it is; renaming it breaks the
    ''' mapping.
    ''' </summary>
    Private immediateAttributsField As Boolean
    
    Private langField As String
    
    Private linkingTargetIdField As Long
    
    Private linkingTargetTypeField As String
    
    Private providerField As Integer
    
    Public Property articleId() As Long
        Get
            Return Me.articleIdField
        End Get
        Set
            Me.articleIdField = value
        End Set
    End Property
    
    Public Property articleLinkId() As Long
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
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
    
    Public Property immediateAttributs() As Boolean
        Get
            Return Me.immediateAttributsField
        End Get
        Set
            Me.immediateAttributsField = value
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
    ''' Together with articleLinkId, this forms the same pair of Long ids carried by
    ''' LinkedArticlePair and ArticleLinkedAllLinkingTargetsByIds2Record, so a reply record can be
    ''' matched back on both values.
    ''' </summary>
    Public Property linkingTargetId() As Long
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
            Me.linkingTargetIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkingTargetType() As String
        Get
            Return Me.linkingTargetTypeField
        End Get
        Set
            Me.linkingTargetTypeField = value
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
''' One vehicle linked to the article. Every member may be nil, numbers included: ids are
''' Nullable(Of Long) and measures are Nullable(Of Integer). Check HasValue before reading .Value,
''' because .Value throws InvalidOperationException when no value is present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedVehiclesByIdRecord
    
    ''' <summary>
    ''' Kept as text rather than a number or date, so the format used by the service reaches the
    ''' caller unchanged and must be parsed by whoever needs it.
    ''' </summary>
    Private assembledFromField As String
    
    Private assembledToField As String
    
    Private axisConfigurationField As String
    
    Private carDescField As String
    
    ''' <summary>
    ''' A vehicle row can arrive without this id. Rows where HasValue is False must be filtered out
    ''' before the id is used as a dictionary key or for lookups.
    ''' </summary>
    Private carIdField As System.Nullable(Of Long)
    
    Private constructionTypeField As String
    
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    Private manuDescField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    Private modelDescField As String
    
    Private modelIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' The From and To members describe ranges as two separate nullable values, and either end may
    ''' be missing. For example, powerKwFrom 55 with powerKwTo Nothing writes 55 and a nil element.
    ''' Nothing enforces From &lt;= To.
    ''' </summary>
    Private powerHpFromField As System.Nullable(Of Integer)
    
    Private powerHpToField As System.Nullable(Of Integer)
    
    Private powerKwFromField As System.Nullable(Of Integer)
    
    Private powerKwToField As System.Nullable(Of Integer)
    
    Private tonnageField As System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Held as a nullable Integer, unlike the text-valued assembledFrom and assembledTo, so the two
    ''' date-like pairs of this record need different handling.
    ''' </summary>
    Private yearOfConstructionFromField As System.Nullable(Of Integer)
    
    Private yearOfConstructionToField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assembledFrom() As String
        Get
            Return Me.assembledFromField
        End Get
        Set
            Me.assembledFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assembledTo() As String
        Get
            Return Me.assembledToField
        End Get
        Set
            Me.assembledToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axisConfiguration() As String
        Get
            Return Me.axisConfigurationField
        End Get
        Set
            Me.axisConfigurationField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property carDesc() As String
        Get
            Return Me.carDescField
        End Get
        Set
            Me.carDescField = value
        End Set
    End Property
    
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
    Public Property constructionType() As String
        Get
            Return Me.constructionTypeField
        End Get
        Set
            Me.constructionTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacity() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityField
        End Get
        Set
            Me.cylinderCapacityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuDesc() As String
        Get
            Return Me.manuDescField
        End Get
        Set
            Me.manuDescField = value
        End Set
    End Property
    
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
    Public Property modelDesc() As String
        Get
            Return Me.modelDescField
        End Get
        Set
            Me.modelDescField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerHpFromField
        End Get
        Set
            Me.powerHpFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHpTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerHpToField
        End Get
        Set
            Me.powerHpToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKwFrom() As System.Nullable(Of Integer)
        Get
            Return Me.powerKwFromField
        End Get
        Set
            Me.powerKwFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKwTo() As System.Nullable(Of Integer)
        Get
            Return Me.powerKwToField
        End Get
        Set
            Me.powerKwToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tonnage() As System.Nullable(Of Integer)
        Get
            Return Me.tonnageField
        End Get
        Set
            Me.tonnageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstructionFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionFromField
        End Get
        Set
            Me.yearOfConstructionFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstructionTo() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstructionToField
        End Get
        Set
            Me.yearOfConstructionToField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper that pairs an array of vehicle records with an empty flag. The two setters are
''' independent, so array set to Nothing, a zero-length array and empty = True are separate states.
''' Reading code should handle all of them rather than trust the flag alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedVehiclesByIdRecordSeq
    
    ''' <summary>
    ''' May be Nothing, because the property is nillable. Check for Nothing before reading Length or
    ''' indexing, or a NullReferenceException follows.
    ''' </summary>
    Private arrayField() As ArticleLinkedVehiclesByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedVehiclesByIdRecord()
        Get
            Return Me.arrayField
        End Get
        Set
            Me.arrayField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Plain Boolean that is always written. It stays False when no array is set unless a caller
    ''' sets it explicitly; nothing updates it when array changes.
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
''' One motor linked to the article. Unlike the vehicle record, power is a single value, not a
''' From/To range, and cylinder count and capacity are separate members. Every member is nillable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedMotorsByIdRecord
    
    Private assembledFromField As String
    
    Private assembledToField As String
    
    Private cylinderField As System.Nullable(Of Integer)
    
    Private cylinderCapacityField As System.Nullable(Of Integer)
    
    Private manuDescField As String
    
    Private manuIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' Text code held separately from the numeric motorId; either may be nil without the other, so
    ''' neither alone is a reliable key.
    ''' </summary>
    Private motorCodeField As String
    
    Private motorIdField As System.Nullable(Of Long)
    
    Private powerHpField As System.Nullable(Of Integer)
    
    Private powerKwField As System.Nullable(Of Integer)
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assembledFrom() As String
        Get
            Return Me.assembledFromField
        End Get
        Set
            Me.assembledFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property assembledTo() As String
        Get
            Return Me.assembledToField
        End Get
        Set
            Me.assembledToField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinder() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderField
        End Get
        Set
            Me.cylinderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cylinderCapacity() As System.Nullable(Of Integer)
        Get
            Return Me.cylinderCapacityField
        End Get
        Set
            Me.cylinderCapacityField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuDesc() As String
        Get
            Return Me.manuDescField
        End Get
        Set
            Me.manuDescField = value
        End Set
    End Property
    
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
    Public Property motorCode() As String
        Get
            Return Me.motorCodeField
        End Get
        Set
            Me.motorCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property motorId() As System.Nullable(Of Long)
        Get
            Return Me.motorIdField
        End Get
        Set
            Me.motorIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerHp() As System.Nullable(Of Integer)
        Get
            Return Me.powerHpField
        End Get
        Set
            Me.powerHpField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property powerKw() As System.Nullable(Of Integer)
        Get
            Return Me.powerKwField
        End Get
        Set
            Me.powerKwField = value
        End Set
    End Property
End Class

''' <summary>
''' Same array-plus-flag shape as the other sequence wrappers, with no link between the two setters,
''' so all three empty-like states can occur.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedMotorsByIdRecordSeq
    
    Private arrayField() As ArticleLinkedMotorsByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedMotorsByIdRecord()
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
''' Wrapper for axle records. It sits in a different SOAP namespace from the record that holds it,
''' so one reply mixes encoded type names from several namespaces. Each SoapType namespace must
''' match the service exactly for deserialization to bind.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdRecordSeq
    
    Private arrayField() As AxleByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As AxleByIdRecord()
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
''' One axle linked to the article, with a load range and a construction-year range held as nullable
''' pairs. The upper bounds here are spelled Upto and YearOfConstr, not To and YearOfConstruction as
''' in the vehicle record. These names are the element names on the wire, so they cannot be unified
''' without breaking the mapping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://axlesselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class AxleByIdRecord
    
    Private axleDescriptionField As String
    
    Private axleIdField As System.Nullable(Of Long)
    
    Private axleLoadFromField As System.Nullable(Of Integer)
    
    Private axleLoadUptoField As System.Nullable(Of Integer)
    
    Private axleTypeIdField As System.Nullable(Of Long)
    
    Private manuIdField As System.Nullable(Of Long)
    
    ''' <summary>
    ''' manuName and manuShortName are separate nillable strings; either may be present without the
    ''' other, so fall back between them only after checking each for Nothing.
    ''' </summary>
    Private manuNameField As String
    
    Private manuShortNameField As String
    
    Private modelIdField As System.Nullable(Of Long)
    
    Private modelNameField As String
    
    Private yearOfConstrFromField As System.Nullable(Of Integer)
    
    Private yearOfConstrToField As System.Nullable(Of Integer)
    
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
    Public Property axleId() As System.Nullable(Of Long)
        Get
            Return Me.axleIdField
        End Get
        Set
            Me.axleIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleLoadFrom() As System.Nullable(Of Integer)
        Get
            Return Me.axleLoadFromField
        End Get
        Set
            Me.axleLoadFromField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property axleLoadUpto() As System.Nullable(Of Integer)
        Get
            Return Me.axleLoadUptoField
        End Get
        Set
            Me.axleLoadUptoField = value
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
    Public Property manuId() As System.Nullable(Of Long)
        Get
            Return Me.manuIdField
        End Get
        Set
            Me.manuIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuName() As String
        Get
            Return Me.manuNameField
        End Get
        Set
            Me.manuNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuShortName() As String
        Get
            Return Me.manuShortNameField
        End Get
        Set
            Me.manuShortNameField = value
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
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property modelName() As String
        Get
            Return Me.modelNameField
        End Get
        Set
            Me.modelNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property yearOfConstrFrom() As System.Nullable(Of Integer)
        Get
            Return Me.yearOfConstrFromField
        End Get
        Set
            Me.yearOfConstrFromField = value
        End Set
    End Property
    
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
''' One attribute entry. attrValue is always text, whatever attrType or attrUnit hold, so any
''' numeric use needs parsing. The two flag members are Nullable(Of Boolean), giving three states
''' each: True, False and nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsLinkedElementsRecord
    
    Private attrBlockNoField As System.Nullable(Of Long)
    
    Private attrIdField As System.Nullable(Of Long)
    
    Private attrIsConditionalField As System.Nullable(Of Boolean)
    
    Private attrIsIntervalField As System.Nullable(Of Boolean)
    
    Private attrNameField As String
    
    Private attrShortNameField As String
    
    ''' <summary>
    ''' Only stored; nothing in this class follows, resolves or checks this id.
    ''' </summary>
    Private attrSuccessorIdField As System.Nullable(Of Long)
    
    Private attrTypeField As String
    
    Private attrUnitField As String
    
    Private attrValueField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrBlockNo() As System.Nullable(Of Long)
        Get
            Return Me.attrBlockNoField
        End Get
        Set
            Me.attrBlockNoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrId() As System.Nullable(Of Long)
        Get
            Return Me.attrIdField
        End Get
        Set
            Me.attrIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsConditional() As System.Nullable(Of Boolean)
        Get
            Return Me.attrIsConditionalField
        End Get
        Set
            Me.attrIsConditionalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrIsInterval() As System.Nullable(Of Boolean)
        Get
            Return Me.attrIsIntervalField
        End Get
        Set
            Me.attrIsIntervalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrName() As String
        Get
            Return Me.attrNameField
        End Get
        Set
            Me.attrNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrShortName() As String
        Get
            Return Me.attrShortNameField
        End Get
        Set
            Me.attrShortNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrSuccessorId() As System.Nullable(Of Long)
        Get
            Return Me.attrSuccessorIdField
        End Get
        Set
            Me.attrSuccessorIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrType() As String
        Get
            Return Me.attrTypeField
        End Get
        Set
            Me.attrTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrUnit() As String
        Get
            Return Me.attrUnitField
        End Get
        Set
            Me.attrUnitField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attrValue() As String
        Get
            Return Me.attrValueField
        End Get
        Set
            Me.attrValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Array-plus-flag wrapper for attribute entries, with the same independent setters as the other
''' sequence classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://articles.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ImmediateAttributsLinkedElementsRecordSeq
    
    Private arrayField() As ImmediateAttributsLinkedElementsRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ImmediateAttributsLinkedElementsRecord()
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
''' One reply row for a given article link and linking target, holding up to five nested sequences,
''' one per kind of linked element. Each nested member is nillable, so any of the five may be
''' Nothing. A present wrapper may still hold a Nothing or zero-length array, so walk each level
''' with null checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2Record
    
    ''' <summary>
    ''' Value type that is always present, unlike the nested sequences; a row with only ids and all
    ''' five sequences nil is valid input.
    ''' </summary>
    Private articleLinkIdField As Long
    
    Private linkedArticleImmediateAttributsField As ImmediateAttributsLinkedElementsRecordSeq
    
    Private linkedAxlesField As AxleByIdRecordSeq
    
    ''' <summary>
    ''' The serializer finds MarkByIdRecordSeq by reflecting over this member's type, so no
    ''' SoapInclude is needed for it. A SoapInclude is needed only when a derived type must stand in
    ''' for a declared base type.
    ''' </summary>
    Private linkedMarksField As MarkByIdRecordSeq
    
    Private linkedMotorsField As ArticleLinkedMotorsByIdRecordSeq
    
    Private linkedVehiclesField As ArticleLinkedVehiclesByIdRecordSeq
    
    Private linkingTargetIdField As Long
    
    Public Property articleLinkId() As Long
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedArticleImmediateAttributs() As ImmediateAttributsLinkedElementsRecordSeq
        Get
            Return Me.linkedArticleImmediateAttributsField
        End Get
        Set
            Me.linkedArticleImmediateAttributsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedAxles() As AxleByIdRecordSeq
        Get
            Return Me.linkedAxlesField
        End Get
        Set
            Me.linkedAxlesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedMarks() As MarkByIdRecordSeq
        Get
            Return Me.linkedMarksField
        End Get
        Set
            Me.linkedMarksField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedMotors() As ArticleLinkedMotorsByIdRecordSeq
        Get
            Return Me.linkedMotorsField
        End Get
        Set
            Me.linkedMotorsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedVehicles() As ArticleLinkedVehiclesByIdRecordSeq
        Get
            Return Me.linkedVehiclesField
        End Get
        Set
            Me.linkedVehiclesField = value
        End Set
    End Property
    
    Public Property linkingTargetId() As Long
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
            Me.linkingTargetIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Array-plus-flag wrapper for mark records, in its own namespace; it behaves like the other
''' sequence wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdRecordSeq
    
    Private arrayField() As MarkByIdRecord
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As MarkByIdRecord()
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
''' One mark entry. linkedCars is a Nullable(Of Integer), so Nothing and 0 are distinct values and
''' should not be merged when displaying or summing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://carselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class MarkByIdRecord
    
    Private linkedCarsField As System.Nullable(Of Integer)
    
    Private manuNameField As String
    
    Private markIdField As System.Nullable(Of Long)
    
    Private markNameField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property linkedCars() As System.Nullable(Of Integer)
        Get
            Return Me.linkedCarsField
        End Get
        Set
            Me.linkedCarsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property manuName() As String
        Get
            Return Me.manuNameField
        End Get
        Set
            Me.manuNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markId() As System.Nullable(Of Long)
        Get
            Return Me.markIdField
        End Get
        Set
            Me.markIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property markName() As String
        Get
            Return Me.markNameField
        End Get
        Set
            Me.markNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Top-level list of reply rows. Its array may be Nothing or empty independently of the empty flag,
''' as with every wrapper here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2RecordSeq
    
    Private arrayField() As ArticleLinkedAllLinkingTargetsByIds2Record
    
    Private emptyField As Boolean
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property array() As ArticleLinkedAllLinkingTargetsByIds2Record()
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
''' Top of the reply tree: data leads to ArticleLinkedAllLinkingTargetsByIds2RecordSeq, then to its
''' array of records, then to five sequences, then to arrays of leaf records. status is always
''' present, while data is nillable, so a reply can carry a status with no data at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://specialselection.datatype.tocinterface.cat.tecdoc.net")>  _
Public Class ArticleLinkedAllLinkingTargetsByIds2Response
    
    Private dataField As ArticleLinkedAllLinkingTargetsByIds2RecordSeq
    
    Private statusField As Integer
    
    Private statusTextField As String
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property data() As ArticleLinkedAllLinkingTargetsByIds2RecordSeq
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
''' Holds just the two Long ids that also identify a row of
''' ArticleLinkedAllLinkingTargetsByIds2Record. Both are value types, so an unset pair reads as 0
''' and 0. It shares its SOAP namespace with the version types, not with that record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.233"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="http://datatype.cat.tecdoc.net")>  _
Public Class LinkedArticlePair
    
    Private articleLinkIdField As Long
    
    Private linkingTargetIdField As Long
    
    Public Property articleLinkId() As Long
        Get
            Return Me.articleLinkIdField
        End Get
        Set
            Me.articleLinkIdField = value
        End Set
    End Property
    
    Public Property linkingTargetId() As Long
        Get
            Return Me.linkingTargetIdField
        End Get
        Set
            Me.linkingTargetIdField = value
        End Set
    End Property
End Class
